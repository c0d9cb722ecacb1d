Imports System.IO.Ports
Imports System.Threading
Imports AxAXISMEDIACONTROLLib
Imports System.Net.Sockets
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rbSyvivex As System.Windows.Forms.RadioButton
    Friend WithEvents BouttonDE As System.Windows.Forms.Button
    Friend WithEvents Label4info As System.Windows.Forms.Label
    Friend WithEvents BouttonFR As System.Windows.Forms.Button
    Friend WithEvents BouttonEN As System.Windows.Forms.Button
    Friend WithEvents CP540Ctrl As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rtbReceived As System.Windows.Forms.RichTextBox
    Friend WithEvents installH264dec As System.Windows.Forms.Button
    Friend WithEvents BTAutofocus As System.Windows.Forms.Button
    Friend WithEvents CP540Ctrl2 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LastPicBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonStartREC As System.Windows.Forms.Button
    Friend WithEvents ButtonStopREC As System.Windows.Forms.Button
    Friend WithEvents Player As System.Windows.Forms.TabPage
    Friend WithEvents TimerREC As System.Windows.Forms.Timer
    Friend WithEvents LabelREC As System.Windows.Forms.Label
    Friend WithEvents Button4folder As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is an ActiveX wrapper and must be created and called on a single-threaded apartment
    ''' thread, so calls coming from the reception thread or serial events must be marshalled to the
    ''' form first.
    ''' </summary>
    Friend WithEvents CamPreview As AxAXISMEDIACONTROLLib.AxAxisMediaControl
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxREC As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonZoomIn As System.Windows.Forms.Button
    Friend WithEvents ButtonZoomOut As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonIMGFolder As System.Windows.Forms.Button
    Friend WithEvents Label4FolderImg As System.Windows.Forms.Label
    Friend WithEvents Label4FolderVideos As System.Windows.Forms.Label
    Friend WithEvents ButtonVIDEOFolder As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelRECseconds As System.Windows.Forms.Label
    Friend WithEvents cameraPreV As AxAXISMEDIACONTROLLib.AxAxisMediaControl
    Friend WithEvents MediaPreview As AxAXISMEDIACONTROLLib.AxAxisMediaControl
    Friend WithEvents PitIn As AxAXISMEDIACONTROLLib.AxAxisMediaControl
    Friend WithEvents ButtonUNLOCK As System.Windows.Forms.Button
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox

#Region " Variables Globales "

    Private myPort As String()   ' Liste des ports COM, BDS et USB

    Public _MonClientTcp As TcpClient    ' Client de connexions
    ''' <summary>
    ''' Dim at class level declares a Private field, so only _MonClientTcp can be reached from
    ''' outside the form.
    ''' </summary>
    Dim _MonClientUdp As UdpClient    ' Client UDP
    ''' <summary>
    ''' Windows Forms controls may only be touched from the thread that created them, so anything
    ''' this thread receives has to be handed back to the form's thread through Invoke or
    ''' BeginInvoke before it reaches a control.
    ''' </summary>
    Dim _ThreadReception As Thread    ' Thread d'attente de Réception des données
    Dim _Buffer As New StringBuilder    ' Buffer permettant de gérer les réceptions sous plusieurs trames


    ' variables visionneuse d'images

    Private images() As String

    ''' <summary>
    ''' Starts at 0. Any index into images must stay between 0 and images.Length - 1, and an empty
    ''' array leaves no valid value.
    ''' </summary>
    Private position As Integer

    Dim FichierImageOuvert As String

    Dim index As Integer
    Private Offset As Point  ' position initiale de la souris par rapport au contrôle. 
    Private _OffsetPointImageMembreSauvegarde As Point ' point de décalage de la position de l'image d'un membre - Permet de savoir au dessus de quelle image de quel membre on se trouve 
    Private _PointDepartDeplacement As Point  ' point qui mémorise le coin supérieur gauche de l'image d'un membre pour le redéplacer lorsque le déplacement est annulé - ESC -

#End Region

    ''' <summary>
    ''' Sends the text, as ASCII, to the chronoprinter over the open TCP connection; with none open
    ''' it throws InvalidOperationException.
    ''' </summary>
    Public Sub EnvoyerDonnees(ByVal texte As String)
        If _MonClientTcp Is Nothing OrElse Not _MonClientTcp.Connected Then Throw New InvalidOperationException("The CP540 is not connected.")
        Dim octets As Byte() = Encoding.ASCII.GetBytes(texte)
        _MonClientTcp.GetStream().Write(octets, 0, octets.Length)
    End Sub

    Private Sub RadioBEth_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBEth.CheckedChanged
        EthParam.Enabled = RadioBEth.Checked
    End Sub

    Private Sub RadioBserial_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBserial.CheckedChanged
        SerialParam.Enabled = RadioBserial.Checked
        If Not RadioBserial.Checked Then Exit Sub
        myPort = SerialPort.GetPortNames()
        cmbPort.Items.Clear()
        cmbPort.Items.AddRange(myPort)
        cmbBaud.Items.Clear()
        cmbBaud.Items.AddRange(New Object() {"2400", "4800", "9600", "19200", "38400", "57600"})
        cmbBaud.SelectedItem = "9600"
    End Sub

    Private Sub btOuvrirConnexionTcp_Click(sender As Object, e As EventArgs) Handles btOuvrirConnexionTcp.Click
        If _MonClientTcp IsNot Nothing Then Exit Sub
        Dim client As New TcpClient()
        Try
            client.Connect(txtAdresseCp540.Text, CInt(txtportCP540.Text))
        Catch ex As Exception
            client.Close()
            MsgBox("No connection to the CP540: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        _MonClientTcp = client
        _ThreadReception = New Thread(Sub() ReceptionTcp(client)) With {.IsBackground = True}
        _ThreadReception.Start()
        FormCP540Eth.Show()
    End Sub

    Private Sub btDeconnecterTcp_Click(sender As Object, e As EventArgs) Handles btDeconnecterTcp.Click
        If _MonClientTcp IsNot Nothing Then _MonClientTcp.Close()
        _MonClientTcp = Nothing
        FormCP540Eth.Close()
    End Sub

    ''' <summary>
    ''' Runs on _ThreadReception until the connection closes.
    ''' </summary>
    Private Sub ReceptionTcp(ByVal client As TcpClient)
        Dim octets(1023) As Byte
        Try
            Dim lus As Integer = client.GetStream().Read(octets, 0, octets.Length)
            While lus > 0
                BeginInvoke(New Action(Of String)(AddressOf DonneesRecues), Encoding.ASCII.GetString(octets, 0, lus))
                lus = client.GetStream().Read(octets, 0, octets.Length)
            End While
        Catch ex As Exception
            ' The connection was closed.
        End Try
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        If SerialPort1.IsOpen Then Exit Sub
        Try
            SerialPort1.PortName = cmbPort.Text
            SerialPort1.BaudRate = CInt(cmbBaud.Text)
            SerialPort1.Open()
        Catch ex As Exception
            SerialPort1.Close()
            MsgBox("The serial port could not be opened: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        SerialControlForm.Show()
    End Sub

    Private Sub btnDisconnect_Click(sender As Object, e As EventArgs) Handles btnDisconnect.Click
        SerialPort1.Close()
        SerialControlForm.Close()
    End Sub

    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        BeginInvoke(New Action(Of String)(AddressOf DonneesRecues), SerialPort1.ReadExisting())
    End Sub

    Private Sub UDPconnect_Click(sender As Object, e As EventArgs) Handles UDPconnect.Click
        If _MonClientUdp IsNot Nothing Then Exit Sub
        Dim expediteur As Net.IPAddress
        Dim client As UdpClient
        Try
            expediteur = Net.IPAddress.Parse(textAdresseSyvivex.Text)
            client = New UdpClient(CInt(txtportTHbC.Text))
        Catch ex As Exception
            MsgBox("The decoder's datagrams can't be received: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        _MonClientUdp = client
        _ThreadReception = New Thread(Sub() ReceptionUdp(client, expediteur)) With {.IsBackground = True}
        _ThreadReception.Start()
    End Sub

    Private Sub UDPdisconnect_Click(sender As Object, e As EventArgs) Handles UDPdisconnect.Click
        If _MonClientUdp IsNot Nothing Then _MonClientUdp.Close()
        _MonClientUdp = Nothing
    End Sub

    ''' <summary>
    ''' Hands on each datagram from the decoder's address, as one line, until the client closes.
    ''' </summary>
    Private Sub ReceptionUdp(ByVal client As UdpClient, ByVal adresse As Net.IPAddress)
        Dim expediteur As Net.IPEndPoint = Nothing
        Try
            Do
                Dim datagramme As Byte() = client.Receive(expediteur)
                If expediteur.Address.Equals(adresse) Then
                    BeginInvoke(New Action(Of String)(AddressOf DonneesRecues), Encoding.ASCII.GetString(datagramme).TrimEnd(ControlChars.Cr, ControlChars.Lf) & vbLf)
                End If
            Loop
        Catch ex As Exception
            ' The client was closed.
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the form's thread with what a connection received.
    ''' </summary>
    Private Sub DonneesRecues(ByVal texte As String)
        rtbReceived.AppendText(texte)
        _Buffer.Append(texte)
        TraiterMessages()
    End Sub

    Private Sub saveJPEG_Click(sender As Object, e As EventArgs)
        PrendrePhoto(PitIn, "Cam1")
    End Sub

    ''' <summary>
    ''' Saves the camera's current picture as a JPEG in the image folder and shows it in LastPicBox.
    ''' </summary>
    Private Sub PrendrePhoto(ByVal camera As AxAxisMediaControl, ByVal nomCamera As String)
        If Not IO.Directory.Exists(Label4FolderImg.Text) Then
            MsgBox("The image folder doesn't exist: " & Label4FolderImg.Text, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim fichier As String = Label4FolderImg.Text & "\" & "ID-Vision " & nomCamera & DateTime.Now.ToString("_yyyy-MM-dd_HH-mm-ss-fff") & ".jpg"
        Try
            camera.SaveCurrentImage(0, fichier)
        Catch ex As Exception
            MsgBox("No picture from " & nomCamera & ": " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        LastPicBox.Image = ChargerImage(fichier)
    End Sub

    ''' <summary>
    ''' Reads a picture without keeping its file locked.
    ''' </summary>
    Private Function ChargerImage(ByVal fichier As String) As Image
        Using flux As New IO.MemoryStream(IO.File.ReadAllBytes(fichier))
            Return New Bitmap(Image.FromStream(flux))
        End Using
    End Function

    Private Sub ButtonIMGFolder_Click(sender As Object, e As EventArgs) Handles ButtonIMGFolder.Click
        ChoisirDossier(Label4FolderImg)
    End Sub

    Private Sub ButtonVIDEOFolder_Click(sender As Object, e As EventArgs) Handles ButtonVIDEOFolder.Click
        ChoisirDossier(Label4FolderVideos)
    End Sub

    ''' <summary>
    ''' Lets the user choose a folder and puts it into the label; a cancelled choice changes nothing.
    ''' </summary>
    Private Sub ChoisirDossier(ByVal etiquette As Label)
        Using dialogue As New FolderBrowserDialog
            If dialogue.ShowDialog() = DialogResult.OK Then etiquette.Text = dialogue.SelectedPath
        End Using
    End Sub

    Private Sub Button3folder_Click(sender As Object, e As EventArgs) Handles Button3folder.Click
        System.Diagnostics.Process.Start("explorer.exe", Label4FolderImg.Text)
    End Sub

    Private Sub ButtonSuivant_Click(sender As Object, e As EventArgs) Handles ButtonSuivant.Click
        AfficherImage(position + 1)
    End Sub

    Private Sub ButtonPrecedent_Click(sender As Object, e As EventArgs) Handles ButtonPrecedent.Click
        AfficherImage(position - 1)
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click
        AfficherImage(position)
    End Sub

    ''' <summary>
    ''' Reads the image folder again and shows in PictureBox1 the picture at the place asked for,
    ''' kept between the first and the last.
    ''' </summary>
    Private Sub AfficherImage(ByVal nouvellePosition As Integer)
        If IO.Directory.Exists(Label4FolderImg.Text) Then
            images = IO.Directory.GetFiles(Label4FolderImg.Text, "*.jpg")
        Else
            images = New String() {}
        End If
        Array.Sort(images)
        If images.Length = 0 Then
            position = 0
            FichierImageOuvert = Nothing
            PictureBox1.Image = Nothing
            Exit Sub
        End If
        position = Math.Max(0, Math.Min(nouvellePosition, images.Length - 1))
        FichierImageOuvert = images(position)
        PictureBox1.Image = ChargerImage(FichierImageOuvert)
    End Sub

    Private Sub ButtonHelp_Click(sender As Object, e As EventArgs) Handles ButtonHelp.Click
        MsgBox(My.Resources.lang.instructionchannel, MsgBoxStyle.Information)
    End Sub

    Private Sub ButtonInfo_Click(sender As Object, e As EventArgs) Handles ButtonInfo.Click
        MsgBox(My.Application.Info.Title & "  v." & My.Application.Info.Version.ToString(3), MsgBoxStyle.Information)
    End Sub

    Private Sub ConnectCam1_Click(sender As Object, e As EventArgs) Handles ConnectCam1.Click
        If JouerCamera(MediaPreview, txtAdresseCamera.Text) Then JouerCamera(PitIn, txtAdresseCamera.Text)
    End Sub

    Private Sub DisconnectCam1_Click(sender As Object, e As EventArgs) Handles DisconnectCam1.Click
        MediaPreview.Stop()
        PitIn.Stop()
    End Sub

    ''' <summary>
    ''' ButtonUNLOCK covers this button: camera 2 is a locked feature.
    ''' </summary>
    Private Sub ConnectCam2_Click(sender As Object, e As EventArgs) Handles ConnectCam2.Click
        If Not JouerCamera(Cam2.PitOut, txtAdressecam2.Text) Then Exit Sub
        Dim ecran As Screen = Screen.PrimaryScreen
        If ComboBScreen.SelectedIndex >= 0 AndAlso ComboBScreen.SelectedIndex < Screen.AllScreens.Length Then
            ecran = Screen.AllScreens(ComboBScreen.SelectedIndex)
        End If
        Cam2.StartPosition = FormStartPosition.Manual
        Cam2.Location = ecran.WorkingArea.Location
        Cam2.Show()
    End Sub

    ''' <summary>
    ''' Plays the camera at the address in the viewer; an empty address plays nothing.
    ''' </summary>
    Private Function JouerCamera(ByVal camera As AxAxisMediaControl, ByVal adresse As String) As Boolean
        If adresse.Trim() = "" Then
            MsgBox("Type the camera's address.", MsgBoxStyle.Exclamation)
            Return False
        End If
        camera.MediaURL = "http://" & adresse.Trim() & "/axis-cgi/mjpg/video.cgi"
        camera.Play()
        Return True
    End Function

    ''' <summary>
    ''' Takes each whole message out of _Buffer: a message ends at CR or LF, and one cut across
    ''' frames waits there for its end.
    ''' </summary>
    Private Sub TraiterMessages()
        Dim texte As String = _Buffer.ToString()
        Dim fin As Integer = texte.LastIndexOfAny(New Char() {ControlChars.Cr, ControlChars.Lf})
        If fin < 0 Then Exit Sub
        _Buffer.Remove(0, fin + 1)
        For Each message As String In texte.Substring(0, fin).Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim canal As Integer = CanalImpulsion(message.Trim())
            If canal > 0 Then Impulsion(canal)
        Next
    End Sub

    ''' <summary>
    ''' The channel of an impulse: a CP540 line "TN 0003 0001 04 ..." (its fourth field, "01" or the
    ''' manual key "M1" being channel 1), or a THbC passing "&lt;STA ...&gt;" (STA 1, BOX 2, MAN 3,
    ''' B01 4, B02 5...). Any other message gives 0.
    ''' </summary>
    Private Shared Function CanalImpulsion(ByVal message As String) As Integer
        Dim numero As Integer
        If message.StartsWith("TN") Then
            Dim champs As String() = message.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If champs.Length >= 4 AndAlso Integer.TryParse(champs(3).TrimStart("M"c), numero) Then Return numero
        ElseIf message.StartsWith("<") Then
            Dim nom As String = message.Substring(1).Split(" "c, ">"c)(0)
            Select Case nom
                Case "STA" : Return 1
                Case "BOX" : Return 2
                Case "MAN" : Return 3
            End Select
            If nom.StartsWith("B") AndAlso Integer.TryParse(nom.Substring(1), numero) Then Return numero + 3
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Takes the pictures of the cameras whose trigger channel is the impulse's, and starts camera
    ''' 1's automatic recording.
    ''' </summary>
    Private Sub Impulsion(ByVal canal As Integer)
        If canal = NumericUpDown1.Value Then
            saveJPEG_Click(Me, EventArgs.Empty)
            If CheckBoxREC.Checked AndAlso Not Timer1.Enabled Then
                Dim nomFichier As String = "ID-Vision Cam1" + DateTime.Now.ToString("_yyyy-MM-dd_HH-mm-ss")
                Try
                    PitIn.StartRecordMedia(Label4FolderVideos.Text & "\" & nomFichier & ".asf", 8, "0")
                    _DebutEnregistrement = DateTime.Now
                    Timer1.Start()
                Catch ex As Exception
                    MsgBox("No recording from Cam1: " & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
        End If
        If canal = NumericUpDown2.Value AndAlso Application.OpenForms.OfType(Of Cam2)().Any() Then
            PrendrePhoto(Cam2.PitOut, "Cam2")
        End If
    End Sub

    Private _DebutEnregistrement As Date

    ''' <summary>
    ''' Stops camera 1's automatic recording once NumericUpDown3's seconds have passed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If (DateTime.Now - _DebutEnregistrement).TotalSeconds >= NumericUpDown3.Value Then
            PitIn.StopRecordMedia()
            Timer1.Stop()
        End If
    End Sub

End Class
