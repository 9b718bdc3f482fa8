''' <summary>
''' About box: product, version, copyright, company and description, as the assembly states them.
''' </summary>
Public Class frAboutBox

    Private Sub frAboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
