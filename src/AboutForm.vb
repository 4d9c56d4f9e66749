''' <summary>
''' Fills the three labels from the assembly's product name, version and description when the form
''' loads.
''' </summary>
Public Class AboutForm
    Private Sub AboutForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProductNameLabel.Text = My.Application.Info.ProductName
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString
        DescriptionLabel.Text = My.Application.Info.Description
    End Sub
End Class
