''' <summary>
''' Fills the About box from the assembly's information, taking the version from VersioNro when that
''' is set.
''' </summary>
Public Class frmTietoja

    Private Sub frmTietoja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption joins the fixed prefix with the title, e.g. a title Lastu gives "Tietoja:
        ' Lastu".
        Me.Text = "Tietoja: " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.ProductName
        ' The version of the manifest that the start read, else the program's own.
        LabelVersion.Text = "Versio " & If(VersioNro <> "", VersioNro, My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
