''' <summary>
''' The Display settings window shows, hides and shows again the big-screen RemoteDisplay.
''' </summary>
<TestFixture>
Public Class AffichageTests

    <Test>
    Public Sub GenererAfficheCacherPuisGenererGardeLesImages()
        Dim ctrl = Forms.RemoteDisplayCtrl
        ' ComboScreen index 0 should map to AllScreens(0), which puts the display at that screen's
        ' top-left corner with a manual start position.
        Dim ecran As Screen = Screen.AllScreens(0)
        ctrl.Show()
        ctrl.ComboScreen.SelectedIndex = 0
        ctrl.ButtonGenerate.PerformClick()
        Dim affichage = Forms.RemoteDisplay
        Assert.IsTrue(affichage.Visible)
        Assert.AreEqual(FormStartPosition.Manual, affichage.StartPosition)
        Assert.AreEqual(ecran.Bounds.Location, affichage.Location)
        Assert.IsNotNull(affichage.PicBoxDisp1.Image)
        Assert.IsNotNull(affichage.PicBoxDisp10.Image)
        ' Pumps messages until LabelTime leaves 00:00:00, and fails if nothing changes it within
        ' ten seconds.
        Assert.IsTrue(Attendre(Function() affichage.LabelTime.Text <> "00:00:00"))

        ' An image set before closing must survive a second Generate, which proves the hidden form
        ' is reused rather than rebuilt.
        Dim image As New Bitmap(4, 4)
        affichage.PictureBoxPerso1.BackgroundImage = image
        ctrl.ButtonCloseCtrl.PerformClick()
        Assert.IsFalse(affichage.Visible)

        ctrl.ButtonGenerate.PerformClick()
        Assert.AreSame(affichage, Forms.RemoteDisplay)
        Assert.IsTrue(affichage.Visible)
        Assert.AreSame(image, affichage.PictureBoxPerso1.BackgroundImage)
    End Sub
End Class
