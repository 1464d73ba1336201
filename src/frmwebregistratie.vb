''' <summary>
''' Shows the company name and the return code of the registration form, which the user sends to
''' the maker to get an access code.
''' </summary>
Public Class frmwebregistratie

    Private Sub frmwebregistratie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblbedrijfsnaam.Text = frmregistratie.txtBedrijfsnaam.Text
        Me.lblreturncode.Text = frmregistratie.lblreturncode.Text
    End Sub

    Private Sub Butsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butsluiten.Click
        Me.Close()
    End Sub
End Class
