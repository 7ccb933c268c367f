''' <summary>
''' Main window. Timer fills DataGrid1 from the timing devices' frames and calls the Calculer
''' methods after each write, so every result is computed from its own row.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Receive buffer of device 1's parser, Timer.ReceivedText. Device 2's parser keeps Timer._Buffer.
    ''' </summary>
    Public _Buffer As New StringBuilder

    ''' <summary>
    ''' Reaction time of each lane: the lane's start less the start signal.
    ''' </summary>
    Public Sub CalculerEcart(ByVal indice As Integer)
        EcrireTemps(indice, colStart, colStartLine1, colReactionL1)
        EcrireTemps(indice, colStart, colStartLine2, colReactionL2)
    End Sub

    ''' <summary>
    ''' Net time of lane 1: its finish less its start.
    ''' </summary>
    Public Sub CalculerTempsnet(ByVal indice As Integer)
        EcrireTemps(indice, colStartLine1, finishL1, colNetL1)
    End Sub

    ''' <summary>
    ''' Net time of lane 2: its finish less its start.
    ''' </summary>
    Public Sub CalculerTempsnet2(ByVal indice As Integer)
        EcrireTemps(indice, colStartLine2, finishL2, colNetL2)
    End Sub

    ''' <summary>
    ''' Trap speed of lane 1: Timer's distance over the time from the trap to the finish.
    ''' </summary>
    Public Sub CalculerSpeed1(ByVal indice As Integer)
        EcrireVitesse(indice, ColL1ST, finishL1, colSpeedL1, Timer.distanceL1.Value, Timer.RadioButtonFeetsL1.Checked)
    End Sub

    ''' <summary>
    ''' Trap speed of lane 2, as CalculerSpeed1.
    ''' </summary>
    Public Sub CalculerSpeed2(ByVal indice As Integer)
        EcrireVitesse(indice, ColL2ST, finishL2, colSpeedL2, Timer.distanceL2.Value, Timer.RadioButtonFeetsL2.Checked)
    End Sub

    ''' <summary>
    ''' Seconds from the time in column debut to the time in column fin of row indice, or Nothing
    ''' while either cell is empty or not a time such as " 12:00:03.4567".
    ''' </summary>
    Private Function Ecart(ByVal indice As Integer, ByVal debut As DataGridViewColumn, ByVal fin As DataGridViewColumn) As Double?
        Dim t1, t2 As DateTime
        If LireTemps(DataGrid1.Rows(indice).Cells(debut.Index).Value, t1) AndAlso LireTemps(DataGrid1.Rows(indice).Cells(fin.Index).Value, t2) Then
            Return (t2 - t1).TotalSeconds
        End If
        Return Nothing
    End Function

    Private Function LireTemps(ByVal valeur As Object, ByRef temps As DateTime) As Boolean
        Return valeur IsNot Nothing AndAlso DateTime.TryParseExact(valeur.ToString.Replace(" ", ""), "H:mm:ss.ffff", CultureInfo.InvariantCulture, DateTimeStyles.None, temps)
    End Function

    ''' <summary>
    ''' Writes the time between two cells, in seconds with three decimals; a missing time leaves the
    ''' result empty.
    ''' </summary>
    Private Sub EcrireTemps(ByVal indice As Integer, ByVal debut As DataGridViewColumn, ByVal fin As DataGridViewColumn, ByVal resultat As DataGridViewColumn)
        Dim secondes As Double? = Ecart(indice, debut, fin)
        If secondes.HasValue Then
            DataGrid1.Rows(indice).Cells(resultat.Index).Value = secondes.Value.ToString("0.000", CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' Writes the speed over the distance between two cells, with two decimals: feet give mph,
    ''' meters give km/h.
    ''' </summary>
    Private Sub EcrireVitesse(ByVal indice As Integer, ByVal debut As DataGridViewColumn, ByVal fin As DataGridViewColumn, ByVal resultat As DataGridViewColumn, ByVal distance As Decimal, ByVal enPieds As Boolean)
        Dim secondes As Double? = Ecart(indice, debut, fin)
        If secondes.HasValue Then
            ' Feet per second times 3600 / 5280 give mph; meters per second times 3.6 give km/h.
            Dim vitesse As Double = CDbl(distance) / secondes.Value * If(enPieds, 3600 / 5280, 3.6)
            DataGrid1.Rows(indice).Cells(resultat.Index).Value = vitesse.ToString("0.00", CultureInfo.InvariantCulture)
        End If
    End Sub

    Private Sub TimerSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TimerSettingsToolStripMenuItem.Click
        Timer.Show()
    End Sub

    Private Sub DisplaySettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DisplaySettingsToolStripMenuItem.Click
        RemoteDisplayCtrl.Show()
    End Sub
End Class
