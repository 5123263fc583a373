Imports System.Security.Cryptography

''' <summary>
''' Test 7, OpenSSL signature: signs the text with an RSA key (SHA-1, as the documents' signature
''' is made), shows the signature in base 64 and verifies it, or verifies a signature pasted in.
''' </summary>
Public Class Teste_07_Open_SSL
    ''' <summary>
    ''' A new 1024-bit key pair is created for each instance of the form, so a signature verifies
    ''' only while the form that made it stays open.
    ''' </summary>
    Private mKey As New RSACryptoServiceProvider(1024)

    Private Sub Teste_07_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 7 - Open SSL" : Label1.Text = "Text to sign" : Label2.Text = "Signature"
        ' Sample text in the date;time;document;total; shape, built from the current date and
        ' time.
        sText1.Text = Format(Today, "yyyy-MM-dd") & ";" & Format(Now, "HH:mm:ss") & ";FT 1/1;100.00;"
        btnGo.Text = "Sign" : btnGo2.Text = "Verify"
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        ' SignData hashes the UTF-8 bytes with SHA-1 and signs the hash with the private key.
        Dim sig() As Byte = mKey.SignData(System.Text.Encoding.UTF8.GetBytes(sText1.Text), New SHA1CryptoServiceProvider())
        sText2.Text = Convert.ToBase64String(sig)
        ' The digest shows as 40 hex digits; a 1024-bit key gives a 128-byte signature, shown as
        ' 1024 bits; False exports only the public key.
        sOut.Text = "SHA-1: " & BitConverter.ToString(SHA1.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(sText1.Text))).Replace("-", "") & vbLf & _
            "Signature (" & sig.Length * 8 & " bits):" & vbLf & sText2.Text & vbLf & vbLf & "Public key:" & vbLf & mKey.ToXmlString(False)
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        Dim ok As Boolean
        Try
            ok = mKey.VerifyData(System.Text.Encoding.UTF8.GetBytes(sText1.Text), New SHA1CryptoServiceProvider(), Convert.FromBase64String(sText2.Text))
        Catch ex As FormatException
            ok = False
        End Try
        MsgBox(IIf(ok, "Valid signature", "Invalid signature"), IIf(ok, MsgBoxStyle.Information, MsgBoxStyle.Critical))
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
