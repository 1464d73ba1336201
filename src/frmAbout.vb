''' <summary>
''' About box: product, version, copyright and company from the assembly's information.
''' </summary>
Public NotInheritable Class frmAbout

    ''' <summary>
    ''' My.Application.Info reads these from the assembly's attributes; only the version gets a
    ''' Dutch prefix, so its label reads "Versie " followed by the version.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Info " & My.Application.Info.ProductName
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = "Versie " & My.Application.Info.Version.ToString
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

    ''' <summary>
    ''' Closing the box ends its modal loop when it was shown as a dialog.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
