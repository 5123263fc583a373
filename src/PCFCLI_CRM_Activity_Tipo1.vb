Imports Apollo.ApolloAPI

''' <summary>
''' One CRM activity (PCFMKT): mSubFunction "A" adds one of type mActivType (NOT note, TEL phone
''' call, EML e-mail, PRO proposal, VIS visit, REN meeting, SEG follow-up, REC complaint, PRB
''' problem, AGE agenda), numbered from PCFCNF R_ACTIVNUM like the campaign activities; "M" edits
''' the record mActivRec. A caller may preset the client (mPresetCode/mPresetName). The client and
''' the subject are required. The notes go to PCFMEM under "K" and the activity number.
''' </summary>
Public Class PCFCLI_CRM_Activity_Tipo1

    Public mPresetCode As String = ""
    Public mPresetName As String = ""
    Private mAdd As Boolean

    Private Sub PCFCLI_CRM_Activity_Tipo1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mAdd = mSubFunction <> "M"
        ' Activity types are table "K" of PCFTAB (the campaign screen keeps them there too).
        sTypeAct.Items.Clear()
        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sx_Seek("K")
        Do While sx_Eof() = False AndAlso sx_GetString("T_TABELA") = "K"
            sTypeAct.Items.Add(Trim(sx_GetString("T_CODE")) & " - " & Trim(sx_GetString("T_DESCR")))
            sx_Skip(1)
        Loop
        sx_Close()
        sTypeAct.DropDownStyle = ComboBoxStyle.DropDown
        sClient.DropDownStyle = ComboBoxStyle.DropDown
        xcCombo(sClient, fPCFCLI, "C_CLIENT", "C_NAME")
        xcCombo(sVend, fPCFVEN, "A_CODE", "A_NAME")
        sStatus.Items.AddRange(New Object() {"A - Open", "B - Pending", "C - Completed", "D - Postponed", "X - Cancelled"})
        sNumber.ReadOnly = True : sCampaign.ReadOnly = True
        If mAdd Then
            sNumber.Text = "(new)"
            xcSetCombo(sTypeAct, mActivType)
            sDate.Text = Today.ToShortDateString
            sInicio.Text = Now.ToString("HH:mm")
            sStatus.SelectedIndex = 0
            If mPresetCode <> "" Then
                sClient.Items.Add(Trim(mPresetCode) & " - " & Trim(mPresetName))
                xcSetCombo(sClient, mPresetCode)
            End If
            Me.Text = "New activity"
        Else
            XUSE(fPCFMKT, "SHARE")
            sx_Go(mActivRec)
            sNumber.Text = sx_GetString("K_NUMBER")
            xcSetCombo(sTypeAct, sx_GetString("K_TYPE_ACT"))
            xcSetCombo(sClient, sx_GetString("K_CLIENT"))
            sContact.Text = Trim(sx_GetString("K_CONTACT")) : sPhone.Text = Trim(sx_GetString("K_PHONE")) : sEmail.Text = Trim(sx_GetString("K_EMAIL"))
            sCampaign.Text = Trim(sx_GetString("K_CAMPAIGN"))
            sDate.Text = xcDate("K_DATE") : sInicio.Text = Trim(sx_GetString("K_INICIO")) : sFim.Text = Trim(sx_GetString("K_FIM"))
            xcSetCombo(sVend, sx_GetString("K_VEND"))
            sStatus.SelectedIndex = Math.Max(0, InStr("ABCDX", sx_GetString("K_STATUS")) - 1)
            sFollowUp.Checked = sx_GetString("K_FLUP_IND") = "S"
            sFollow.Text = xcDate("K_FOLLOW")
            sAssunto.Text = Trim(sx_GetString("K_ASSUNTO1"))
            sx_Close()
            xGetNotes("K", sNumber.Text)
            sNotes.Text = mNotesText
            Me.Text = "Activity " & sNumber.Text
        End If
    End Sub

    ''' <summary>A client picked in the list brings its contact, phone and e-mail.</summary>
    Private Sub sClient_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles sClient.SelectionChangeCommitted
        Dim c As String = xcCode(sClient)
        If c = "" Then Exit Sub
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(c)
        If sx_Eof() = False AndAlso Trim(sx_GetString("C_CLIENT")) = c Then
            sContact.Text = Trim(sx_GetString("C_CONTACT")) : sPhone.Text = Trim(sx_GetString("C_PHONE1")) : sEmail.Text = Trim(sx_GetString("C_PHONE3"))
            If xcCode(sVend) = "" Then xcSetCombo(sVend, sx_GetString("C_VEND"))
        End If
        sx_Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xCli As String = UCase(xcCode(sClient))
        If xCli = "" Then MsgBox("Client must be entered", MsgBoxStyle.Exclamation, mSystemName) : sClient.Focus() : Exit Sub
        If Trim(sAssunto.Text) = "" Then MsgBox("Subject must be entered", MsgBoxStyle.Exclamation, mSystemName) : sAssunto.Focus() : Exit Sub
        Dim xName As String = Trim(Mid(sClient.Text, Len(xCli) + 4))
        If mAdd Then
            ' Next number after the last one kept in the company record, as the campaign screen does.
            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            Dim a As String = sx_GetString("R_ACTIVNUM")
            If Len(Trim(a)) <> 8 OrElse Not IsNumeric(Mid(a, 4, 5)) Then a = "ACT00000"
            Dim n As Integer = CInt(Mid(a, 4, 5))
            sNumber.Text = Mid(a, 1, 3) & Mid(100001 + n, 2, 5)
            sx_Rlock(sx_RecNo())
            sx_PutString("R_ACTIVNUM", sNumber.Text) ' the last number given, as the campaign screen reads it
            sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()
            XUSE(fPCFMKT, "RW")
            sx_AppendBlank()
            mActivRec = sx_RecNo()
            sx_PutString("K_NUMBER", sNumber.Text)
            sx_PutDateString("K_ENTRY_DT", Today)
            sx_PutDateString("K_PEDE_DT", Today)
        Else
            XUSE(fPCFMKT, "RW")
            sx_Go(mActivRec)
        End If
        sx_Rlock(sx_RecNo())
        sx_PutString("K_TYPE_ACT", xcCode(sTypeAct))
        sx_PutString("K_CLIENT", xCli)
        If xName <> "" Then sx_PutString("K_NAME", xName)
        sx_PutString("K_CONTACT", sContact.Text) : sx_PutString("K_PHONE", sPhone.Text) : sx_PutString("K_EMAIL", sEmail.Text)
        sx_PutDateString("K_DATE", IIf(IsDate(sDate.Text), xcToDate(sDate.Text), Today))
        sx_PutString("K_INICIO", sInicio.Text) : sx_PutString("K_FIM", sFim.Text)
        sx_PutString("K_VEND", xcCode(sVend))
        Dim st As String = Mid(sStatus.Text & "A", 1, 1)
        If sx_GetString("K_STATUS") <> st Then sx_PutDateString("K_STAT_DT", Today)
        sx_PutString("K_STATUS", st)
        sx_PutString("K_FLUP_IND", IIf(sFollowUp.Checked, "S", "N"))
        sx_PutDateString("K_FOLLOW", IIf(sFollowUp.Checked And IsDate(sFollow.Text), xcToDate(sFollow.Text), mNodate))
        sx_PutString("K_ASSUNTO1", sAssunto.Text)
        sx_PutString("K_OPER", mOper)
        sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()
        xSaveNotes("K", sNumber.Text, Trim(sNotes.Text))
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
