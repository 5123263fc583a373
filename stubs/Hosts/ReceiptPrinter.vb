' Stand-in for the receipt printer that test screen 11 prints its ticket on, over the loopback
' link: it is sent "total|line|line|..." and answers with the count of lines it printed and the
' total it was sent.
Namespace Hosts
    Public NotInheritable Class ReceiptPrinter
        Public Shared Function Exchange(ByVal request As String) As String
            Return Loopback.Exchange(request, AddressOf Answer)
        End Function

        Private Shared Function Answer(ByVal req As String) As String
            Dim p() As String = Split(req, "|")
            Return "PRINTED " & (p.Length - 1) & " lines, total " & p(0)
        End Function
    End Class
End Namespace
