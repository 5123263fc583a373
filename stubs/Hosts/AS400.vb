' Stand-in for the AS/400 host that test screen 8 talks to over the loopback link: "SIGNON|user|
' password" signs the user on (any user with a password); "CMD|..." (the screen sends WRKSYSSTS)
' answers the system status with what it holds: the system, the time and the user signed on.
' Another request is not found.
Namespace Hosts
    Public NotInheritable Class AS400
        Private Shared mUser As String = ""

        Public Shared Function Exchange(ByVal request As String) As String
            Return Loopback.Exchange(request, AddressOf Answer)
        End Function

        Private Shared Function Answer(ByVal req As String) As String
            Dim p() As String = Split(req, "|")
            If p(0) = "SIGNON" Then
                If p.Length < 3 OrElse Trim(p(1)) = "" OrElse Trim(p(2)) = "" Then Return "CPF1120 - User or password not valid."
                mUser = UCase(p(1))
                Return "Sign On" & vbLf & "System . . . . : " & Environment.MachineName & vbLf & "User  . . . . . : " & mUser & vbLf & "Signed on " & Format(Now, "dd/MM/yy HH:mm:ss")
            ElseIf p(0) = "CMD" Then
                Return "Work with System Status   " & Format(Now, "dd/MM/yy HH:mm:ss") & vbLf & _
                    "System . . . . : " & Environment.MachineName & vbLf & _
                    "User signed on : " & mUser
            End If
            Return "CPD0030 - Command " & p(0) & " not found."
        End Function
    End Class
End Namespace
