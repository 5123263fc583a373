Imports System.IO
Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Writes and sends an e-mail through the operator's own SMTP account (server, user, password
''' and address from PCFOPE, loaded at login into mOperSMTPServer, mOperSMTPUser, mOperSMTPPass,
''' mOperEmailAddr; port mOperSMTPPort, time-out mOperSMTPTimeOut in seconds). Opened empty from
''' the lists' Utilities menu, or by CRPrint with mFunction = "Mail Report" after it exported the
''' report to mAttachFileName, which then comes attached. Any failure (no server set, server not
''' reached, refused login) is shown as a message and the form stays open.
''' </summary>
Public Class PCFEML

    Private Sub PCFEML_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblFrom.Text = "From: " & Trim(mOperName & "") & " <" & Trim(mOperEmailAddr & "") & ">" & _
            "   via " & IIf(Trim(mOperSMTPServer & "") = "", "(no SMTP server in your profile)", Trim(mOperSMTPServer & "") & ":" & xPort())
        If mFunction = "Mail Report" And Trim(mAttachFileName & "") <> "" Then
            sAttach.Text = mAttachFileName
            sSubject.Text = "Report " & Trim(mCompany & "")
            sBody.Text = "Please find the report attached." & vbCrLf & vbCrLf & Trim(mOperName & "")
        End If
    End Sub

    Private Function xPort() As Integer
        Dim p As Integer = CInt(Val(mOperSMTPPort & ""))
        Return IIf(p <= 0, 25, p)
    End Function

    Private Sub btnAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttach.Click
        Dim d As New OpenFileDialog
        d.Title = "Attach a file"
        d.CheckFileExists = True
        If Trim(sAttach.Text) <> "" Then d.FileName = sAttach.Text
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then sAttach.Text = d.FileName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Several addresses are separated by ";" or ",".
    ''' </summary>
    Private Sub xAddAddresses(ByVal list As MailAddressCollection, ByVal text As String)
        For Each a As String In text.Split(New Char() {";"c, ","c}, StringSplitOptions.RemoveEmptyEntries)
            If Trim(a) <> "" Then list.Add(New MailAddress(Trim(a)))
        Next
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim xServer As String = Trim(mOperSMTPServer & "")
        Dim xFrom As String = Trim(mOperEmailAddr & "")
        If Trim(sTo.Text) = "" Then
            MsgBox("Enter the address to send to", MsgBoxStyle.Exclamation, mSystemName)
            sTo.Focus()
            Exit Sub
        End If
        If xServer = "" Or xFrom = "" Then
            MsgBox("Your operator profile has no e-mail address or SMTP server." & vbCrLf & _
                   "Set them in Utilities / Profile.", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Trim(sAttach.Text) <> "" AndAlso Not File.Exists(Trim(sAttach.Text)) Then
            MsgBox("Attachment not found: " & sAttach.Text, MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If

        Dim msg As MailMessage = Nothing
        Try
            msg = New MailMessage()
            msg.From = New MailAddress(xFrom, Trim(mOperName & ""))
            xAddAddresses(msg.To, sTo.Text)
            xAddAddresses(msg.CC, sCc.Text)
            msg.Subject = sSubject.Text
            msg.Body = sBody.Text
            If Trim(sAttach.Text) <> "" Then msg.Attachments.Add(New Attachment(Trim(sAttach.Text)))

            Dim smtp As New SmtpClient(xServer, xPort())
            ' Submission ports 587 and 465 need TLS; port 25 is tried in clear.
            smtp.EnableSsl = (xPort() = 587 Or xPort() = 465)
            Dim xTime As Integer = CInt(Val(mOperSMTPTimeOut & ""))
            smtp.Timeout = IIf(xTime <= 0, 30, xTime) * 1000
            If Trim(mOperSMTPUser & "") <> "" Then
                smtp.Credentials = New NetworkCredential(Trim(mOperSMTPUser & ""), Trim(mOperSMTPPass & ""))
            End If
            Me.Cursor = Cursors.WaitCursor
            smtp.Send(msg)
            Me.Cursor = Cursors.Default
            MsgBox("Message sent to " & sTo.Text, MsgBoxStyle.Information, mSystemName)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Dim xErr As String = ex.Message
            If ex.InnerException IsNot Nothing Then xErr &= vbCrLf & ex.InnerException.Message
            MsgBox("The message was not sent:" & vbCrLf & xErr, MsgBoxStyle.Critical, mSystemName)
        Finally
            If msg IsNot Nothing Then msg.Dispose()
        End Try
    End Sub

End Class
