''' <summary>
''' Records the camera's output to a timestamped .asf file in the folder shown on frmMain, blinking
''' a label while recording. Start begins recording and the blink timer; stop ends both.
''' </summary>
Public Class Cam2

    Private Sub Button4folder_Click(sender As System.Object, e As System.EventArgs) Handles Button4folder.Click
        System.Diagnostics.Process.Start("explorer.exe", frmMain.Label4FolderVideos.Text)
    End Sub

    Private Sub ButtonStartREC_Click(sender As System.Object, e As System.EventArgs) Handles ButtonStartREC.Click
        ' The name holds the time to the second, so two starts within one second give the same name.
        Dim nomFichier As String = "ID-Vision Cam2" + DateTime.Now.ToString("_yyyy-MM-dd_HH-mm-ss")
        PitOut.StartRecordMedia(frmMain.Label4FolderVideos.Text & "\" & nomFichier & ".asf", 8, "0")
        Me.TimerREC2.Start()
    End Sub

    Private Sub TimerREC2_Tick(sender As System.Object, e As System.EventArgs) Handles TimerREC2.Tick
        ' Each tick swaps the label between empty and "Recording..."; any other text stops the
        ' blinking.
        If LabelREC.Text = "" Then
            LabelREC.Text = "Recording..."
        ElseIf LabelREC.Text = "Recording..." Then
            LabelREC.Text = ""
        End If

    End Sub

    Private Sub ButtonStopREC_Click(sender As System.Object, e As System.EventArgs) Handles ButtonStopREC.Click
        PitOut.StopRecordMedia()
        Me.TimerREC2.Stop()
        ' Stopping mid-blink could leave "Recording..." showing, so the label is cleared here.
        LabelREC.Text = ""
    End Sub
End Class
