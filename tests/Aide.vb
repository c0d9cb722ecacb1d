Imports System.Reflection

' The tests share the program's default forms, which belong to the thread that made them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's default forms, clicks, waits and message boxes.
''' </summary>
Friend Module Aide

    ''' <summary>
    ''' The main form, shown as the program shows it, so that its window takes what the
    ''' reception threads hand on.
    ''' </summary>
    Function FormPrincipale() As IPCammanager.frmMain
        IPCammanager.My.MyProject.Forms.frmMain.Show()
        Return IPCammanager.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Disposes the default forms, so that the next test starts with new ones.
    ''' </summary>
    Sub ToutFermer()
        With IPCammanager.My.MyProject.Forms
            .FormCP540Eth = Nothing
            .SerialControlForm = Nothing
            .Cam2 = Nothing
            .frmMain = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Raises the control's Click event as a user's click does, whether it is shown or not.
    ''' </summary>
    Sub Cliquer(ByVal controle As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controle, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Pumps the form's messages until the condition holds or the time is out.
    ''' </summary>
    Function Attendre(ByVal condition As Func(Of Boolean), Optional ByVal secondes As Double = 5) As Boolean
        Dim fin As Date = Date.Now.AddSeconds(secondes)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(20)
        Loop While Date.Now < fin
        Return False
    End Function

    ''' <summary>
    ''' Runs the action, closing each message box that it shows; returns how many it closed.
    ''' </summary>
    Function FermerMessages(ByVal action As Action) As Integer
        Return Repondre(action,
            Function(dialogue)
                dialogue.Close()
                Return True
            End Function)
    End Function

    ''' <summary>
    ''' Runs the action and answers each dialog box that it shows, as the user would, through the
    ''' answer given, which tells whether the box was ready for it; returns how many it answered.
    ''' </summary>
    Function Repondre(ByVal action As Action, ByVal reponse As Func(Of Form, Boolean)) As Integer
        Dim repondus As Integer = 0
        Using minuterie As New Timer With {.Interval = 100}
            AddHandler minuterie.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If f.GetType().Assembly Is GetType(Form).Assembly AndAlso f.Visible AndAlso reponse(f) Then repondus += 1
                    Next
                End Sub
            minuterie.Start()
            action()
        End Using
        Return repondus
    End Function

    Function Controles(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) Controles(Of T)(c)).Concat(parent.Controls.OfType(Of T)())
    End Function

    Function DossierTemporaire() As String
        Dim dossier As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dossier)
        Return dossier
    End Function

End Module
