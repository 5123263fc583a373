''' <summary>
''' Test 8, AS/400: signs on to the host with a user and asks for its system status; the host here
''' is its stand-in (stubs/Hosts).
''' </summary>
Public Class Teste_08_AS400
    Private Sub Teste_08_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 8 - AS400" : Label1.Text = "User" : Label2.Text = "Password"
        sText1.Text = Trim(mOperID) : sText2.UseSystemPasswordChar = True
        btnGo.Text = "Sign on" : btnGo2.Text = "WRKSYSSTS" : sOut.ReadOnly = True
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        sOut.AppendText(Hosts.AS400.Exchange("SIGNON|" & sText1.Text & "|" & sText2.Text) & vbLf & vbLf)
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        sOut.AppendText(Hosts.AS400.Exchange("CMD|WRKSYSSTS") & vbLf & vbLf)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
