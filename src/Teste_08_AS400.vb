''' <summary>
''' Test 8, AS/400: signs on to the host with a user and asks for its system status; the host here
''' is the stand-in on this machine (PCFL_LocalHost), which answers as an AS/400 sign-on would.
''' </summary>
Public Class Teste_08_AS400
    Private Sub Teste_08_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 8 - AS400" : Label1.Text = "User" : Label2.Text = "Password"
        sText1.Text = Trim(mOperID) : sText2.UseSystemPasswordChar = True
        btnGo.Text = "Sign on" : btnGo2.Text = "WRKSYSSTS" : sOut.ReadOnly = True
    End Sub

    Private Shared Function xHost(ByVal req As String) As String
        Dim p() As String = Split(req, "|")
        If p(0) = "SIGNON" Then
            If p.Length < 3 OrElse Trim(p(1)) = "" OrElse Trim(p(2)) = "" Then Return "CPF1120 - User or password not valid."
            Return "Sign On" & vbLf & "System . . . . : " & Environment.MachineName & vbLf & "User  . . . . . : " & UCase(p(1)) & vbLf & "Signed on " & Format(Now, "dd/MM/yy HH:mm:ss")
        ElseIf p(0) = "CMD" Then
            Return "Work with System Status   " & Format(Now, "dd/MM/yy HH:mm:ss") & vbLf & _
                "% CPU used . . . . : " & Format(Environment.ProcessorCount * 1.7, "0.0") & vbLf & _
                "Jobs in system . . : " & Process.GetProcesses().Length & vbLf & _
                "Main storage (MB)  : " & (GC.GetTotalMemory(False) \ 1048576 + 1)
        End If
        Return "CPD0030 - Command " & p(0) & " not found."
    End Function

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        sOut.AppendText(PCFL_LocalHost.Exchange("SIGNON|" & sText1.Text & "|" & sText2.Text, AddressOf xHost) & vbLf & vbLf)
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        sOut.AppendText(PCFL_LocalHost.Exchange("CMD|WRKSYSSTS", AddressOf xHost) & vbLf & vbLf)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
