Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The Timer Settings window connects to a timing device, here a TcpListener on this machine,
''' through its own text boxes and buttons.
''' </summary>
<TestFixture>
Public Class AppareilsTests

    ''' <summary>
    ''' The loopback listener uses port 0, so the system picks a free port; the tests read it back
    ''' from LocalEndpoint and give it to the Timer window.
    ''' </summary>
    Private _Ecoute As TcpListener

    <SetUp>
    Public Sub Ouvrir()
        ' The grid starts empty, so round n of the first test can expect exactly n rows.
        ViderMain()
        Forms.Timer.Show()
        _Ecoute = New TcpListener(IPAddress.Loopback, 0)
        _Ecoute.Start()
    End Sub

    <TearDown>
    Public Sub Fermer()
        _Ecoute.Stop()
    End Sub

    Private Function Accepter() As StreamReader
        ' Blocks until the Timer window connects, so a connect click must come first; the
        ' ten-second receive timeout makes ReadLine fail instead of hanging.
        Dim client As TcpClient = _Ecoute.AcceptTcpClient()
        client.ReceiveTimeout = 10000
        Return New StreamReader(client.GetStream())
    End Function

    Private Shared Sub Envoyer(ByVal appareil As StreamReader, ByVal texte As String)
        Dim octets As Byte() = Text.Encoding.UTF8.GetBytes(texte)
        appareil.BaseStream.Write(octets, 0, octets.Length)
    End Sub

    <Test>
    Public Sub Appareil1ConnecteRecoitEtDeconnecte()
        Dim timer = Forms.Timer
        timer.txtAdresseCp540.Text = "127.0.0.1"
        timer.txtportCP540.Text = CType(_Ecoute.LocalEndpoint, IPEndPoint).Port.ToString()

        ' Two rounds show that the device can connect again after a disconnect; each round adds
        ' one row, so RowCount equals the round number.
        For tour As Integer = 1 To 2
            Dim connexion As Integer = tour
            timer.btOuvrirConnexionTcp.PerformClick()
            ' A foreground listener would keep the program running after Main closes.
            Assert.IsTrue(timer._ThreadReception.IsBackground)
            Using appareil As StreamReader = Accepter()
                Assert.AreEqual("#PL CHRONOPRINTER CONNECTED", appareil.ReadLine())
                Envoyer(appareil, Trame("001" & connexion, 2, "12:00:00.2500"))
                ' The frame is read on the listener thread, so messages are pumped until the row
                ' appears.
                Assert.IsTrue(Attendre(Function() Forms.Main.DataGrid1.RowCount = connexion))
                ' The cell keeps the leading space of the frame's time field.
                Assert.AreEqual(" 12:00:00.2500", Cellule(Forms.Main.colStartLine1, connexion - 1))
                Assert.AreEqual("001" & connexion, Forms.RemoteDisplay.LabelBIB1.Text)

                timer.btDeconnecterTcp.PerformClick()
                Assert.AreEqual("#PL TIMER 1 DISCONNECTED", appareil.ReadLine())
                Assert.IsNull(timer._MonClientTcp)
            End Using
        Next

        ' The device resets the link: the listener ends, and Connect releases the dropped client
        ' before it connects again.
        timer.btOuvrirConnexionTcp.PerformClick()
        Dim ancien As TcpClient = timer._MonClientTcp
        Dim coupe As Socket = _Ecoute.AcceptSocket()
        ' A zero linger timeout makes Close reset the connection instead of ending it normally, so
        ' the listener gets an error rather than end of stream.
        coupe.LingerState = New LingerOption(True, 0)
        coupe.Close()
        Assert.IsTrue(Attendre(Function() Not timer._ThreadReception.IsAlive))
        timer.btOuvrirConnexionTcp.PerformClick()
        ' A disposed TcpClient throws on GetStream, which shows the second connect released the
        ' dropped client.
        Assert.Throws(Of ObjectDisposedException)(Sub() ancien.GetStream())
        ' The device closes its end: the listener ends.
        Using appareil As StreamReader = Accepter()
            Assert.AreEqual("#PL CHRONOPRINTER CONNECTED", appareil.ReadLine())
        End Using
        ' Leaving the Using block disposed the reader and with it the accepted socket, which is
        ' the device-side close this waits on.
        Assert.IsTrue(Attendre(Function() Not timer._ThreadReception.IsAlive))
        timer.btDeconnecterTcp.PerformClick()
    End Sub

    <Test>
    Public Sub Appareil2PasseParLesSelecteursTimer()
        Dim timer = Forms.Timer
        timer.txt2AdresseCp540.Text = "127.0.0.1"
        timer.txt2portCP540.Text = CType(_Ecoute.LocalEndpoint, IPEndPoint).Port.ToString()
        ' Lane 2's selector is set to 2 so that device 2's channel 5 frame fills lane 2; the
        ' Finally block sets it back to 1 for the other tests.
        timer.UpDownTimerLane2.Value = 2
        Try
            timer.btOuvrirConnexionTcp2.PerformClick()
            Using appareil As StreamReader = Accepter()
                Assert.AreEqual("#PL CHRONOPRINTER CONNECTED", appareil.ReadLine())
                ' Lane 1's selector stays at 1, so device 2's lane 1 start is ignored.
                Envoyer(appareil, Trame("0012", 2, "12:00:00.2500"))
                Envoyer(appareil, Trame("0034", 5, "12:00:00.5000"))
                ' The condition also checks the cell, so the asserts run only after the second
                ' frame has been applied.
                Assert.IsTrue(Attendre(Function() Forms.Main.DataGrid1.RowCount = 1 AndAlso Cellule(Forms.Main.colStartLine2) IsNot Nothing))
                Assert.AreEqual(" 12:00:00.5000", Cellule(Forms.Main.colStartLine2))
                Assert.AreEqual("0034", Forms.RemoteDisplay.LabelBIB2.Text)
                Assert.IsNull(Cellule(Forms.Main.colStartLine1))

                timer.btDeconnecterTcp2.PerformClick()
                Assert.AreEqual("#PL TIMER 2 DISCONNECTED", appareil.ReadLine())
            End Using

            ' The device closes its end: device 2's listener ends too.
            timer.btOuvrirConnexionTcp2.PerformClick()
            Using appareil As StreamReader = Accepter()
                Assert.AreEqual("#PL CHRONOPRINTER CONNECTED", appareil.ReadLine())
            End Using
            ' Device 2 has its own receive thread, which must end just as device 1's did.
            Assert.IsTrue(Attendre(Function() Not timer._ThreadReception2.IsAlive))
            timer.btDeconnecterTcp2.PerformClick()
        Finally
            timer.UpDownTimerLane2.Value = 1
        End Try
    End Sub
End Class
