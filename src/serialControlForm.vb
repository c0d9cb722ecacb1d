''' <summary>
''' Two button handlers write fixed command strings to frmMain's SerialPort1 and show a warning with
''' the exception message if the write throws.
''' </summary>
Class SerialControlForm

    Private Sub closeRun_Click(sender As Object, e As EventArgs) Handles closeRun.Click
        Try
            ' The command ends with a line feed followed by a carriage return, in that order.
            frmMain.SerialPort1.Write("#WC001" & vbLf & vbCr)
        Catch ex As Exception
            MsgBox("The run was not closed: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub openRun_Click(sender As Object, e As EventArgs) Handles openRun.Click
        Try
            frmMain.SerialPort1.Write("#WC002" & vbLf & vbCr)
        Catch ex As Exception
            MsgBox("The run was not opened: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
