''' <summary>
''' The program's default form instances, as the program itself joins them, and what the tests
''' share: building a frame and pumping the UI thread until a condition holds.
''' </summary>
Module Ecran

    Public ReadOnly Property Forms As Global.WindowsApplication1.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' A timing frame as a device sends it: "TN" at 0, the bib at 3, the event at 13, the channel
    ''' at 14 and the time from 15 to 28, then CR LF.
    ''' </summary>
    Public Function Trame(ByVal bib As String, ByVal canal As Integer, ByVal temps As String) As String
        Return "TN " & bib & "      1" & canal & " " & temps & vbCrLf
    End Function

    ''' <summary>
    ''' Runs the UI thread's messages, as the program's loop would, until the condition holds or
    ''' ten seconds have passed.
    ''' </summary>
    Public Function Attendre(ByVal condition As Func(Of Boolean)) As Boolean
        Dim fin As DateTime = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' Shows Main with an empty grid and receive buffers, as at the program's start.
    ''' </summary>
    Public Sub ViderMain()
        Forms.Main.Show()
        Forms.Main.DataGrid1.Rows.Clear()
        Forms.Main._Buffer.Clear()
        Forms.Timer._Buffer.Clear()
    End Sub

    Public Function Cellule(ByVal colonne As DataGridViewColumn, Optional ByVal ligne As Integer = 0) As Object
        Return Forms.Main.DataGrid1.Rows(ligne).Cells(colonne.Index).Value
    End Function
End Module
