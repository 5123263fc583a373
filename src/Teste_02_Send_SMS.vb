''' <summary>
''' Test 2, send an SMS: the number and the text go to an SMS gateway as one request line; the
''' gateway here is its stand-in (stubs/Hosts), which answers with a message id or the error.
''' </summary>
Public Class Teste_02_Send_SMS
    Private Sub Teste_02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 2 - Send SMS" : Label1.Text = "Phone number" : Label2.Text = "Message"
        sText2.MaxLength = 160 : btnGo.Text = "Send" : btnGo2.Visible = False : sOut.ReadOnly = True
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim r As String = Hosts.SmsGateway.Exchange("SEND|" & Trim(sText1.Text) & "|" & sText2.Text)
        sOut.AppendText(Format(Now, "HH:mm:ss") & "  " & Trim(sText1.Text) & "  " & r & vbLf)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
