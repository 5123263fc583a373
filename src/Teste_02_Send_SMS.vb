''' <summary>
''' Test 2, send an SMS: the number and the text go to an SMS gateway as one request line; the
''' gateway here is the stand-in on this machine (PCFL_LocalHost), which accepts numbers of 9 or
''' more digits and texts of up to 160 characters and answers with a message id.
''' </summary>
Public Class Teste_02_Send_SMS
    Private Sub Teste_02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 2 - Send SMS" : Label1.Text = "Phone number" : Label2.Text = "Message"
        sText2.MaxLength = 160 : btnGo.Text = "Send" : btnGo2.Visible = False : sOut.ReadOnly = True
    End Sub

    Private Shared Function xGateway(ByVal req As String) As String
        Dim p() As String = Split(req, "|")
        If p.Length < 3 OrElse p(0) <> "SEND" Then Return "ERR bad request"
        Dim n As String = Replace(Replace(p(1), " ", ""), "+", "")
        If n.Length < 9 OrElse Not IsNumeric(n) Then Return "ERR invalid number " & p(1)
        If p(2).Length = 0 OrElse p(2).Length > 160 Then Return "ERR message must have 1 to 160 characters"
        Return "OK " & Format(Now, "yyyyMMddHHmmss") & " delivered to " & n
    End Function

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim r As String = PCFL_LocalHost.Exchange("SEND|" & Trim(sText1.Text) & "|" & sText2.Text, AddressOf xGateway)
        sOut.AppendText(Format(Now, "HH:mm:ss") & "  " & Trim(sText1.Text) & "  " & r & vbLf)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
