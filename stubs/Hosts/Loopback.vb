' Stand-in for the network link to the outside hosts of the test screens (SMS gateway, AS/400,
' receipt printer): a one-connection TCP server on the loopback address, on a free port, that
' answers one request line with what the host's stand-in makes of it. Exchange sends the request
' over a real socket and returns the answer.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Namespace Hosts
    Friend NotInheritable Class Loopback
        Friend Shared Function Exchange(ByVal request As String, ByVal responder As Func(Of String, String)) As String
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
            Dim srv = Threading.Tasks.Task.Run(Sub()
                                                   Using c As TcpClient = l.AcceptTcpClient()
                                                       Dim s As NetworkStream = c.GetStream()
                                                       Dim r As New StreamReader(s), w As New StreamWriter(s)
                                                       w.Write(responder(r.ReadLine())) : w.Flush()
                                                   End Using
                                               End Sub)
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, port)
                    Dim s As NetworkStream = c.GetStream()
                    Dim w As New StreamWriter(s) : w.WriteLine(Replace(Replace(request, vbCr, " "), vbLf, " ")) : w.Flush()
                    Dim mAnswer As String = New StreamReader(s).ReadToEnd()
                    srv.Wait(5000)
                    Return mAnswer
                End Using
            Finally
                l.Stop()
            End Try
        End Function
    End Class
End Namespace
