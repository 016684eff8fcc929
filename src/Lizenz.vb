Public Class Lizenz

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Lizenz is shown with ShowDialog, so Close only hides it and ends the dialog.
        Me.Close()
    End Sub

End Class
