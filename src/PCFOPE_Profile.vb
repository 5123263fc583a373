''' <summary>
''' The profile of the operator who is logged in (mOper), opened from every list's Utilities menu.
''' The operator keeps here what is his own: name, e-mail account (O_ML_ADDR, O_ML_SMTP,
''' O_ML_USER, O_ML_PASS in PCFOPE), the module he starts in (O_PCF01 in PCFOPP, read by Login1 at
''' the next login) and his password (O_PASS, stored through xPass as PCFOPE_Modify does, and
''' O_PASS_ENC with it where that key was the same). Rights stay with PCFOPE_Modify. The e-mail
''' settings and name take effect at once, the start module at the next login.
''' </summary>
Public Class PCFOPE_Profile

    ''' <summary>
    ''' Codes Login1 knows as start modules (m_next_prg), with their names.
    ''' </summary>
    Dim mModules() As String = {"PCF180 - Invoicing", "PCFL80 - Client Orders", "PCFK80 - Quotations", _
        "PCF580 - Received", "PCF590 - Receivables", "PCF280 - Purchases", "PCFF80 - Supplier Orders", _
        "PCF780 - Payments", "PCF770 - Payables", "PCFS80 - Stock Transactions"}

    ''' <summary>
    ''' Positions PCFOPE (tag PCFOPE) or PCFOPP (tag PCFOPP) on mOper. Login1 seeks PCFOPE with the
    ''' code padded to 4, so that key is tried when the full one is not found.
    ''' </summary>
    Private Function xSeekOper(ByVal xTag As String) As Boolean
        sx_SetOrder(sx_TagArea(xTag))
        sx_Seek(mOper)
        If Not CBool(sx_Found()) Then sx_Seek(Mid(Trim(mOper) & Space(4), 1, 4))
        Return CBool(sx_Found()) AndAlso Trim(sx_GetString("O_OPER")) = Trim(mOper)
    End Function

    Private Sub PCFOPE_Profile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sStart.Items.AddRange(mModules)
        sOper.Text = Trim(mOper)
        ' The operators right (O_PCF064, opOpers at login) opens the operators' screens from here.
        btnNewOper.Visible = (opOpers = "S") : btnOpers.Visible = btnNewOper.Visible

        XUSE(fPCFOPE, "SHARE")
        Dim xFound As Boolean = xSeekOper("PCFOPE")
        If xFound Then
            sName.Text = Trim(sx_GetString("O_NAME"))
            sMlAddr.Text = Trim(sx_GetString("O_ML_ADDR"))
            sMlSmtp.Text = Trim(sx_GetString("O_ML_SMTP"))
            sMlUser.Text = Trim(sx_GetString("O_ML_USER"))
            sMlPass.Text = Trim(sx_GetString("O_ML_PASS"))
        End If
        sx_Close()

        If Not xFound Then
            ' The special login operator has no record to keep a profile in.
            sName.Text = mOperName
            MsgBox("Operator " & Trim(mOper) & " has no record in the operators table." & vbCrLf & _
                   "Its profile cannot be changed.", MsgBoxStyle.Exclamation, mSystemName)
            btnSave.Enabled = False
            Exit Sub
        End If

        ' Login1 starts in PCFL80 when the operator has no PCFOPP record.
        Dim xStart As String = "PCFL80"
        XUSE(fPCFOPP, "SHARE")
        If xSeekOper("PCFOPP") Then
            If Trim(sx_GetString("O_PCF01")) <> "" Then xStart = Trim(sx_GetString("O_PCF01"))
        End If
        sx_Close()
        For i As Integer = 0 To sStart.Items.Count - 1
            If Mid(sStart.Items(i), 1, 6) = xStart Then sStart.SelectedIndex = i
        Next
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub

    Private Sub btnNewOper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewOper.Click
        Dim f As New PCFOPE_New
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' PCFOPE_Modify shows the PCFOPE record at mPointer1: this operator's, and Prev/Next the others.
    ''' </summary>
    Private Sub btnOpers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpers.Click
        XUSE(fPCFOPE, "SHARE")
        If Not xSeekOper("PCFOPE") Then sx_GoTop()
        mPointer1 = sx_RecNo()
        sx_Close()
        Dim f As New PCFOPE_Modify
        f.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xNewPass As String = ""

        If Trim(sName.Text) = "" Then
            MsgBox("The name cannot be blank", MsgBoxStyle.Exclamation, mSystemName)
            sName.Focus()
            Exit Sub
        End If

        ' A password change needs the current password and the new one typed twice.
        If sOldPass.Text <> "" Or sPass.Text <> "" Or sPass2.Text <> "" Then
            w_password = ""
            xPass(Mid(Trim(sOldPass.Text) & Space(8), 1, 8))
            If Trim(w_password) <> Trim(mOperPass) Then
                MsgBox("The current password is not correct", MsgBoxStyle.Critical, mSystemName)
                sOldPass.Focus()
                Exit Sub
            End If
            If Trim(sPass.Text) = "" Or sPass.Text <> sPass2.Text Then
                MsgBox("The new password is blank or the two entries differ", MsgBoxStyle.Critical, mSystemName)
                sPass.Focus()
                Exit Sub
            End If
            w_password = ""
            xPass(Mid(Trim(sPass.Text) & Space(8), 1, 8))
            xNewPass = w_password
        End If

        XUSE(fPCFOPE, "RW")
        If Not xSeekOper("PCFOPE") Then
            sx_Close()
            MsgBox("Operator " & Trim(mOper) & " not found", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If
        sx_Rlock(sx_RecNo())
        sx_PutString("O_NAME", sName.Text)
        sx_PutString("O_ML_ADDR", Trim(sMlAddr.Text))
        sx_PutString("O_ML_SMTP", Trim(sMlSmtp.Text))
        sx_PutString("O_ML_USER", Trim(sMlUser.Text))
        sx_PutString("O_ML_PASS", Trim(sMlPass.Text))
        ' The supervisor key (O_PASS_ENC, PCFSYS_Pede_Password) follows the password where it was the same.
        If xNewPass <> "" And sx_GetString("O_PASS_ENC") = sx_GetString("O_PASS") Then sx_PutString("O_PASS_ENC", xNewPass)
        If xNewPass <> "" Then sx_PutString("O_PASS", xNewPass)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        ' The start module lives in PCFOPP; an operator without a record there gets one.
        Dim xStart As String = IIf(sStart.SelectedIndex >= 0, Mid(sStart.Text, 1, 6), "PCFL80")
        XUSE(fPCFOPP, "RW")
        If Not xSeekOper("PCFOPP") Then
            sx_AppendBlank()
            sx_PutString("O_OPER", mOper)
        End If
        sx_Rlock(sx_RecNo())
        sx_PutString("O_NAME", sName.Text)
        sx_PutString("O_PCF01", xStart)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        ' The session uses the new values at once (e-mail form, password checks).
        mOperName = Trim(sName.Text)
        mOperEmailAddr = Trim(sMlAddr.Text)
        mOperSMTPServer = Trim(sMlSmtp.Text)
        mOperSMTPUser = Trim(sMlUser.Text)
        mOperSMTPPass = Trim(sMlPass.Text)
        If xNewPass <> "" Then mOperPass = Mid(Trim(xNewPass) & Space(8), 1, 8)
        sOldPass.Text = "" : sPass.Text = "" : sPass2.Text = ""

        MsgBox("Operator Profile Updated!" & vbCrLf & "The start module applies from your next login.", MsgBoxStyle.Information, mSystemName)
        Me.Close()
    End Sub

End Class
