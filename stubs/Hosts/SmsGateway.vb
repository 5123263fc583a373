' Stand-in for the SMS gateway that test screen 2 sends to: "SEND|number|text" over the loopback
' link; it accepts numbers of 9 or more digits and texts of 1 to 160 characters and answers with
' a message id (the time it took the message) and the number, or with the error.
Namespace Hosts
    Public NotInheritable Class SmsGateway
        Public Shared Function Exchange(ByVal request As String) As String
            Return Loopback.Exchange(request, AddressOf Answer)
        End Function

        Private Shared Function Answer(ByVal req As String) As String
            Dim p() As String = Split(req, "|")
            If p.Length < 3 OrElse p(0) <> "SEND" Then Return "ERR bad request"
            Dim n As String = Replace(Replace(p(1), " ", ""), "+", "")
            If Len(n) < 9 OrElse Not IsNumeric(n) Then Return "ERR invalid number " & p(1)
            If p(2).Length = 0 OrElse p(2).Length > 160 Then Return "ERR message must have 1 to 160 characters"
            Return "OK " & Format(Now, "yyyyMMddHHmmss") & " delivered to " & n
        End Function
    End Class
End Namespace
