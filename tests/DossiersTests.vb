''' <summary>
''' The image and video folders, the picture browser, help and information.
''' </summary>
Public Class DossiersTests

    ''' <summary>
    ''' Answers the folder dialog as the user does: opens the folders of the path one by one
    ''' from the computer's disk, then OK.
    ''' </summary>
    Private Shared Function ChoisirDans(ByVal dialogue As Form, ByVal chemin As String) As Boolean
        ' Walks the dialog's only TreeView: the first root, its My Computer node, the node whose
        ' Tag is "/", then one child per path segment, expanding each node before searching its
        ' children. Single throws if a name is missing or repeated, and returning True lets
        ' Repondre count the answer.
        Dim arbre As TreeView = Controles(Of TreeView)(dialogue).Single()
        Dim noeud As TreeNode = arbre.Nodes(0)
        noeud.Expand()
        noeud = noeud.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "My Computer")
        noeud.Expand()
        noeud = noeud.Nodes.Cast(Of TreeNode)().Single(Function(n) "/".Equals(n.Tag))
        ' RemoveEmptyEntries drops the empty piece before the leading slash, so "/tmp/x" walks tmp
        ' then x.
        For Each nom As String In chemin.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
            noeud.Expand()
            noeud = noeud.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = nom)
        Next
        arbre.SelectedNode = noeud
        Controles(Of Button)(dialogue).Single(Function(b) b.Text = "OK").PerformClick()
        Return True
    End Function

    <Fact>
    Public Sub ChoisirUnDossierLeMetDansSonEtiquette()
        Dim dossier As String = DossierTemporaire()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            Assert.Equal(1, Repondre(Sub() Cliquer(frm.ButtonIMGFolder), Function(dialogue) ChoisirDans(dialogue, dossier)))
            Assert.Equal(dossier, frm.Label4FolderImg.Text)
            Dim avant As String = frm.Label4FolderVideos.Text
            ' The video folder button shows one box, closed here, and the video label must stay
            ' unchanged.
            Assert.Equal(1, FermerMessages(Sub() Cliquer(frm.ButtonVIDEOFolder)))
            Assert.Equal(avant, frm.Label4FolderVideos.Text)
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    ''' <summary>
    ''' The width marks the file: the tests tell which picture is shown by its image's width.
    ''' </summary>
    Private Shared Sub EcrireJpeg(ByVal fichier As String, ByVal largeur As Integer)
        Using image As New Bitmap(largeur, 10)
            image.Save(fichier, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    <Fact>
    Public Sub LeNavigateurParcourtLesImagesDuDossier()
        Dim dossier As String = DossierTemporaire()
        Try
            EcrireJpeg(IO.Path.Combine(dossier, "a.jpg"), 10)
            EcrireJpeg(IO.Path.Combine(dossier, "b.jpg"), 20)
            EcrireJpeg(IO.Path.Combine(dossier, "c.jpg"), 30)
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.Label4FolderImg.Text = dossier
            ' Opening the browser tab must show a.jpg (width 10) first, then b and c in turn.
            Cliquer(frm.TabPage2)
            Assert.Equal(10, frm.PictureBox1.Image.Width)
            Cliquer(frm.ButtonSuivant)
            Cliquer(frm.ButtonSuivant)
            Assert.Equal(30, frm.PictureBox1.Image.Width)
            ' At the last picture, Suivant stays on it.
            Cliquer(frm.ButtonSuivant)
            Assert.Equal(30, frm.PictureBox1.Image.Width)
            Cliquer(frm.ButtonPrecedent)
            Assert.Equal(20, frm.PictureBox1.Image.Width)
            ' d.jpg is added while browsing: from b, two Suivant clicks reach c then d, so the
            ' folder is read again on the clicks.
            EcrireJpeg(IO.Path.Combine(dossier, "d.jpg"), 40)
            Cliquer(frm.ButtonSuivant)
            Cliquer(frm.ButtonSuivant)
            Assert.Equal(40, frm.PictureBox1.Image.Width)
            frm.Label4FolderImg.Text = IO.Path.Combine(dossier, "vide")
            IO.Directory.CreateDirectory(frm.Label4FolderImg.Text)
            ' An existing empty folder clears the picture rather than keeping the last one.
            Cliquer(frm.ButtonPrecedent)
            Assert.Null(frm.PictureBox1.Image)
            frm.Label4FolderImg.Text = IO.Path.Combine(dossier, "absent")
            Cliquer(frm.ButtonSuivant)
            Assert.Null(frm.PictureBox1.Image)
        Finally
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub OuvrirLeDossierImagesLanceLExplorateur()
        Dim dossier As String = DossierTemporaire()
        Dim chemin As String = Environment.GetEnvironmentVariable("PATH")
        Try
            Dim explorateur As String = IO.Path.Combine(dossier, "explorer.exe")
            ' A shell script named explorer.exe, put first on PATH, writes its arguments to the
            ' file ouvert, so the test sees what the program launched.
            IO.File.WriteAllText(explorateur, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & dossier & "/ouvert""" & vbLf)
            Process.Start("chmod", "+x """ & explorateur & """").WaitForExit()
            Environment.SetEnvironmentVariable("PATH", dossier & ":" & chemin)
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            frm.Label4FolderImg.Text = dossier
            Cliquer(frm.Button3folder)
            Assert.True(Attendre(Function() IO.File.Exists(IO.Path.Combine(dossier, "ouvert"))))
            ' The arguments, trimmed of echo's newline, must be exactly the image folder.
            Assert.Equal(dossier, IO.File.ReadAllText(IO.Path.Combine(dossier, "ouvert")).Trim())
        Finally
            ' PATH is restored whatever happens, since later tests run in this same process.
            Environment.SetEnvironmentVariable("PATH", chemin)
            IO.Directory.Delete(dossier, True)
            ToutFermer()
        End Try
    End Sub

    <Fact>
    Public Sub LAideMontreLesInstructions()
        Try
            Dim frm As IPCammanager.frmMain = FormPrincipale()
            ' Help shows one message box; the instructions resource must begin with the first
            ' step.
            Assert.Equal(1, FermerMessages(Sub() Cliquer(frm.ButtonHelp)))
            Assert.StartsWith("1. Go to ""Camera Settings""", IPCammanager.My.Resources.lang.instructionchannel)
            Assert.False(frm.ButtonInfo.Enabled)
        Finally
            ToutFermer()
        End Try
    End Sub

End Class
