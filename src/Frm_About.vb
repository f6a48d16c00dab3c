Public NotInheritable Class Frm_About

    Private Sub Frm_About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Le titre et la version viennent des informations de l'assembly, comme le titre de la fenêtre principale.
        Me.Text = $"A propos de {My.Application.Info.Title}"
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = $"Version {My.Application.Info.Version}"
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
