Imports System.IO

''' <summary>
''' Internal messages between operators, opened from the lists' Utilities menu. The upper part
''' writes a message to another operator (chosen from PCFOPE); the lower part lists the messages
''' addressed to the operator logged in (mOper), newest first; selecting one shows its text and
''' marks it read; Reply and Delete act on the selected one.
''' Messages are kept in table PCFMSG in the data folder (mPath3), created here on first use:
''' M_FROM, M_TO (operator codes), M_DATE (yyyyMMdd), M_TIME (HH:mm), M_SUBJECT, M_TEXT, M_READ
''' ("S" once read). The list reads it in record order, so it needs no index.
''' </summary>
Public Class PCFSYS_Nova_Mensagem

    Dim fPCFMSG As String = mPath3 & "PCFMSG"
    Dim mOpCodes As New List(Of String)
    Dim mOpNames As New Dictionary(Of String, String)

    Private Sub xCreateTable()
        If File.Exists(fPCFMSG & ".DBF") Or File.Exists(fPCFMSG & ".dbf") Then Exit Sub
        sx_CreateNew(fPCFMSG & ".DBF", "PCFMSG", SDEFOX, 7)
        sx_CreateField("M_FROM", "C", 10, 0)
        sx_CreateField("M_TO", "C", 10, 0)
        sx_CreateField("M_DATE", "C", 8, 0)
        sx_CreateField("M_TIME", "C", 5, 0)
        sx_CreateField("M_SUBJECT", "C", 60, 0)
        sx_CreateField("M_TEXT", "C", 250, 0)
        sx_CreateField("M_READ", "C", 1, 0)
        sx_CreateExec()
        sx_Close()
    End Sub

    Private Sub PCFSYS_Nova_Mensagem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        xCreateTable()

        ' Operators to write to: every operator in PCFOPE.
        XUSE(fPCFOPE, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim xCode As String = Trim(sx_GetString("O_OPER"))
            If xCode <> "" And Not mOpNames.ContainsKey(xCode) Then
                mOpCodes.Add(xCode)
                mOpNames(xCode) = Trim(sx_GetString("O_NAME"))
                sTo.Items.Add(xCode & " - " & mOpNames(xCode))
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        Me.Text = "Messages - " & Trim(mOper) & " " & Trim(mOperName & "")
        xLoadMessages()
    End Sub

    ''' <summary>
    ''' Fills the list with the messages to mOper; each item keeps its record number in Tag.
    ''' </summary>
    Private Sub xLoadMessages()
        lvMsgs.Items.Clear()
        sRead.Text = ""
        XUSE(fPCFMSG, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            If Trim(sx_GetString("M_TO")) = Trim(mOper) Then
                Dim d As String = sx_GetString("M_DATE")
                Dim xFrom As String = Trim(sx_GetString("M_FROM"))
                Dim it As New ListViewItem(Mid(d, 7, 2) & "/" & Mid(d, 5, 2) & "/" & Mid(d, 1, 4) & " " & sx_GetString("M_TIME"))
                it.SubItems.Add(xFrom & IIf(mOpNames.ContainsKey(xFrom), " " & mOpNames(xFrom), ""))
                it.SubItems.Add(Trim(sx_GetString("M_SUBJECT")))
                it.SubItems.Add(IIf(sx_GetString("M_READ") = "S", "Yes", "No"))
                it.Tag = sx_RecNo()
                If sx_GetString("M_READ") <> "S" Then it.Font = New Font(lvMsgs.Font, FontStyle.Bold)
                lvMsgs.Items.Insert(0, it)
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        lblInbox.Text = "Your messages (newest first): " & lvMsgs.Items.Count
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        If sTo.SelectedIndex < 0 Then
            MsgBox("Choose the operator to write to", MsgBoxStyle.Exclamation, mSystemName)
            sTo.Focus()
            Exit Sub
        End If
        If Trim(sSubject.Text) = "" And Trim(sText.Text) = "" Then
            MsgBox("The message is empty", MsgBoxStyle.Exclamation, mSystemName)
            sSubject.Focus()
            Exit Sub
        End If
        XUSE(fPCFMSG, "RW")
        sx_AppendBlank()
        sx_PutString("M_FROM", Trim(mOper))
        sx_PutString("M_TO", mOpCodes(sTo.SelectedIndex))
        sx_PutString("M_DATE", Format(Now, "yyyyMMdd"))
        sx_PutString("M_TIME", Format(Now, "HH:mm"))
        sx_PutString("M_SUBJECT", Trim(sSubject.Text))
        sx_PutString("M_TEXT", sText.Text.Replace(vbCrLf, " ").Replace(vbLf, " "))
        sx_PutString("M_READ", "N")
        sx_Commit()
        sx_Close()
        MsgBox("Message sent to " & sTo.Text, MsgBoxStyle.Information, mSystemName)
        sSubject.Text = ""
        sText.Text = ""
        xLoadMessages()
    End Sub

    Private Sub lvMsgs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMsgs.SelectedIndexChanged
        If lvMsgs.SelectedItems.Count = 0 Then Exit Sub
        Dim it As ListViewItem = lvMsgs.SelectedItems(0)
        XUSE(fPCFMSG, "RW")
        sx_Go(it.Tag)
        sRead.Text = Trim(sx_GetString("M_TEXT"))
        If sx_GetString("M_READ") <> "S" Then
            sx_Rlock(sx_RecNo())
            sx_PutString("M_READ", "S")
            sx_Commit()
            sx_Unlock(sx_RecNo())
            it.SubItems(3).Text = "Yes"
            it.Font = lvMsgs.Font
        End If
        sx_Close()
    End Sub

    Private Sub btnReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReply.Click
        If lvMsgs.SelectedItems.Count = 0 Then Exit Sub
        Dim it As ListViewItem = lvMsgs.SelectedItems(0)
        Dim xFrom As String = Trim(Split(it.SubItems(1).Text & " ", " ")(0))
        sTo.SelectedIndex = mOpCodes.IndexOf(xFrom)
        sSubject.Text = Mid("Re: " & it.SubItems(2).Text, 1, 60)
        sText.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lvMsgs.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("Delete the selected message?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFMSG, "RW")
        sx_Go(lvMsgs.SelectedItems(0).Tag)
        sx_Rlock(sx_RecNo())
        sx_Delete()
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        xLoadMessages()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
