''' <summary>
''' Frames given to Timer.ReceivedText fill Main's grid and its results.
''' </summary>
<TestFixture>
Public Class ResultatsTests

    <SetUp>
    Public Sub Vider()
        ViderMain()
    End Sub

    <Test>
    Public Sub UneCourseRemplitUneLigneAvecSesResultats()
        Dim main = Forms.Main
        Forms.Timer.RadioButtonMetersL2.Checked = True
        Try
            For Each t In {Trame("0000", 1, "12:00:00.0000"), Trame("0012", 2, "12:00:00.2500"), Trame("0034", 5, "12:00:00.5000"),
                           Trame("0012", 3, "12:00:05.0000"), Trame("0034", 6, "12:00:05.5000"),
                           Trame("0012", 4, "12:00:06.0000"), Trame("0034", 7, "12:00:06.5000")}
                Forms.Timer.ReceivedText(t)
            Next
        Finally
            Forms.Timer.RadioButtonFeetsL2.Checked = True
        End Try

        Assert.AreEqual(1, main.DataGrid1.RowCount)
        Assert.AreEqual("0012", Cellule(main.Starter1))
        Assert.AreEqual("0034", Cellule(main.Starter2))
        Assert.AreEqual("0034", Forms.RemoteDisplay.LabelBIB2.Text)
        Assert.AreEqual("0.250", Cellule(main.colReactionL1))
        Assert.AreEqual("0.500", Cellule(main.colReactionL2))
        Assert.AreEqual("5.750", Cellule(main.colNetL1))
        Assert.AreEqual("6.000", Cellule(main.colNetL2))
        ' 60 feet in 1 s is 40.91 mph; 60 meters in 1 s is 216 km/h.
        Assert.AreEqual("40.91", Cellule(main.colSpeedL1))
        Assert.AreEqual("216.00", Cellule(main.colSpeedL2))
    End Sub

    <Test>
    Public Sub UneTrameCoupeeEstLueEtUneTrameEtPEstSautee()
        Dim t As String = Trame("0012", 2, "12:00:00.2500")
        Forms.Timer.ReceivedText("&P 0099      12 12:00:09.0000" & vbCrLf)
        Forms.Timer.ReceivedText(t.Substring(0, 10))
        Assert.AreEqual(0, Forms.Main.DataGrid1.RowCount)
        ' Device 2's text, read between the two halves, goes to its own buffer.
        Forms.Timer.ReceivedText2(Trame("0034", 5, "12:00:00.5000"))

        Forms.Timer.ReceivedText(t.Substring(10))
        Assert.AreEqual(1, Forms.Main.DataGrid1.RowCount)
        Assert.AreEqual(" 12:00:00.2500", Cellule(Forms.Main.colStartLine1))
        Assert.AreEqual("0012", Cellule(Forms.Main.Starter1))

        ' In one read, an "&P" frame skips only itself.
        Forms.Timer.ReceivedText("&P 0099      15 12:00:09.0000" & vbCrLf & Trame("0034", 5, "12:00:00.5000"))
        Assert.AreEqual(" 12:00:00.5000", Cellule(Forms.Main.colStartLine2))

        ' A frame too short to hold a time is skipped, and the frames after it are still read.
        Forms.Timer.ReceivedText("TN 0000" & vbCrLf)
        Forms.Timer.ReceivedText(Trame("0000", 1, "12:00:00.0000"))
        Assert.AreEqual(" 12:00:00.0000", Cellule(Forms.Main.colStart))
    End Sub

    <Test>
    Public Sub UneArriveeSansDepartLaisseLeTempsNetVide()
        Forms.Timer.ReceivedText(Trame("0012", 4, "12:00:06.0000"))
        Assert.AreEqual(" 12:00:06.0000", Cellule(Forms.Main.finishL1))
        Assert.IsNull(Cellule(Forms.Main.colNetL1))
        Assert.IsNull(Cellule(Forms.Main.colSpeedL1))
    End Sub
End Class
