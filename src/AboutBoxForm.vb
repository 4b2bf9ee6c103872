Public Class AboutBoxForm

    Private Sub AboutBoxForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        TitleLabel.Text = My.Application.Info.Title
        DescriptionLabel.Text = My.Application.Info.Description
        ' Version.ToString prints every part the version has, such as 1.0.0.0.
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString
        CopyrightLabel.Text = My.Application.Info.Copyright
    End Sub

End Class
