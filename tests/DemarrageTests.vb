''' <summary>
''' The build, the start and the parts that the main form's first commit calls.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Public Sub LeProgrammeDemarreEtMontreSaFenetre()
        ' Runs the built program under mono as a separate process and looks for its main window by
        ' title in the X server's window list for up to 30 seconds.
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IPCammanager.exe")
        Using programme As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim fenetre As Boolean = Attendre(Function() FenetresOuvertes().Contains("ID-Vision  v.1.3.7"), 30)
                ' The 3 second wait catches a program that shows its window and then ends.
                Threading.Thread.Sleep(3000)
                Assert.False(programme.HasExited, "the program ended")
                Assert.True(fenetre, "no main window")
            Finally
                ' Kills the program if it still runs, so no window outlives the test.
                If Not programme.HasExited Then programme.Kill()
            End Try
        End Using
    End Sub

    Private Function FenetresOuvertes() As String
        ' xwininfo -root -tree prints every window under the X root with its name; the whole
        ' output is searched as one string.
        Using xwininfo As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return xwininfo.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub EnvoyerDonneesEcritSurLaConnexionEtEchoueSansElle()
        Dim ecoute As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ecoute.Start()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            ' Without a TCP client the call must throw rather than drop the text.
            Assert.Throws(Of InvalidOperationException)(Sub() frm.EnvoyerDonnees("#WC002"))
            frm._MonClientTcp = New Net.Sockets.TcpClient("127.0.0.1", CType(ecoute.LocalEndpoint, Net.IPEndPoint).Port)
            Using recu As Net.Sockets.TcpClient = ecoute.AcceptTcpClient()
                ' The 8 bytes must arrive as given, with no terminator added or changed.
                frm.EnvoyerDonnees("#WC002" & vbLf & vbCr)
                Assert.Equal("#WC002" & vbLf & vbCr, ConnexionsTests.Lire(recu, 8))
            End Using
            frm._MonClientTcp.Close()
        Finally
            ecoute.Stop()
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub LeBoutonSnapshotEnregistreEtMontreLaPhoto()
        Dim dossier As String = DossierTemporaire()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            ' The snapshot button is looked up by name among GroupBox1's direct children.
            Dim snapshot As Control = frm.GroupBox1.Controls("BTsaveJPEG")
            frm.Label4FolderImg.Text = dossier
            frm.PitIn.MediaURL = "http://127.0.0.1/axis-cgi/mjpg/video.cgi"
            ' Play gives the viewer a picture to save.
            frm.PitIn.Play()
            Cliquer(snapshot)
            ' Two clicks in a row must give two files, so each picture gets its own name.
            Cliquer(snapshot)
            Dim photos As String() = IO.Directory.GetFiles(dossier, "ID-Vision Cam1_*.jpg")
            Assert.Equal(2, photos.Length)
            Assert.NotNull(frm.LastPicBox.Image)
            Using photo As Image = Image.FromFile(photos(0))
                ' The saved file must really be JPEG, checked by its format GUID and not only by
                ' its extension.
                Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, photo.RawFormat.Guid)
            End Using
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub SnapshotSansDossierOuSansImageNEnregistreRien()
        Dim dossier As String = DossierTemporaire()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            Dim snapshot As Control = frm.GroupBox1.Controls("BTsaveJPEG")
            frm.Label4FolderImg.Text = dossier
            ' Nothing plays yet, so the click shows one message box.
            Assert.Equal(1, FermerMessages(Sub() Cliquer(snapshot)))
            frm.PitIn.Play()
            ' Now playing, but the folder does not exist: again one message box, nothing created
            ' in the parent and no picture shown.
            frm.Label4FolderImg.Text = IO.Path.Combine(dossier, "absent")
            Assert.Equal(1, FermerMessages(Sub() Cliquer(snapshot)))
            Assert.Empty(IO.Directory.GetFileSystemEntries(dossier))
            Assert.Null(frm.LastPicBox.Image)
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

End Class
