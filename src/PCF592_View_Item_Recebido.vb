''' <summary>
''' Shows one receipt record, located by the shared record pointer mPointer1, together with the bank
''' list and the invoice lines that receipt paid. Load fills the bank grid, loads the receipt
''' through xLoadRecibo, then relabels the fields by receipt type. Next and Prev move mPointer1
''' along the PCFREC4 order and reload. Each handler opens a table with XUSE, works on it through
''' the sx_ calls and closes it before opening the next one. The client button passes the client's
''' record number to the current-account form through mPointerP2.
''' </summary>
Public Class PCF592_View_Item_Recebido

    Private Sub PCF592_View_Item_Recebido_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mCount As Object

        sCliCode.Text = mCliCode
        sCliName.Text = mCliName

        XUSE(fPCFBAN, "SHARE")

        sBankDep.AllHeaderCaptions = "Cod;Bank"
        ' The grid is sized to the record count, so there is room for one row per bank.
        sBankDep.MaxVisible = sx_RecCount()

        sx_GoTop()
        mCount = 0
        ' mCount is the row index, so row n holds the nth bank record in the table's current
        ' order.
        Do While sx_Eof() = 0
            sBankDep.AddRow()
            sBankDep.set_ItemText(mCount, 0, sx_GetString("B_CODE"))
            sBankDep.set_ItemText(mCount, 1, sx_GetString("B_NAME"))
            mCount += 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' Called only after the bank table is closed, because xLoadRecibo opens the receipts table
        ' itself.
        xLoadRecibo()

        Dim mType As String
        XUSE(fPCFREC, "SHARE")
        ' The receipt is read again only to get its type. The relabelling below runs only on load,
        ' and Next and Prev do not repeat it.
        sx_Go(mPointer1)
        mType = sx_GetString("R_TYPE")
        sx_Close()

        ' The type codes match xLoadRecibo: R is a cheque, P a post-dated cheque, $ cash and C a
        ' credit note. Only P shows the deposit date, only R shows the deposit type, and only C
        ' disables the bank grid. Any other code leaves the designer labels.
        Select Case mType
            Case "R"
                Label2.Text = "Cheque number"
                sBankDep.Enabled = True
                Label6.Text = "Cheque Date"
                Label7.Text = "Cheque Amount"
                Label8.Visible = False
                sDateDep.Visible = False
                sTipoDeposito.Visible = True
            Case "P"
                Label2.Text = "Cheque number"
                sBankDep.Enabled = True
                Label6.Text = "Payment Date"
                Label7.Text = "Cheque Amount"
                Label8.Text = "Deposit date"
                Label8.Visible = True
                sDateDep.Visible = True
                sTipoDeposito.Visible = False
            Case "$"
                Label2.Text = "Payment Id"
                sBankDep.Enabled = True
                Label6.Text = "Payment Date"
                Label7.Text = "Amount Paid"
                Label8.Visible = False
                sDateDep.Visible = False
                sTipoDeposito.Visible = False
            Case "C"
                Label2.Text = "Credit number"
                sBankDep.Enabled = False
                Label6.Text = "Receipt Date"
                Label7.Text = "Credit Amount"
                Label8.Visible = False
                sDateDep.Visible = False
                sTipoDeposito.Visible = False
        End Select

    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        ' Eof after the seek means no client with this code exists in the PCFCLI1 order.
        If sx_Eof() = 0 Then
            ' The record number is stored before the table is closed, because the account form
            ' reads it from mPointerP2.
            mPointerP2 = sx_RecNo()
            sx_Close()
            Dim OForm As New PCFCLI_Current_Account
            OForm.ShowDialog()
        Else
            sx_Close()
            MsgBox("Erro: Não encontra Cliente " & mCliCode, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Go(mPointer1)
        ' The step follows PCFREC4 index order, not physical record order. At Eof, mPointer1 keeps
        ' its old value.
        sx_Skip(1)
        If sx_Eof() = 0 Then
            mPointer1 = sx_RecNo()
            sx_Close()
            xLoadRecibo()
        Else
            sx_Close()
            MsgBox("End of File", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Go(mPointer1)
        ' Stepping back from the first record sets Bof, and mPointer1 is left unchanged.
        sx_Skip(-1)
        If sx_Bof() = 0 Then
            mPointer1 = sx_RecNo()
            sx_Close()
            xLoadRecibo()
        Else
            sx_Close()
            MsgBox("Beginning of File", MsgBoxStyle.Information)
        End If

    End Sub
    ''' <summary>
    ''' Fills the header fields from the receipt at mPointer1, then lists the payment lines that
    ''' share its receipt number.
    ''' </summary>
    Public Function xLoadRecibo()
        Dim mRECNUM As Object
        XUSE(fPCFREC, "SHARE")
        sx_Go(mPointer1)

        sCliCode.Text = sx_GetString("R_CLIENT")

        Select Case sx_GetString("R_TYPE")
            Case "R"
                sTipoCob.Text = "CHEQUE"
            Case "P"
                sTipoCob.Text = "POST DATED CHEQUE"
            Case "$"
                sTipoCob.Text = "CASH PAYMENT"
            Case "C"
                sTipoCob.Text = "CREDIT NOTE"
            Case Else
                sTipoCob.Text = sx_GetString("R_TYPE") & " <--- TYPE ???"
        End Select

        sPagNum.Text = sx_GetString("R_DOCUM")

        sDateRec.Text = xx_GetDateString("R_ENTRY_DT")
        sDateDep.Text = xx_GetDateString("R_VENC_DT")

        sCliName.Text = sx_GetString("R_NAME")
        sValue.Text = sx_GetDouble("R_VALUE")
        sDesct.Text = sx_GetDouble("R_DESC")

        sCheque.Text = sx_GetString("R_DESCR")
        ' The three comment fields are trimmed and joined with no separator.
        sObs.Text = Trim(sx_GetString("R_COMM_1")) & Trim(sx_GetString("R_COMM_2")) & Trim(sx_GetString("R_COMM_3"))
        sRecibo.Text = sx_GetString("R_RECNUM")
        ' The receipt number is kept after the table closes, so it can be used to seek the payment
        ' lines.
        mRECNUM = sx_GetString("R_RECNUM")
        sBankDep.EditText = sx_GetString("R_BANK")

        '\ Verifica Tipo de Deposito
        If sx_GetString("R_TRANSF") = "D" Then
            ' An R_TRANSF of "D" selects option 0. Any other value, including blank, selects
            ' option 1.
            sTipoDeposito.CheckedIndex = 0
        Else
            sTipoDeposito.CheckedIndex = 1
        End If
        sx_Close()

        XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Seek(mRECNUM)

        sInvoices.Clear()
        Dim mFIELD1, mFIELD2, mFIELD3
        Dim mCOUNT As Integer
        mCOUNT = 0
        mFIELD3 = mRECNUM
        ' The loop relies on PCFRPG1 keeping one receipt's lines together. For example, three
        ' matching lines give items 0 to 2, and it stops at the first different R_RECNUM or at
        ' Eof.
        Do While mRECNUM = mFIELD3 And sx_Eof() = 0
            mFIELD1 = sx_GetString("R_DOCUM")
            ' A tab separates the document from the amount, and 1234.5 is shown as "1,234.50".
            mFIELD2 = Format(sx_GetDouble("R_AMOUNT"), "##,###,##0.00")
            sInvoices.AddItem(mFIELD1 & Chr(9) & mFIELD2, mCOUNT)
            mCOUNT = mCOUNT + 1
            sx_Skip(1)
            mFIELD3 = sx_GetString("R_RECNUM")
        Loop
        sx_Close()

        sInvoices.Refresh()

    End Function

End Class
