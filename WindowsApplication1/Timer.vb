Imports System.Net.Sockets
Imports System.IO
Imports System.Text
Imports System.Threading

''' <summary>
''' Settings window for the two timing devices. Each device has its own TcpClient and listener
''' thread and its own buffer (Main._Buffer for device 1, _Buffer for device 2), but both fill the
''' same grid, so every timing setting names both a channel (0 to 8) and the device (1 or 2) it must
''' come from.
''' </summary>
Public Class Timer

    Public _MonClientTcp As TcpClient
    Public _MonClientTcp2 As TcpClient
    Public _ThreadReception As Thread
    Public _ThreadReception2 As Thread
    Public _Buffer As New StringBuilder
    ''' <summary>
    ''' Matches ReceivedText and ReceivedText2 so a listener thread can hand the decoded text to the
    ''' UI thread through Invoke.
    ''' </summary>
    Delegate Sub SetTextCallback(ByVal [text] As String)

    ''' <summary>
    ''' Writes the text to device 1 as UTF-8. Any failure, including no client yet or a closed
    ''' stream, is swallowed and nothing is sent.
    ''' </summary>
    Public Sub EnvoyerDonnees(ByVal Chaine As String)
        Try
            ' Création d'un flux d'écriture
            Dim stm As Stream = _MonClientTcp.GetStream
            ' Transformation de mon message en un tableau de byte
            Dim ba As Byte() = Encoding.UTF8.GetBytes(Chaine)
            ' Ecriture des datas dans le flux
            stm.Write(ba, 0, ba.Length)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same as EnvoyerDonnees, for device 2.
    ''' </summary>
    Public Sub EnvoyerDonnees2(ByVal Chaine As String)
        Try
            ' Création d'un flux d'écriture
            Dim stm As Stream = _MonClientTcp2.GetStream
            ' Transformation de mon message en un tableau de byte
            Dim ba As Byte() = Encoding.UTF8.GetBytes(Chaine)
            ' Ecriture des datas dans le flux
            stm.Write(ba, 0, ba.Length)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs on _ThreadReception for as long as that thread lives. One read may carry part of a
    ''' frame or several frames. ReceivedText keeps the text in a buffer, so frames split across
    ''' reads are still parsed.
    ''' </summary>
    Public Sub EcouterPortTcp()
        ' Déclaration d'un tableau d'octets
        Dim bytes As Byte() = New Byte(1024 * 2 - 1) {}
        While True
            ' A bad parse is swallowed and does not end the loop. A closed or broken link does,
            ' since every later read would fail the same way. Abort also stops it, because a
            ' ThreadAbortException is raised again at the end of the Catch.
            Try
                ' réceptionner les octets
                Dim i As Integer = _MonClientTcp.GetStream.Read(bytes, 0, bytes.Length)
                ' Zero bytes: the device has closed its end.
                If i = 0 Then Exit While
                ' Décoder les données sous forme de string
                Dim Texte As String = Encoding.UTF8.GetString(bytes, 0, i)
                ' Afficher ces données
                Dim d As New SetTextCallback(AddressOf ReceivedText)
                ' Invoke blocks this thread until the UI thread has parsed the text, so reading
                ' and parsing for this device never overlap. Invoke needs the form handle, which
                ' is why a user close only hides the form.
                Me.Invoke(d, New Object() {Texte})
            Catch ex As IOException
                Exit While
            Catch ex As ObjectDisposedException
                Exit While
            Catch ex As Exception
            End Try
        End While
    End Sub
    ''' <summary>
    ''' Same loop as EcouterPortTcp, for device 2, passing the text to ReceivedText2.
    ''' </summary>
    Public Sub EcouterPortTcp2()
        ' Déclaration d'un tableau d'octets
        Dim bytes As Byte() = New Byte(1024 * 2 - 1) {}
        While True
            Try
                ' réceptionner les octets
                Dim i As Integer = _MonClientTcp2.GetStream.Read(bytes, 0, bytes.Length)
                If i = 0 Then Exit While
                ' Décoder les données sous forme de string
                Dim Texte As String = Encoding.UTF8.GetString(bytes, 0, i)
                ' Afficher ces données
                Dim d As New SetTextCallback(AddressOf ReceivedText2)
                Me.Invoke(d, New Object() {Texte})
            Catch ex As IOException
                Exit While
            Catch ex As ObjectDisposedException
                Exit While
            Catch ex As Exception
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Parses device 1 frames. Only a frame that starts with "TN" and ends with a line feed gives a
    ''' time. The channel in the frame and the device selectors decide which grid column gets it.
    ''' </summary>
    Public Sub ReceivedText(ByVal Texte As String)
        If (Main.InvokeRequired) Then
            Dim d As New SetTextCallback(AddressOf ReceivedText)
            Me.Invoke(d, New Object() {Texte})
        Else
            ' chaque chaine reçue sera concaténée dans ce buffer
            Main._Buffer.Append(Texte)

            ' indice courant dans le buffer
            Dim i As Integer
            ' Position du début de trame dans le buffer
            Dim DebutTrame As Integer = -1
            ' Position du 'Retour à la ligne' dans le buffer
            Dim FinTrame As Integer = -1
            Dim canal As Integer
            Dim event1 As Integer
            Dim Chrono As String
            Dim valeur As String
            Dim indice As Integer
            ' analyseur machine à état 
            Dim estPrefixeTrame As Boolean = False              ' False = On est entrain de vérifier si on a un préfixe ou pas
            ' True = On a trouvé un préfixe


            ' On parcourt le buffer caractère par caractère
            For i = 0 To Main._Buffer.Length - 1
                ' Lettre 'N'
                If Main._Buffer(i) = "N"c Then
                    ' on vérifie si c'est un préfixe de trame
                    If i >= 1 Then
                        ' "TN" marks a timing frame, and its start is kept until the line feed. A
                        ' later "TN" before that line feed moves the start, so only the last
                        ' prefix counts. It also ends the skip that an earlier "&P" frame set.
                        If Main._Buffer(i - 1) = "T"c Then
                            DebutTrame = i - 1
                            estPrefixeTrame = False

                        End If
                    End If
                Else
                    If Main._Buffer(i) = "P"c Then

                        ' on vérifie si c'est un préfixe de trame
                        If i >= 1 Then
                            ' A frame starting with "&P" is flagged so that it is skipped when its
                            ' line feed is reached.
                            If Main._Buffer(i - 1) = "&"c Then
                                DebutTrame = i - 1
                                estPrefixeTrame = True

                            End If
                        End If
                    End If

                End If
                ' Every line feed ends a frame, even one without a prefix. FinTrame therefore ends
                ' at the last line feed in the buffer.
                If Main._Buffer(i) = ControlChars.Lf Then
                    ' On a trouver un 'Retour à la ligne' , donc meme fin de trame
                    FinTrame = i
                    ' On a trouvé un début et une fin de trame => On peut la traiter
                    If DebutTrame <> -1 Then

                        ' Creation de la string correspondant à la trame complete reçue
                        Dim trameComplete As String = Main._Buffer.ToString(DebutTrame, FinTrame - DebutTrame - 1)

                        ' traitement de la trame

                        If estPrefixeTrame OrElse trameComplete.Length < 29 Then
                        Else

                            ' trameComplete stops two characters short of the line feed, so it
                            ' drops the line feed and the character before it, usually a CR. With
                            ' "TN" at 0 and the line feed at 40, it holds characters 0 to 38. A
                            ' frame of fewer than 29 characters has no time at 15 to 28 and is
                            ' skipped above, like an "&P" frame. A non-digit at position 14 leaves
                            ' canal at 0, which matches any channel selector set to 0.
                            Integer.TryParse(trameComplete.Substring(14, 1), canal)
                            Integer.TryParse(trameComplete.Substring(13, 1), event1)
                            ' The time is the 14 characters from 15 to 28. It is stored in the
                            ' grid as text, without parsing.
                            valeur = trameComplete.Substring(15, 14)
                            ' Chrono is the four characters from 3 to 6. Lane starts write it to
                            ' the Starter column and to the remote display.
                            Chrono = trameComplete.Substring(3, 4)

                            ' Only the first branch whose channel and device both match is taken.
                            ' The order is start, lane 1 start, lane 2 start, lane 1 finish, lane
                            ' 2 finish, lane 1 speed, lane 2 speed, so two settings that share a
                            ' channel on one device never both fire. This handler only takes
                            ' settings whose device selector is 1.
                            If canal = CInt(UpDownSTART.Value) And UpDownStartTimer.Value = 1 Then

                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then


                                    ' Row rule used by every branch: fill the last row if its cell
                                    ' for this column is empty, otherwise add a row. Each column
                                    ' is checked on its own, so the values of one run share a row
                                    ' only while the last row still has those cells empty.
                                    indice = Main.DataGrid1.Rows.Add


                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.colStart.Index).Value Is Nothing Then

                                    indice = Main.DataGrid1.RowCount - 1


                                Else


                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.colStart.Index).Value = valeur
                                ' CalculerEcart runs after the cell is set, so it sees the new
                                ' start value.
                                Main.CalculerEcart(indice)


                            ElseIf canal = CInt(UpDownLANE1.Value) And UpDownTimerLane1.Value = 1 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.colStartLine1.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.colStartLine1.Index).Value = valeur
                                Main.DataGrid1.Rows(indice).Cells(Main.Starter1.Index).Value = Chrono
                                ' The lane 1 label on the remote display takes the same four
                                ' characters as the Starter1 cell.
                                RemoteDisplay.LabelBIB1.Text = Chrono
                                Main.CalculerEcart(indice)


                            ElseIf canal = CInt(UpDownLANE2.Value) And UpDownTimerLane2.Value = 1 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.colStartLine2.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.colStartLine2.Index).Value = valeur
                                Main.DataGrid1.Rows(indice).Cells(Main.Starter2.Index).Value = Chrono
                                RemoteDisplay.LabelBIB2.Text = Chrono
                                ' Only the lane 2 start scrolls the grid, bringing the last row
                                ' into view.
                                Main.DataGrid1.FirstDisplayedScrollingRowIndex = Main.DataGrid1.RowCount - 1
                                Main.CalculerEcart(indice)


                            ElseIf canal = CInt(UpDownLANE1Finish.Value) And UpDownTimerLane1Finish.Value = 1 Then

                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.finishL1.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.finishL1.Index).Value = valeur
                                ' The derived columns are recomputed from the row just written.
                                Main.CalculerTempsnet(indice)
                                Main.CalculerSpeed1(indice)
                                ' Clearing the start means a later line feed in this pass is not
                                ' parsed as the same frame again until a new prefix is found.
                                DebutTrame = -1


                            ElseIf canal = CInt(UpDownLANE2Finish.Value) And UpDownTimerLane2Finish.Value = 1 Then

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.finishL2.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.finishL2.Index).Value = valeur
                                Main.CalculerTempsnet2(indice)
                                Main.CalculerSpeed2(indice)
                                DebutTrame = -1

                            ElseIf canal = CInt(UpDownLANE1Speed.Value) And UpDownTimerLane1Speed.Value = 1 Then

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.ColL1ST.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If
                                Main.DataGrid1.Rows(indice).Cells(Main.ColL1ST.Index).Value = valeur
                                Main.CalculerTempsnet(indice)
                                DebutTrame = -1
                                estPrefixeTrame = False

                            ElseIf canal = CInt(UpDownLANE2Speed.Value) And UpDownTimerLane2Speed.Value = 1 Then
                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.ColL2ST.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.ColL2ST.Index).Value = valeur
                                Main.CalculerSpeed2(indice)
                                DebutTrame = -1
                                estPrefixeTrame = False

                            End If

                        End If
                    End If
                End If
            Next

            ' Trame complete traitée, on la vire 
            If FinTrame <> -1 Then
                ' Removes everything up to and including the last line feed. Any partial frame
                ' after it stays for the next read. Example: with 50 characters and the last line
                ' feed at 40, 41 are removed and 9 are kept. If no line feed has arrived, the
                ' buffer keeps growing until one does.
                Main._Buffer.Remove(0, FinTrame + 1)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same parser as ReceivedText, for device 2.
    ''' </summary>
    Public Sub ReceivedText2(ByVal Texte As String)
        If (Main.InvokeRequired) Then
            Dim d As New SetTextCallback(AddressOf ReceivedText)
            Me.Invoke(d, New Object() {Texte})
        Else
            ' chaque chaine reçue sera concaténée dans ce buffer
            _Buffer.Append(Texte)

            ' indice courant dans le buffer
            Dim i As Integer
            ' Position du début de trame dans le buffer
            Dim DebutTrame As Integer = -1
            ' Position du 'Retour à la ligne' dans le buffer
            Dim FinTrame As Integer = -1
            Dim canal As Integer
            Dim event1 As Integer
            Dim Chrono As String
            Dim valeur As String
            Dim indice As Integer
            ' analyseur machine à état 
            Dim estPrefixeTrame As Boolean = False              ' False = On est entrain de vérifier si on a un préfixe ou pas
            ' True = On a trouvé un préfixe


            ' On parcourt le buffer caractère par caractère
            For i = 0 To _Buffer.Length - 1
                ' Lettre 'N'
                If _Buffer(i) = "N"c Then
                    ' on vérifie si c'est un préfixe de trame
                    If i >= 1 Then
                        If _Buffer(i - 1) = "T"c Then
                            DebutTrame = i - 1
                            estPrefixeTrame = False

                        End If
                    End If
                Else
                    If _Buffer(i) = "P"c Then

                        ' on vérifie si c'est un préfixe de trame
                        If i >= 1 Then
                            If _Buffer(i - 1) = "&"c Then
                                DebutTrame = i - 1
                                estPrefixeTrame = True

                            End If
                        End If
                    End If

                End If
                If _Buffer(i) = ControlChars.Lf Then
                    ' On a trouver un 'Retour à la ligne' , donc meme fin de trame
                    FinTrame = i
                    ' On a trouvé un début et une fin de trame => On peut la traiter
                    If DebutTrame <> -1 Then

                        ' Creation de la string correspondant à la trame complete reçue
                        Dim trameComplete As String = _Buffer.ToString(DebutTrame, FinTrame - DebutTrame - 1)

                        ' traitement de la trame

                        If estPrefixeTrame OrElse trameComplete.Length < 29 Then
                        Else

                            Integer.TryParse(trameComplete.Substring(14, 1), canal)
                            Integer.TryParse(trameComplete.Substring(13, 1), event1)
                            valeur = trameComplete.Substring(15, 14)
                            Chrono = trameComplete.Substring(3, 4)

                            ' This handler only takes settings whose device selector is 2.
                            If canal = CInt(UpDownSTART.Value) And UpDownStartTimer.Value = 2 Then

                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then


                                    indice = Main.DataGrid1.Rows.Add


                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.colStart.Index).Value Is Nothing Then

                                    indice = Main.DataGrid1.RowCount - 1


                                Else


                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.colStart.Index).Value = valeur
                                Main.CalculerEcart(indice)

                            ElseIf canal = CInt(UpDownLANE1.Value) And UpDownTimerLane1.Value = 2 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.colStartLine1.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else

                                    indice = Main.DataGrid1.Rows.Add

                                End If


                                Main.DataGrid1.Rows(indice).Cells(Main.colStartLine1.Index).Value = valeur
                                Main.DataGrid1.Rows(indice).Cells(Main.Starter1.Index).Value = Chrono
                                RemoteDisplay.LabelBIB1.Text = Chrono
                                Main.CalculerEcart(indice)

                            ElseIf canal = CInt(UpDownLANE2.Value) And UpDownTimerLane2.Value = 2 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.colStartLine2.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If


                                Main.DataGrid1.Rows(indice).Cells(Main.colStartLine2.Index).Value = valeur
                                Main.DataGrid1.Rows(indice).Cells(Main.Starter2.Index).Value = Chrono
                                RemoteDisplay.LabelBIB2.Text = Chrono
                                Main.DataGrid1.FirstDisplayedScrollingRowIndex = Main.DataGrid1.RowCount - 1
                                Main.CalculerEcart(indice)

                            ElseIf canal = CInt(UpDownLANE1Finish.Value) And UpDownTimerLane1Finish.Value = 2 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then


                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.finishL1.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.finishL1.Index).Value = valeur
                                Main.CalculerTempsnet(indice)
                                Main.CalculerSpeed1(indice)
                                DebutTrame = -1

                            ElseIf canal = CInt(UpDownLANE2Finish.Value) And UpDownTimerLane2Finish.Value = 2 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne
                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.finishL2.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.finishL2.Index).Value = valeur
                                Main.CalculerTempsnet2(indice)
                                Main.CalculerSpeed2(indice)
                                DebutTrame = -1


                            ElseIf canal = CInt(UpDownLANE1Speed.Value) And UpDownTimerLane1Speed.Value = 2 Then
                                ' Je Verifie si ma derniere ligne est vide, Si c'est le cas, je la reutilise, sinon, j ajoute une nouvelle ligne

                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.ColL1ST.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If
                                Main.DataGrid1.Rows(indice).Cells(Main.ColL1ST.Index).Value = valeur
                                Main.CalculerTempsnet(indice)
                                DebutTrame = -1
                                estPrefixeTrame = False

                            ElseIf canal = CInt(UpDownLANE2Speed.Value) And UpDownTimerLane2Speed.Value = 2 Then
                                If Main.DataGrid1.RowCount = 0 Then

                                    indice = Main.DataGrid1.Rows.Add

                                ElseIf Main.DataGrid1.Rows(Main.DataGrid1.RowCount - 1).Cells(Main.ColL2ST.Index).Value Is Nothing Then


                                    indice = Main.DataGrid1.RowCount - 1

                                Else
                                    indice = Main.DataGrid1.Rows.Add

                                End If

                                Main.DataGrid1.Rows(indice).Cells(Main.ColL2ST.Index).Value = valeur
                                Main.CalculerSpeed2(indice)
                                DebutTrame = -1
                                estPrefixeTrame = False

                            End If

                        End If
                    End If
                End If
            Next

            ' Trame complete traitée, on la vire 
            If FinTrame <> -1 Then
                _Buffer.Remove(0, FinTrame + 1)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Connects device 1 only when there is no client or the client reports it is not connected. A
    ''' dropped client and its listener are released first, as Disconnect does. A non-numeric port
    ''' makes CInt throw and shows the error box, as a refused connection does.
    ''' </summary>
    Private Sub btOuvrirConnexionTcp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOuvrirConnexionTcp.Click
        ' Ouverture d'un port de connexion, et écoute sur ce même port
        Try
            If (_MonClientTcp Is Nothing OrElse _MonClientTcp.Connected = False) Then
                btDeconnecterTcp_Click(sender, e)
                _MonClientTcp = New Sockets.TcpClient
                ' Connect blocks the UI thread until it succeeds or fails.
                _MonClientTcp.Connect(txtAdresseCp540.Text, CInt(txtportCP540.Text))
                ' Démarage du thread d'écoute
                _ThreadReception = New Thread(New ThreadStart(AddressOf Me.EcouterPortTcp))
                ' A background thread, so the program still ends when Main closes while connected.
                _ThreadReception.IsBackground = True
                ' The client must be assigned before the thread starts, since EcouterPortTcp reads
                ' _MonClientTcp on every pass.
                _ThreadReception.Start()
                ' Sent once the link is up. The text ends with CR LF.
                EnvoyerDonnees("#PL CHRONOPRINTER CONNECTED" + vbCrLf)
            Else
                MessageBox.Show("Timing device already connected!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MessageBox.Show("Cannot connect to Timing device!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same as btOuvrirConnexionTcp_Click, for device 2.
    ''' </summary>
    Private Sub btOuvrirConnexionTcp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOuvrirConnexionTcp2.Click
        Try
            If (_MonClientTcp2 Is Nothing OrElse _MonClientTcp2.Connected = False) Then
                btDeconnecterTcp2_Click(sender, e)
                _MonClientTcp2 = New Sockets.TcpClient
                _MonClientTcp2.Connect(txt2AdresseCp540.Text, CInt(txt2portCP540.Text))
                ' Démarage du thread d'écoute
                _ThreadReception2 = New Thread(New ThreadStart(AddressOf Me.EcouterPortTcp2))
                _ThreadReception2.IsBackground = True
                _ThreadReception2.Start()
                EnvoyerDonnees2("#PL CHRONOPRINTER CONNECTED" + vbCrLf)
            Else
                MessageBox.Show("Timing device already connected!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show("Cannot connect to Timing device!", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. The message is sent while the stream is still open. The listener is
    ''' stopped before the stream closes. The field is cleared last, so the next Connect click
    ''' creates a new client.
    ''' </summary>
    Private Sub btDeconnecterTcp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDeconnecterTcp2.Click
        ' Pour fermer le thread d'écoute et le client
        If (_MonClientTcp2 IsNot Nothing) Then
            EnvoyerDonnees2("#PL TIMER 2 DISCONNECTED" + vbCrLf)

            If _ThreadReception2 IsNot Nothing Then
                If _ThreadReception2.IsAlive = True Then
                    _ThreadReception2.Abort()
                    ' Waits at most one second for the thread to end. The close goes ahead either
                    ' way.
                    _ThreadReception2.Join(1000)
                End If
            End If

            If _MonClientTcp2.Connected = True Then
                _MonClientTcp2.GetStream.Close()
            End If
            _MonClientTcp2.Close()
            _MonClientTcp2 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same as btDeconnecterTcp2_Click, for device 1.
    ''' </summary>
    Private Sub btDeconnecterTcp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDeconnecterTcp.Click
        ' Pour fermer le thread d'écoute et le client
        If (_MonClientTcp IsNot Nothing) Then
            EnvoyerDonnees("#PL TIMER 1 DISCONNECTED" + vbCrLf)

            If _ThreadReception IsNot Nothing Then
                If _ThreadReception.IsAlive = True Then
                    _ThreadReception.Abort()
                    _ThreadReception.Join(1000)
                End If
            End If

            If _MonClientTcp.Connected = True Then
                _MonClientTcp.GetStream.Close()
            End If
            _MonClientTcp.Close()
            _MonClientTcp = Nothing
        End If
    End Sub

    Private Sub Timer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a user close becomes a hide, so the form, its handle and both connections stay
        ' alive for the listeners' Invoke calls. A close for any other reason, such as application
        ' exit, goes through.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()

        End If
    End Sub

    Private Sub Timer_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
