' Sends text commands to a device through frmMain.EnvoyerDonnees when buttons are clicked, and
' shows the PC clock. Every command ends with a line feed followed by a carriage return. The four
' input toggles keep their state as 0 or 1 in a label's text and swap a lock image to match, while
' the other buttons send fixed commands and keep no state. The load handler sends a connection
' message and then starts the clock timer.
Imports System.Net.Sockets
Imports System.Security.AccessControl


Public Class FormCP540Eth
    Public _MonClientTcp As TcpClient

    Private Sub FormCP540Eth_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If this send throws, the exception is not caught here, so the clock timer is never
        ' started.
        frmMain.EnvoyerDonnees("#PL ID-Vision CONNECTED" & vbLf & vbCr)
        TimerPCTime.Start()
    End Sub

    Private Sub openRunEth_Click(sender As Object, e As EventArgs) Handles openRunEth.Click
        Try
            ' A failed send is reported to the user here and in the close handler, while the other
            ' buttons discard errors in an empty Catch.
            frmMain.EnvoyerDonnees("#WC002" & vbLf & vbCr)
        Catch ex As Exception
            MsgBox("The run was not opened: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub closeRunEth_Click(sender As Object, e As EventArgs) Handles closeRunEth.Click
        Try
            frmMain.EnvoyerDonnees("#WC001" & vbLf & vbCr)
        Catch ex As Exception
            MsgBox("The run was not closed: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub closeIn1_Click(sender As Object, e As EventArgs) Handles closeIn1.Click
        Try
            ' The label text is the toggle state. For example, with text "0", the command ending
            ' in 1 is sent, the open image is shown and the label becomes 1, so the next click
            ' sends 0. A non-numeric text makes the comparison throw, and the empty Catch leaves
            ' everything unchanged.
            If Labeli1.Text = 0 Then
                ' The command is sent before the image and label change, so a failed send leaves
                ' the shown state matching the last command that went out.
                frmMain.EnvoyerDonnees("#WP 006 01 1" & vbLf & vbCr)
                PictureBoxLOCK1.Image = My.Resources.open
                Labeli1.Text = 1
            Else
                frmMain.EnvoyerDonnees("#WP 006 01 0" & vbLf & vbCr)
                PictureBoxLOCK1.Image = My.Resources.closed
                Labeli1.Text = 0
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same toggle for input 02, with its own label and lock image.
    ''' </summary>
    Private Sub closeIn2_Click(sender As Object, e As EventArgs) Handles closeIn2.Click
        Try
            If Labeli2.Text = 0 Then
                frmMain.EnvoyerDonnees("#WP 006 02 1" & vbLf & vbCr)
                PictureBoxLOCK2.Image = My.Resources.open
                Labeli2.Text = 1
            Else
                frmMain.EnvoyerDonnees("#WP 006 02 0" & vbLf & vbCr)
                PictureBoxLOCK2.Image = My.Resources.closed
                Labeli2.Text = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle for input 03.
    ''' </summary>
    Private Sub closeIn3_Click(sender As Object, e As EventArgs) Handles closeIn3.Click
        Try
            If Labeli3.Text = 0 Then
                frmMain.EnvoyerDonnees("#WP 006 03 1" & vbLf & vbCr)
                PictureBoxLOCK3.Image = My.Resources.open
                Labeli3.Text = 1
            Else
                frmMain.EnvoyerDonnees("#WP 006 03 0" & vbLf & vbCr)
                PictureBoxLOCK3.Image = My.Resources.closed
                Labeli3.Text = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle for input 04.
    ''' </summary>
    Private Sub closeIn4_Click(sender As Object, e As EventArgs) Handles closeIn4.Click
        Try
            If Labeli4.Text = 0 Then
                frmMain.EnvoyerDonnees("#WP 006 04 1" & vbLf & vbCr)
                PictureBoxLOCK4.Image = My.Resources.open
                Labeli4.Text = 1
            Else
                frmMain.EnvoyerDonnees("#WP 006 04 0" & vbLf & vbCr)
                PictureBoxLOCK4.Image = My.Resources.closed
                Labeli4.Text = 0
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Manual1_Click(sender As Object, e As EventArgs) Handles Manual1.Click
        Try
            ' The last field of each manual command matches the button number, 01 to 04.
            frmMain.EnvoyerDonnees("#WC 008 01" & vbLf & vbCr)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Manual2_Click(sender As Object, e As EventArgs) Handles Manual2.Click
        Try
            frmMain.EnvoyerDonnees("#WC 008 02" & vbLf & vbCr)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetSplit14_Click(sender As Object, e As EventArgs) Handles SetSplit14.Click
        Try
            ' SetSplit14 sends 09 and SetSplit58 sends 10 under the same 003 command.
            frmMain.EnvoyerDonnees("#WC 003 09" & vbLf & vbCr)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetSplit58_Click(sender As Object, e As EventArgs) Handles SetSplit58.Click
        Try
            frmMain.EnvoyerDonnees("#WC 003 10" & vbLf & vbCr)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Manual3_Click(sender As Object, e As EventArgs) Handles Manual3.Click
        Try
            frmMain.EnvoyerDonnees("#WC 008 03" & vbLf & vbCr)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Manual4_Click(sender As Object, e As EventArgs) Handles Manual4.Click
        Try
            frmMain.EnvoyerDonnees("#WC 008 04" & vbLf & vbCr)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetSplit58_CheckedChanged(sender As Object, e As EventArgs) Handles SetSplit58.CheckedChanged

    End Sub

    Private Sub TimerPCTime_Tick(sender As Object, e As EventArgs) Handles TimerPCTime.Tick
        ' Shows the PC time in 24-hour form on each tick, for example 14:05:09.
        LabelPCTime.Text = DateTime.Now.ToString("HH:mm:ss")
    End Sub
End Class
