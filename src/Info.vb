Public Class Info

    Private Sub Info_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Name und Version der Assembly
        Label2.Text = My.Application.Info.AssemblyName & "  Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hide keeps this instance with the texts SetzeGerman or SetzeEnglisch gave it for the next
        ' Show.
        Me.Hide()
    End Sub

End Class
