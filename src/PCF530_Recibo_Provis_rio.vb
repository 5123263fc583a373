Imports Apollo.ApolloAPI

''' <summary>
''' Provisional receipt: money received from a client before it is matched to documents. It is
''' kept in PCFREC as type "+" under the next provisional number (PCFCNF2 R_TEMPNUM, three letters
''' and five digits), touches no document nor the current account, and can be printed at once
''' (xPrintRec, "Provisional Receipt"). The payment itself is then collected with
''' CALVALIX510_Cobrança.
''' </summary>
Public Class PCF530_Recibo_Provisório

    Private Sub PCF530_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rcFillClients(cboClient)
        If Trim(mCliCode) <> "" Then pcSetCombo(cboClient, mCliCode)
        pcFillTable(cboMethod, fPCFMET, "", "C_CODE", "C_NAME")
        pcFillTable(cboBank, fPCFBAN, "PCFBAN1", "B_CODE", "B_NAME")
        cboCurrency.Items.AddRange(New Object() {"GBP", "EUR", "USD"})
        cboCurrency.Text = "GBP"
        txtRate.Text = "1"
        dtpDate.Value = Today
    End Sub

    ''' <summary>The next provisional receipt number, kept in PCFCNF2 R_TEMPNUM, skipping numbers PCFREC already has.</summary>
    Private Function xNextNumber() As String
        Dim mNum As String
        Do
            XUSE(fPCFCNF2, "RW")
            sx_GoTop()
            If sx_Eof() <> 0 Then sx_AppendBlank()
            Dim mLast As String = Trim(sx_GetString("R_TEMPNUM"))
            If mLast = "" Then mLast = "PRV00000"
            mNum = Mid(mLast, 1, 3) & Mid(CStr(100001 + Val(Mid(mLast, 4, 5))), 2, 5)
            sx_Rlock(sx_RecNo()) : sx_PutString("R_TEMPNUM", mNum) : sx_Commit()
            sx_Close()
            XUSE(fPCFREC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFREC4"))
            Dim mTaken As Boolean = sx_Seek(mNum)
            sx_Close()
            If Not mTaken Then Return mNum
        Loop
    End Function

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mCod As String = pcCode(cboClient.Text), mName As String = rcClientName(mCod)
        If mName Is Nothing Then MsgBox("Client does not exist", MsgBoxStyle.Exclamation) : Exit Sub
        Dim mVal As Double = dxNum(txtValue.Text)
        If mVal <= 0 Then MsgBox("The amount must be greater than zero", MsgBoxStyle.Exclamation) : Exit Sub
        Dim mNum As String = xNextNumber()
        XUSE(fPCFREC, "RW")
        sx_AppendBlank()
        sx_PutString("R_TYPE", "+") : sx_PutString("R_RECNUM", mNum) : sx_PutString("R_CLIENT", mCod) : sx_PutString("R_NAME", mName)
        sx_PutDateString("R_ENTRY_DT", dtpDate.Value.Date) : sx_PutDateString("R_VENC_DT", dtpDate.Value.Date)
        sx_PutDouble("R_VALUE", mVal) : sx_PutDouble("R_DESC", 0)
        sx_PutString("R_MODO", Trim(cboCurrency.Text)) : sx_PutDouble("R_CAMBIO", IIf(dxNum(txtRate.Text) > 0, dxNum(txtRate.Text), 1))
        sx_PutString("R_BANK", pcCode(cboBank.Text)) : sx_PutString("R_DOCUM", Trim(txtDocum.Text))
        sx_PutString("R_DESCR", pcCode(cboMethod.Text) & " " & Trim(txtDocum.Text))
        sx_PutString("R_COMM_1", Mid(txtObs.Text, 1, 60)) : sx_PutString("R_COMM_2", Mid(txtObs.Text, 61, 60))
        sx_PutString("R_STATUS", "A") : sx_PutString("R_VEND", mVend)
        sx_PutString("R_UOPER", mOper) : sx_PutString("R_UTERM", mTermId) : sx_PutDateString("R_UDATE", Today)
        sx_PutString("R_UTIME", Now.ToShortTimeString) : sx_PutString("R_UPROG", "W/530")
        sx_Commit()
        sx_Close()
        If MsgBox("Provisional receipt " & mNum & " registered. Print it now?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, mSystemName) = MsgBoxResult.Yes Then
            xPrintRec(mNum, "1", 1, "Prov")
        End If
        mPointer = 0
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
