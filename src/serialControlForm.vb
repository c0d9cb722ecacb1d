''' <summary>
''' Handles clauses below bind to WithEvents buttons declared in the designer partial.
''' </summary>
Class SerialControlForm

    Private Sub closeRun_Click(sender As Object, e As EventArgs) Handles closeRun.Click

    End Sub

    Private Sub openRun_Click(sender As Object, e As EventArgs) Handles openRun.Click

    End Sub
End Class
