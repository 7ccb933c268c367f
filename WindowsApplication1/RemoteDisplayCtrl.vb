' Lets the user place the RemoteDisplay form on a chosen monitor, load pictures into its three
' picture boxes with matching previews on this form, and close it. RemoteDisplay is reached
' through its default form instance, so every handler here works on the same display window, its
' picture boxes and its OpenFileDialog1. Closing this form by the user only hides it, so the
' loaded previews remain.
Option Strict On
Option Explicit On

Public Class RemoteDisplayCtrl

    Private Sub ButtonGenerate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGenerate.Click
        ' ComboScreen's index is taken as a position in Screen.AllScreens. Nothing selected gives
        ' -1, which fails this check and shows the message. For example, index 1 with two monitors
        ' picks the second screen.
        If (ComboScreen.SelectedIndex >= 0 AndAlso ComboScreen.SelectedIndex < Screen.AllScreens.Length) Then
            Dim ActualScreen As Screen = Screen.AllScreens(ComboScreen.SelectedIndex)
            ' Manual start position is required for the Location set next to be honoured on first
            ' Show; otherwise Windows chooses the position.
            RemoteDisplay.StartPosition = FormStartPosition.Manual
            ' Only the top-left corner is moved, not the size. For example, a second monitor whose
            ' bounds start at (1920, 0) puts the form's corner there.
            RemoteDisplay.Location = ActualScreen.Bounds.Location
            RemoteDisplay.Show()
        Else
            MessageBox.Show("The screen is not found!")
        End If
    End Sub

    Private Sub ButtonCustom1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCustom1.Click
        ' The dialog belongs to RemoteDisplay and is shared by all three slot handlers, so it
        ' opens on the last chosen file.
        Dim result As DialogResult = RemoteDisplay.OpenFileDialog1.ShowDialog()
        If (result = DialogResult.OK) Then
            If RemoteDisplay.OpenFileDialog1.FileName IsNot Nothing Or RemoteDisplay.OpenFileDialog1.FileName <> String.Empty Then
                ' The pictures replaced are disposed once the new ones are in, which frees their files.
                Dim ancienne As Image = RemoteDisplay.PictureBoxPerso1.BackgroundImage, ancienneApercu As Image = PictureBox1.BackgroundImage
                ' Each box gets its own Image from a separate FromFile call, so the display and
                ' the preview can each be disposed on their own. An unreadable file throws out of
                ' this handler.
                RemoteDisplay.PictureBoxPerso1.BackgroundImage = Image.FromFile(RemoteDisplay.OpenFileDialog1.FileName)
                RemoteDisplay.PictureBoxPerso1.BackgroundImageLayout = ImageLayout.Zoom
                PictureBox1.BackgroundImage = Image.FromFile(RemoteDisplay.OpenFileDialog1.FileName)
                PictureBox1.BackgroundImageLayout = ImageLayout.Zoom
                If ancienne IsNot Nothing Then ancienne.Dispose()
                If ancienneApercu IsNot Nothing Then ancienneApercu.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the first slot, for the second picture box and its preview.
    ''' </summary>
    Private Sub ButtonCustom2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCustom2.Click
        Dim result As DialogResult = RemoteDisplay.OpenFileDialog1.ShowDialog()
        If (result = DialogResult.OK) Then
            If RemoteDisplay.OpenFileDialog1.FileName IsNot Nothing Or RemoteDisplay.OpenFileDialog1.FileName <> String.Empty Then
                Dim ancienne As Image = RemoteDisplay.PictureBoxPerso2.BackgroundImage, ancienneApercu As Image = PictureBox2.BackgroundImage
                RemoteDisplay.PictureBoxPerso2.BackgroundImage = Image.FromFile(RemoteDisplay.OpenFileDialog1.FileName)
                RemoteDisplay.PictureBoxPerso2.BackgroundImageLayout = ImageLayout.Zoom
                PictureBox2.BackgroundImage = Image.FromFile(RemoteDisplay.OpenFileDialog1.FileName)
                PictureBox2.BackgroundImageLayout = ImageLayout.Zoom
                If ancienne IsNot Nothing Then ancienne.Dispose()
                If ancienneApercu IsNot Nothing Then ancienneApercu.Dispose()
            End If
        End If
    End Sub

    Private Sub RemoteDisplayCtrl_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a close started by the user is cancelled. Application exit or a Windows shutdown
        ' still lets the form close.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub ButtonCloseCtrl_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCloseCtrl.Click
        ' Only the display window is closed; this control form stays open.
        RemoteDisplay.Close()
    End Sub

    ''' <summary>
    ''' Same steps as the first slot, for the third picture box and its preview.
    ''' </summary>
    Private Sub ButtonCustom3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCustom3.Click
        Dim result As DialogResult = RemoteDisplay.OpenFileDialog1.ShowDialog()
        If (result = DialogResult.OK) Then
            If RemoteDisplay.OpenFileDialog1.FileName IsNot Nothing Or RemoteDisplay.OpenFileDialog1.FileName <> String.Empty Then
                Dim ancienne As Image = RemoteDisplay.PictureBoxPerso3.BackgroundImage, ancienneApercu As Image = PictureBox3.BackgroundImage
                RemoteDisplay.PictureBoxPerso3.BackgroundImage = Image.FromFile(RemoteDisplay.OpenFileDialog1.FileName)
                RemoteDisplay.PictureBoxPerso3.BackgroundImageLayout = ImageLayout.Zoom
                PictureBox3.BackgroundImage = Image.FromFile(RemoteDisplay.OpenFileDialog1.FileName)
                PictureBox3.BackgroundImageLayout = ImageLayout.Zoom
                If ancienne IsNot Nothing Then ancienne.Dispose()
                If ancienneApercu IsNot Nothing Then ancienneApercu.Dispose()
            End If
        End If
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub PictureBoxLOGO_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxLOGO.Click

    End Sub
End Class
