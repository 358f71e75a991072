''' <summary>
''' Fills the About dialog's caption and labels from the assembly's title, version and company name
''' when the form loads.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

End Class
