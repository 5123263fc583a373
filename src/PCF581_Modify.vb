' Shows one existing payment record from fPCFREC, the one at the shared record pointer mPointer1,
' for editing. It also lists the invoice allocation lines for that payment from fPCFRPG. Next and
' Prev move mPointer1 along the PCFREC4 order and call xLoadRecibo again. Save writes the edited
' fields back to the payment record, then updates the matching fPCFCUR ledger entry, which it
' finds by payment type plus document number. Each step opens its own work area and closes it
' before the next step opens another.
Imports ElteVan.RobotNet
Imports ElteVan.RobotNetX

Imports Apollo.ApolloAPI

Public Class PCF581_Modify

    ''' <summary>
    ''' Payment type code from R_TYPE; the code acts on R, P, $ and C. It sets the label layout and
    ''' decides which fields Save writes.
    ''' </summary>
    Private mTipoCob As String
    Private mRecNum As String
    ''' <summary>
    ''' Document number as loaded or last saved. Save uses it to find the ledger entry even after
    ''' the user edits sPagNum.
    ''' </summary>
    Private mPagNum As String

    ''' <summary>
    ''' The bank grid is filled first. xLoadRecibo must then run before the type branch, because it
    ''' is what sets mTipoCob.
    ''' </summary>
    Private Sub PCF581_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        sCliCode.Text = mCliCode
        sCliName.Text = mCliName
 
        XUSE(fPCFBAN, "SHARE")
        sBankDep.AllHeaderCaptions = "Cod;Banco"

        sBankDep.MaxVisible = sx_RecCount
        sx_GoTop()
        ' Row index into the grid; each bank record adds one row, with code and name in columns 0
        ' and 1.
        Dim xRow = 0
        While sx_Eof() = 0
            sBankDep.AddRow()
            sBankDep.ItemText(xRow, 0) = sx_GetString("B_CODE")
            sBankDep.ItemText(xRow, 1) = sx_GetString("B_NAME")
            xRow = xRow + 1
            sx_Skip(1)
        End While
        sx_Close()

        xLoadRecibo()


        ' Any other type code matches no branch and leaves the designer's labels in place.
        If mTipoCob = "R" Then
            Label2.Text = "Cheque number"
            sBankDep.Enabled = True
            Label6.Text = "Cheque Date"
            Label7.Text = "Cheque Amount"
            Label8.Visible = False
            sDateDep.Visible = False
            sTipoDeposito.Visible = True
        ElseIf mTipoCob = "P" Then
            Label2.Text = "Cheque number"
            sBankDep.Enabled = True
            Label6.Text = "Payment Date"
            Label7.Text = "Cheque Amount"
            Label8.Text = "Deposit date"
            Label8.Visible = True
            sDateDep.Visible = True
            sTipoDeposito.Visible = False
        ElseIf mTipoCob = "$" Then
            Label2.Text = "Payment Id"
            sBankDep.Enabled = True
            Label6.Text = "Payment Date"
            Label7.Text = "Amount Paid"
            Label8.Visible = False
            sDateDep.Visible = False
            sTipoDeposito.Visible = False
        ElseIf mTipoCob = "C" Then
            Label2.Text = "Credit number"
            sBankDep.Enabled = False
            Label6.Text = "Receipt Date"
            Label7.Text = "Credit Amount"
            Label8.Visible = False
            sDateDep.Visible = False
            sTipoDeposito.Visible = False
        End If

        ' These run after xLoadRecibo, so they override the amount and discount state it set for
        ' this first display.
        sRecibo.Enabled = False
        sTipoCob.Enabled = False

        sCliCode.Enabled = False
        sCliName.Enabled = False
        sDateRec.Enabled = False
        sValue.Enabled = False
        sDesct.Enabled = False

        Dim aa = "This option can be used to change some of the data of an already existing payment."
        Dim bb = "The received amount and discount can be changed only if the payment was done to pay for a single invoice. In this case, the program adjusts the Accounts Receivable entry and amount paid on the Invoice header."
        Dim cc = "If a payment was done to pay for several invoices alteration of the received amount and discount cannot be changed. In that case delete the payment and do it from scratch again."

        Label4.Text = aa + bb + cc

    End Sub


    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Finds the client by mCliCode through tag PCFCLI1 and stores the found record number in the
    ''' shared mPointerP2 before opening the account form.
    ''' </summary>
    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mPointerP2 = sx_RecNo()
            sx_Close()
            Dim fm = New PCFCLI_Current_Account
            fm.ShowDialog()
        Else
            sx_Close()
            MsgBox("Error: Client not found " & mCliCode, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' The area is closed before xLoadRecibo, because that method opens fPCFREC again. mPointer1
    ''' changes only when the skip stays inside the file.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Go(CInt(mPointer1))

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

    ''' <summary>
    ''' Same as Next but moves backwards and tests for beginning of file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Go(CInt(mPointer1))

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
    ''' Goes straight to record mPointer1 without an index order, fills the controls, then lists the
    ''' allocation lines whose R_RECNUM equals this payment's receipt number.
    ''' </summary>
    Public Function xLoadRecibo()

        XUSE(fPCFREC, "SHARE")
        sx_Go(CInt(mPointer1))

        sCliCode.Text = sx_GetString("R_CLIENT")
        mTipoCob = sx_GetString("R_TYPE")
        mPagNum = sx_GetString("R_DOCUM")

        If mTipoCob = "R" Then
            sTipoCob.Text = "CHEQUE"
        ElseIf mTipoCob = "P" Then
            sTipoCob.Text = "POST DATED CHEQUE"
        ElseIf mTipoCob = "$" Then
            sTipoCob.Text = "CASH PAYMENT"
        ElseIf mTipoCob = "C" Then
            sTipoCob.Text = "CREDIT NOTE"
        Else
            sTipoCob.Text = mTipoCob & " <--- TYPE ???"
        End If


        sPagNum.Text = sx_GetString("R_DOCUM")
        sDateRec.Text = xx_GetDateString("R_ENTRY_DT")
        sDateDep.Text = xx_GetDateString("R_VENC_DT")
        sCliName.Text = sx_GetString("R_NAME")
        sValue.Text = sx_GetDouble("R_VALUE")
        sDesct.Text = sx_GetDouble("R_DESC")
        sCheque.Text = sx_GetString("R_DESCR")

        sObs.Text = Trim(sx_GetString("R_COMM_1")) & _
                         Trim(sx_GetString("R_COMM_2")) & _
                         Trim(sx_GetString("R_COMM_3"))

        sRecibo.Text = sx_GetString("R_RECNUM")
        mRecNum = sx_GetString("R_RECNUM")
        sBankDep.EditText = sx_GetString("R_BANK")
        ' D selects index 0; any other value, blank included, selects index 1.
        If sx_GetString("R_TRANSF") = "D" Then
            sTipoDeposito.CheckedIndex = 0
        Else
            sTipoDeposito.CheckedIndex = 1
        End If
        sx_Close()

        XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Seek(mRecNum)
        sInvoices.Clear()
        Dim xi As Integer
        Dim xCPayId
        Dim xCPayoce
        Dim xCPayVal
        xi = 0
        xCPayId = mRecNum
        ' Stops at the first line with a different receipt number or at end of file. For example,
        ' three matching lines give xi = 3.
        While mRecNum = xCPayId And sx_Eof() = 0
            xCPayoce = sx_GetString("R_DOCUM")
            xCPayVal = Format(sx_GetDouble("R_AMOUNT"), "##,###,##0.00")
            sInvoices.AddItem(xCPayoce & Chr(9) & xCPayVal, xi)
            xi = xi + 1
            sx_Skip(1)
            xCPayId = sx_GetString("R_RECNUM")
        End While
        sx_Close()

        ' Amount and discount can be edited only when there are zero or one allocation lines.
        If xi > 1 Then
            sValue.Enabled = False
            sDesct.Enabled = False
        Else
            sValue.Enabled = True
            sDesct.Enabled = True
        End If

        sInvoices.Refresh()
        sBankDep.Focus()

    End Function

    ''' <summary>
    ''' Writes the payment record under a record lock and commits it before the ledger area is
    ''' opened.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        XUSE(fPCFREC, "RW")
        sx_Go(CInt(mPointer1))
        sx_Rlock(sx_RecNo())
        sx_PutString("R_BANK", sBankDep.EditText)
        ' Only a cheque keeps D or T. Every other type gets a single blank.
        If mTipoCob = "R" Then
            If sTipoDeposito.CheckedIndex = 1 Then
                sx_PutString("R_TRANSF", "T")
            Else
                sx_PutString("R_TRANSF", "D")
            End If

        Else
            sx_PutString("R_TRANSF", Space(1))
        End If
        sx_PutString("R_DOCUM", sPagNum.Text)
        sx_PutString("R_DESCR", sCheque.Text)
        sx_PutDateString("R_ENTRY_DT", sDateRec.Text)
        ' The due date is written only for a post-dated cheque.
        If mTipoCob = "P" Then sx_PutDateString("R_VENC_DT", sDateDep.Text)

        ' The text is split into three 30-character fields. A 75-character note gives 1–30, 31–60
        ' and 61–75, and anything past character 90 is dropped.
        sx_PutString("R_COMM_1", Mid(sObs.Text, 1, 30))
        sx_PutString("R_COMM_2", Mid(sObs.Text, 31, 30))
        sx_PutString("R_COMM_3", Mid(sObs.Text, 61, 30))

        ' CDbl raises an error on text that is not a number, so the save stops before the commit.
        sx_PutDouble("R_VALUE", CDbl(sValue.Text))
        sx_PutDouble("R_DESC", CDbl(sDesct.Text))

        sx_Commit()
        sx_Close()

        XUSE(fPCFCUR, "RW")
        sx_SetOrder(sx_TagArea("PCFCUR2"))
        ' The ledger key is the payment type followed by the document number read at load time or
        ' at the last save, not the number being saved. A credit-note payment posts no entry of its
        ' own, so the entry under its key is the credit note's and is left as it is.
        sx_Seek(mTipoCob & mPagNum)
        If sx_Eof() = 0 And mTipoCob <> "C" Then
            sx_Rlock(sx_RecNo())

            ' The ledger amount is the amount plus the discount, so 100 with a discount of 5 posts
            ' 105.
            sx_PutDouble("C_VALUE", CDbl(sValue.Text) + CDbl(sDesct.Text))
            sx_PutString("C_DOCUM", sPagNum.Text)
            sx_PutDateString("C_ENTRY_DT", sDateRec.Text)

        End If
        sx_Close()
        ' From here on, the ledger seek uses the newly saved number.
        mPagNum = sPagNum.Text

        sx_CloseAll()

    End Sub

End Class
