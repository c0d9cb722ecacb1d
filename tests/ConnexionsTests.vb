Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The timing devices' connections on the Settings tab, each against a peer on loopback.
''' </summary>
Public Class ConnexionsTests

    ''' <summary>
    ''' Reads until longueur bytes have come or the peer closes, since one Read may return fewer
    ''' bytes than asked; nothing for 5 seconds makes the read throw. A closed connection with
    ''' nothing left gives "", which the tests use to see that the program hung up.
    ''' </summary>
    Friend Shared Function Lire(ByVal cp540 As TcpClient, ByVal longueur As Integer) As String
        Dim octets(longueur - 1) As Byte
        Dim lus As Integer = 0
        cp540.ReceiveTimeout = 5000
        While lus < longueur
            Dim n As Integer = cp540.GetStream().Read(octets, lus, longueur - lus)
            If n = 0 Then Exit While
            lus += n
        End While
        Return Text.Encoding.ASCII.GetString(octets, 0, lus)
    End Function

    ''' <summary>
    ''' Sends the text as ASCII bytes with no terminator added, so a test can cut one line across
    ''' several writes.
    ''' </summary>
    Friend Shared Sub Ecrire(ByVal cp540 As TcpClient, ByVal texte As String)
        Dim octets As Byte() = Text.Encoding.ASCII.GetBytes(texte)
        cp540.GetStream().Write(octets, 0, octets.Length)
    End Sub

    ''' <summary>
    ''' Connects the main form to a CP540 played by a loopback listener, and accepts the connection.
    ''' </summary>
    Friend Shared Function ConnecterCP540(ByVal frm As IPCammanager.frmMain, ByVal ecoute As TcpListener) As TcpClient
        frm.txtAdresseCp540.Text = "127.0.0.1"
        frm.txtportCP540.Text = CType(ecoute.LocalEndpoint, IPEndPoint).Port.ToString()
        Cliquer(frm.btOuvrirConnexionTcp)
        ' The listener queues the program's connection, so accepting after the click still returns
        ' it; if the program never connects, this blocks.
        Return ecoute.AcceptTcpClient()
    End Function

    <Fact>
    Public Sub LaConnexionEthernetEchangeAvecLeCP540()
        Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
        ecoute.Start()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            Using cp540 As TcpClient = ConnecterCP540(frm, ecoute)
                ' The greeting is 25 bytes: the 23 characters of the text, then LF and CR in that
                ' order.
                Assert.Equal("#PL ID-Vision CONNECTED" & vbLf & vbCr, Lire(cp540, 25))
                Ecrire(cp540, "TN 0003 0001 02 12:11:03.73200 00000" & vbCr)
                Assert.True(Attendre(Function() frm.rtbReceived.Text.Contains("TN 0003 0001 02")))
                ' The Ethernet panel's run-close button must send #WC001 followed by LF CR, 8
                ' bytes.
                Cliquer(IPCammanager.My.MyProject.Forms.FormCP540Eth.closeRunEth)
                Assert.Equal("#WC001" & vbLf & vbCr, Lire(cp540, 8))
                Cliquer(frm.btDeconnecterTcp)
                ' Reading one byte gives "" only once the program has closed its end.
                Assert.Equal("", Lire(cp540, 1))
                Assert.Null(frm._MonClientTcp)
            End Using
        Finally
            ecoute.Stop()
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub UneConnexionPerdueLaisseLePanneauOuvertEtSonEtat()
        Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
        ecoute.Start()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            Dim panneau As IPCammanager.FormCP540Eth = IPCammanager.My.MyProject.Forms.FormCP540Eth
            ' The peer closes at once, so the program's socket is dead while it still looks open.
            ConnecterCP540(frm, ecoute).Close()
            Assert.True(Attendre(Function()
                                     ' TcpClient.Connected reflects only the last socket
                                     ' operation, so each try clicks closeIn1 to make the program
                                     ' use the socket until the failure shows.
                                     Cliquer(panneau.closeIn1)
                                     Return Not frm._MonClientTcp.Connected
                                 End Function))
            ' A click on the lost connection must leave the panel's status label as it was.
            Dim etat As String = panneau.Labeli1.Text
            Cliquer(panneau.closeIn1)
            Assert.Equal(etat, panneau.Labeli1.Text)
        Finally
            ecoute.Stop()
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub UnPortRefuseNeLaissePasDeConnexion()
        Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
        ecoute.Start()
        ' The port was free a moment ago and nothing listens there now, so the connection is
        ' refused: one message box, no client kept and no Ethernet panel open.
        Dim port As Integer = CType(ecoute.LocalEndpoint, IPEndPoint).Port
        ecoute.Stop()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.txtAdresseCp540.Text = "127.0.0.1"
            frm.txtportCP540.Text = port.ToString()
            Assert.Equal(1, FermerMessages(Sub() Cliquer(frm.btOuvrirConnexionTcp)))
            Assert.Null(frm._MonClientTcp)
            Assert.Empty(Application.OpenForms.OfType(Of IPCammanager.FormCP540Eth)())
        Finally
            ToutFermer()
        End Try
    End Sub

    ''' <summary>
    ''' Makes the main form listen to a THbC decoder at 127.0.0.1 on a free port, and gives the port.
    ''' </summary>
    Friend Shared Function EcouterDecodeur(ByVal frm As IPCammanager.frmMain) As Integer
        ' Binding to port 0 lets the system pick a free port; the socket is closed so that the
        ' program can bind that port itself.
        Dim libre As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
        Dim port As Integer = CType(libre.Client.LocalEndPoint, IPEndPoint).Port
        libre.Close()
        frm.textAdresseSyvivex.Text = "127.0.0.1"
        frm.txtportTHbC.Text = port.ToString()
        Cliquer(frm.UDPconnect)
        Return port
    End Function

    Friend Shared Sub EnvoyerDatagramme(ByVal decodeur As UdpClient, ByVal port As Integer, ByVal texte As String)
        ' ASCII gives one byte per character, so the text's length is also the byte count.
        decodeur.Send(Text.Encoding.ASCII.GetBytes(texte), texte.Length, "127.0.0.1", port)
    End Sub

    <Fact>
    Public Sub LeDecodeurUdpNeRecoitQueSonAdresse()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            Dim port As Integer = EcouterDecodeur(frm)
            Using autre As New UdpClient(New IPEndPoint(IPAddress.Parse("127.0.0.2"), 0)), decodeur As New UdpClient()
                EnvoyerDatagramme(autre, port, "<MAN autre>")
                EnvoyerDatagramme(decodeur, port, "<STA 000255>")
                Assert.True(Attendre(Function() frm.rtbReceived.Text.Contains("<STA 000255>")))
                Cliquer(frm.UDPdisconnect)
                EnvoyerDatagramme(decodeur, port, "<BOX apres>")
                ' One second for the datagram sent after disconnecting to be shown, were the
                ' program still listening.
                Attendre(Function() False, 1)
                Assert.DoesNotContain("autre", frm.rtbReceived.Text)
                Assert.DoesNotContain("apres", frm.rtbReceived.Text)
            End Using
        Finally
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub LesRadiosActiventLeurGroupe()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.RadioBserial.Checked = True
            Assert.True(frm.SerialParam.Enabled)
            Assert.False(frm.EthParam.Enabled)
            Assert.Equal("9600", frm.cmbBaud.Text)
            Assert.Equal(6, frm.cmbBaud.Items.Count)
            frm.RadioBEth.Checked = True
            Assert.True(frm.EthParam.Enabled)
            Assert.False(frm.SerialParam.Enabled)
        Finally
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub UnPortSerieAbsentResteFerme()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.RadioBserial.Checked = True
            ' A port name no device has: opening shows one message box and the port stays closed,
            ' and the serial panel's run buttons then each show one message too.
            frm.cmbPort.Text = "/dev/ttyABSENT"
            Assert.Equal(1, FermerMessages(Sub() Cliquer(frm.btnConnect)))
            Assert.False(frm.SerialPort1.IsOpen)
            Assert.Equal(1, FermerMessages(Sub() Cliquer(IPCammanager.My.MyProject.Forms.SerialControlForm.openRun)))
            Assert.Equal(1, FermerMessages(Sub() Cliquer(IPCammanager.My.MyProject.Forms.SerialControlForm.closeRun)))
        Finally
            ToutFermer()
        End Try
    End Sub

End Class
