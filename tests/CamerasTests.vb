Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The cameras' live views, camera 2's window, and the pictures and recordings that the timing
''' devices' impulses take.
''' </summary>
Public Class CamerasTests

    ''' <summary>
    ''' Counts the folder's files that match the pattern; the tests poll it through Attendre because
    ''' pictures and recordings appear only after the program has handled the triggering message.
    ''' </summary>
    Private Shared Function Fichiers(ByVal dossier As String, ByVal motif As String) As Integer
        Return IO.Directory.GetFiles(dossier, motif).Length
    End Function

    <Fact>
    Public Sub ConnecterLaCamera1FaitJouerSesDeuxVues()
        Dim dossier As String = DossierTemporaire()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.txtAdresseCamera.Text = ""
            ' With an empty address the connect click shows exactly one message box and starts
            ' nothing, so PitIn keeps its empty MediaURL.
            Assert.Equal(1, FermerMessages(Sub() Cliquer(frm.ConnectCam1)))
            Assert.Equal("", frm.PitIn.MediaURL)
            frm.txtAdresseCamera.Text = "127.0.0.1"
            Cliquer(frm.ConnectCam1)
            ' One address feeds both viewers: the preview and PitIn each get the same MJPEG URL
            ' built from it.
            Assert.Equal("http://127.0.0.1/axis-cgi/mjpg/video.cgi", frm.MediaPreview.MediaURL)
            Assert.Equal("http://127.0.0.1/axis-cgi/mjpg/video.cgi", frm.PitIn.MediaURL)
            ' Saving succeeds only while a viewer plays, since AxAxisMediaControl has a picture
            ' only between Play and Stop.
            frm.MediaPreview.SaveCurrentImage(0, IO.Path.Combine(dossier, "preview.jpg"))
            frm.PitIn.SaveCurrentImage(0, IO.Path.Combine(dossier, "live.jpg"))
            Cliquer(frm.DisconnectCam1)
            ' Both saves throw after the disconnect click, which shows that the click stopped both
            ' viewers.
            Assert.Throws(Of InvalidOperationException)(Sub() frm.PitIn.SaveCurrentImage(0, IO.Path.Combine(dossier, "arrete.jpg")))
            Assert.Throws(Of InvalidOperationException)(Sub() frm.MediaPreview.SaveCurrentImage(0, IO.Path.Combine(dossier, "arrete.jpg")))
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub UneImpulsionDuCP540SurLeCanalPrendUnePhoto()
        Dim dossier As String = DossierTemporaire()
        Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
        ecoute.Start()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.Label4FolderImg.Text = dossier
            frm.txtAdresseCamera.Text = "127.0.0.1"
            Cliquer(frm.ConnectCam1)
            ' The test expects pictures only for impulses whose line carries 04 in the channel
            ' place, matching this value; the 02 line below must be shown in rtbReceived yet take
            ' no picture.
            frm.NumericUpDown1.Value = 4
            Using cp540 As TcpClient = ConnexionsTests.ConnecterCP540(frm, ecoute)
                ConnexionsTests.Ecrire(cp540, "TN 0003 0001 02 12:11:03.73200 00000" & vbCr)
                Assert.True(Attendre(Function() frm.rtbReceived.Text.Contains("0001 02")))
                Assert.Equal(0, Fichiers(dossier, "*.jpg"))
                ' The same line with 04 yields one Cam1 picture, and CR LF is accepted as the end
                ' of a line as well as CR.
                ConnexionsTests.Ecrire(cp540, "TN 0003 0002 04 12:11:04.73200 00000" & vbCrLf)
                Assert.True(Attendre(Function() Fichiers(dossier, "ID-Vision Cam1_*.jpg") = 1))
                ' A line cut across two writes: its start already shows in rtbReceived, but the
                ' half-second wait and the unchanged count check that no picture comes before the
                ' line is whole.
                ConnexionsTests.Ecrire(cp540, "TN 0003 0003 0")
                Assert.True(Attendre(Function() frm.rtbReceived.Text.Contains("0003 0")))
                Attendre(Function() False, 0.5)
                Assert.Equal(1, Fichiers(dossier, "*.jpg"))
                ' The rest of the cut line completes a channel 4 impulse, and the next line with
                ' M4 also counts for channel 4, so the total reaches 3.
                ConnexionsTests.Ecrire(cp540, "4 12:11:05.73200 00000" & vbCr & "TN 0003 0004 M4 12:11:06.73200 00000" & vbCr)
                Assert.True(Attendre(Function() Fichiers(dossier, "*.jpg") = 3))
                Assert.NotNull(frm.LastPicBox.Image)
                Cliquer(frm.btDeconnecterTcp)
            End Using
        Finally
            ecoute.Stop()
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub UnPassageTHbCPrendUnePhotoEtEnregistreLesSecondesChoisies()
        Dim dossier As String = DossierTemporaire()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.Label4FolderImg.Text = dossier
            frm.Label4FolderVideos.Text = dossier
            frm.txtAdresseCamera.Text = "127.0.0.1"
            Cliquer(frm.ConnectCam1)
            frm.NumericUpDown1.Value = 2
            frm.CheckBoxREC.Checked = True
            ' NumericUpDown3 is the recording length in seconds, 5 here.
            frm.NumericUpDown3.Value = 5
            Dim port As Integer = ConnexionsTests.EcouterDecodeur(frm)
            Using decodeur As New UdpClient()
                ConnexionsTests.EnvoyerDatagramme(decodeur, port, "<BOX 000255 00:00'31""957 01 01 1 1555>")
                Assert.True(Attendre(Function() Fichiers(dossier, "ID-Vision Cam1_*.jpg") = 1))
                ' Timing starts once the photo exists, so the 4 to 7 second range leaves about a
                ' second either side of the 5 chosen.
                Dim debut As Date = Date.Now
                Assert.Equal(1, Fichiers(dossier, "ID-Vision Cam1_*.asf"))
                ' Timer1 runs while the recording lasts; its turning off marks the recording's
                ' end.
                Assert.True(frm.Timer1.Enabled)
                Assert.True(Attendre(Function() Not frm.Timer1.Enabled, 10))
                Assert.InRange((Date.Now - debut).TotalSeconds, 4.0, 7.0)
                Dim enregistrement As String = IO.Directory.GetFiles(dossier, "*.asf")(0)
                Dim taille As Long = New IO.FileInfo(enregistrement).Length
                ' AxAxisMediaControl appends a JPEG to an open recording at each one-second
                ' redraw, so a length unchanged after 1.5 seconds shows that recording stopped,
                ' and a length above zero shows the first frame written at start.
                Attendre(Function() False, 1.5)
                Assert.Equal(taille, New IO.FileInfo(enregistrement).Length)
                Assert.True(taille > 0)
            End Using
            Cliquer(frm.UDPdisconnect)
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub LaCamera2OuvreSaFenetreEnregistreEtPrendSaPhoto()
        Dim dossier As String = DossierTemporaire()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.Label4FolderImg.Text = dossier
            frm.Label4FolderVideos.Text = dossier
            frm.txtAdressecam2.Text = "127.0.0.1"
            ' With index 3 of the screen choice, camera 2's window must sit at the top left of the
            ' primary screen's working area.
            frm.ComboBScreen.SelectedIndex = 3
            Cliquer(frm.ConnectCam2)
            Dim cam2 As IPCammanager.Cam2 = Application.OpenForms.OfType(Of IPCammanager.Cam2)().Single()
            Assert.Equal("http://127.0.0.1/axis-cgi/mjpg/video.cgi", cam2.PitOut.MediaURL)
            Assert.Equal(Screen.PrimaryScreen.WorkingArea.Location, cam2.Location)
            Cliquer(cam2.ButtonStartREC)
            Cliquer(cam2.ButtonStopREC)
            ' Start then stop REC on camera 2's own window leaves one Cam2 recording in the video
            ' folder.
            Assert.Equal(1, Fichiers(dossier, "ID-Vision Cam2_*.asf"))
            frm.NumericUpDown1.Value = 1
            ' With these two values the MAN datagram must photograph with camera 2 only, and no
            ' Cam1 picture may appear.
            frm.NumericUpDown2.Value = 3
            Dim port As Integer = ConnexionsTests.EcouterDecodeur(frm)
            Using decodeur As New UdpClient()
                ConnexionsTests.EnvoyerDatagramme(decodeur, port, "<MAN 000256 00:00'32""001 01 01 1 1556>")
                Assert.True(Attendre(Function() Fichiers(dossier, "ID-Vision Cam2_*.jpg") = 1))
            End Using
            Assert.Equal(0, Fichiers(dossier, "ID-Vision Cam1_*.jpg"))
            Cliquer(frm.UDPdisconnect)
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

End Class
