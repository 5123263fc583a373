''' <summary>
''' New order for the cash-sales client (code 99999999, mFunction "Add Cash"): the new order header
''' of PCFL11 with that client filled in; the name and contact are typed for each sale.
''' </summary>
Public Class calvalixL21
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub calvalixL21_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sClient.Text = "99999999"
        sClient.ReadOnly = True
        xClient()
        sName.Text = "" : sContact.Text = ""
        sName.Focus()
    End Sub
End Class
