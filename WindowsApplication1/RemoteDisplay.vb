''' <summary>
''' Shows ten picture boxes, each starting on the off image, plus a clock label a timer refreshes; a
''' user's close only hides the form, so the same instance and its state survive to be shown again.
''' </summary>
Public Class RemoteDisplay
    Private Sub RemoteDisplay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Zoom scales each image to fit its box while keeping its aspect ratio.
        PicBoxDisp1.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp2.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp3.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp4.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp5.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp6.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp7.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp8.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp9.SizeMode = PictureBoxSizeMode.Zoom
        PicBoxDisp10.SizeMode = PictureBoxSizeMode.Zoom

        PicBoxDisp1.Image = My.Resources.off
        PicBoxDisp2.Image = My.Resources.off
        PicBoxDisp3.Image = My.Resources.off
        PicBoxDisp4.Image = My.Resources.off
        PicBoxDisp5.Image = My.Resources.off
        PicBoxDisp6.Image = My.Resources.off
        PicBoxDisp7.Image = My.Resources.off
        PicBoxDisp8.Image = My.Resources.off
        PicBoxDisp9.Image = My.Resources.off
        PicBoxDisp10.Image = My.Resources.off

        ' The label gets no time until the first tick fires.
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Local time in 24-hour form with seconds, e.g. 14:05:09.
        LabelTime.Text = DateTime.Now.ToString("HH:mm:ss")
    End Sub

    Private Sub RemoteDisplay_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only user closes are cancelled, so application exit or system shutdown still closes the
        ' form.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
