' Registers the full payment of one invoice: on load it reads the invoice record at mPointer1,
' fills the form and reserves the next payment number from the configuration table. On Save it
' checks the received amount against the invoice, then posts, in order, a receipt record, a bank
' movement, the invoice and its movements closed with status "C", a report row copied from the
' invoice, and one or two current account entries. Each table is opened with xUse, switched
' between with sx_Select using the handle xUse returns, and closed before the next step.
' xLoadDocumentData must run before Save, since it sets mCliCode, mInvNum, mInvCambio and the
' amount boxes that Save reads.
Imports Apollo.ApolloAPI

Public Class PCF140_Register_Payment

    Dim mInvNum As String
    ''' <summary>
    ''' Invoice total converted to GBP at load and shown in sInvAmt2.
    ''' </summary>
    Dim mInvAmtGBP As Double = 0
    ''' <summary>
    ''' The invoice's rate, reused at save as the rate of a payment made in the invoice's own
    ''' currency.
    ''' </summary>
    Dim mInvCambio As Double = 0
    ''' <summary>
    ''' Invoice amount minus amount received, in the payment currency, set at the start of Save.
    ''' </summary>
    Dim mDiff As Double = 0.0
    Dim mInvDt As Date
    Dim mInvMoeda As String
    Private Sub PCF140_Register_Payment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xLoadDocumentData()


    End Sub

    Public Function xLoadDocumentData()


        xUse(fPCFFCT, "SHARE")


        sx_Go(mPointer1)

        mCliCode = sx_GetString("F_CLIENT")
        mCliName = sx_GetString("F_NAME")
        mInvNum = sx_GetString("F_NUMBER")
        mInvDt = xx_GetDateString("F_INV_DT")

        mTotLiq = sx_GetDouble("F_TOTLIQ")

        mInvMoeda = sx_GetString("F_MOEDA")
        mInvCambio = sx_GetDouble("F_CAMBIO")
        ' For example, a total of 1,000.00 at a rate of 0.85 gives 850.00 GBP.
        mInvAmtGBP = mTotLiq * mInvCambio

        mVend = sx_GetString("F_VEND")


        ' The invoice table is only read here and is closed before the form controls are filled.
        sx_Close()

        sCliCode.Text = mCliCode
        sCliName.Text = mCliName
        sInvNum.Text = mInvNum
        sInvDt.Text = mInvDt
        sInvAmt1.Text = Format(mTotLiq, "###,###,##0.00")
        sInvCurr.Text = mInvMoeda
        sInvAmt2.Text = Format(mInvAmtGBP, "###,###,##0.00")

        ' Row 0 holds the invoice's currency and row 1 holds GBP; Save and the selection handler
        ' test only for the text "GBP".
        sPayMoeda.AddRow()
        sPayMoeda.ItemText(0, 0) = mInvMoeda
        sPayMoeda.AddRow()
        sPayMoeda.ItemText(1, 0) = "GBP"

        ' The received amount defaults to the full invoice total in the invoice's currency.
        sAmtRecvd.Text = mTotLiq
        sPayMoeda.EditText = mInvMoeda

        xUse(fPCFCNF, "RW")
        sx_GoTop()
        Dim ReceiptNumber As String = sx_GetString("R_PAGNUM")

        Dim NewRcbNum As Object
        Dim MaxRcb As Object

        ' Characters 4 to 8 hold the numeric part; CInt raises an error if they are not digits.
        MaxRcb = CInt(Mid(ReceiptNumber, 4, 5))

        ' Adding to 100001 and dropping the leading digit gives the next number padded to five
        ' digits: "ABC00041" gives 41, then 100042, then "ABC00042"; 99999 gives 200000, so the
        ' number wraps to "ABC00000".
        NewRcbNum = Mid(ReceiptNumber, 1, 3) & Mid(CStr(100001 + MaxRcb), 2, 5)


        ' The counter is written back during load, so opening the form advances it whether or not
        ' Save is pressed later.
        sx_PutString("R_PAGNUM", NewRcbNum)
        sx_Close()

        sCheque.Text = NewRcbNum

        sPayDt.Text = Today.ToShortDateString

        xLoadBanks()


        mMsg = "This option is used to register the payment made by a Client of a single invoice (full payments only)." & vbCrLf & vbCrLf
        mMsg = mMsg & "For more complex reconciliations (e.g. payment of multiple invoices or partial payment of invoices, apply discounts, etc. ) the Accounts Receivables section of RobotNet must be used." & vbCrLf & vbCrLf
        mMsg = mMsg & "In case the amount actually received at the Bank in GBP does not match exactly the value of the original invoice (due to Bank charges and/or currency fluctuations) two entries are posted to the Current Account: one for the amount deposited at the Bank and an adjustment for the difference."
        Label01.Text = mMsg

        ' The first payment type is ticked, which Save writes as "W".
        sTipoCob.Items(0).CheckState = True

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        xApplyRecOneInvoice()


    End Sub

    Public Function xApplyRecOneInvoice()

        ' For example, an invoice of 1,000.00 with 985.50 received gives mDiff = 14.50; a positive
        ' value means less was received than invoiced.
        If sPayMoeda.EditText = "GBP" Then

            mDiff = sInvAmt2.Text - sAmtRecvd.Text

        Else

            mDiff = sInvAmt1.Text - sAmtRecvd.Text

        End If

        Dim PayPointer As Object
        Dim NumRec As Object
        Dim RecNumber As Object
        Dim RecType As Object
        Dim InvNum As Object
        Dim NewPayDx As Object
        Dim CurPointer As Object
        Dim FctOrder As Object
        Dim MovOrder As Object
        Dim RptPointer As Object
        Dim mDocNum As Object
        Dim mDocDt As Object
        Dim mTotSUS As Object
        Dim mCurrF As Object
        Dim mCambioF As Object
        Dim mIncId00 As Object
        Dim mIncId05 As Object
        Dim mIncId06 As Object
        Dim mIncId12 As Object
        Dim mIncId13 As Object
        Dim mIncId14 As Object
        Dim mIncId15 As Object
        Dim mIncId16 As Object
        Dim mIncId17 As Object
        Dim mIncId18 As Object
        Dim mIncId19 As Object
        Dim mIncId20 As Object
        Dim mIncId21 As Object
        Dim mIncId23 As Object
        Dim mInv As Object
        ' The rate of the payment currency into GBP: 1 for GBP, the invoice's rate for its own currency.
        Dim PayCambio As Double = IIf(sPayMoeda.EditText = "GBP", 1, mInvCambio)


        ' Answering No leaves before any table is opened, so nothing is written.
        If mDiff <> 0 AndAlso MsgBox("There is a difference between the Invoice amount and the Received amount " & Format(mDiff, "###,##0.00"), MsgBoxStyle.YesNo, "RobotNet") = MsgBoxResult.No Then

            Exit Function
        End If

        ' Reads the receipt number already held by the record at PayPointer; a blank number starts
        ' the allocation loop.
        CurPointer = xUse(fPCFREC, "RW")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Go(PayPointer)
        sx_Rlock(sx_RecNo)
        RecNumber = sx_GetString("R_RECNUM")

        If Len(Trim(RecNumber)) = 0 Then

            NumRec = "Y"
            Do While NumRec = "Y"

                xUse(fPCFCNF, "RW")


                ' Val returns 0 for a blank or non-numeric part, so the first number allocated
                ' then ends in 00001.
                RecType = Val(Mid(sx_GetString("R_RECNUM"), 4, 5))


                ' Str puts a leading space before a positive number, so characters 3 to 7 are the
                ' five digits: 41 gives " 100042" and then "00042".
                RecNumber = Mid(sx_GetString("R_RECNUM"), 1, 3) & Mid(Str(100001 + RecType), 3, 5)

                sx_Rlock(sx_RecNo)

                sx_PutString("R_RECNUM", RecNumber)
                ' Each attempt commits the counter before checking, so every number tried is used
                ' up even if it already exists.
                sx_Commit()
                sx_Close()

                sx_Select(CurPointer)

                ' Searches the receipt table in the order set before the loop; a match shows the
                ' number and the loop tries the next one, and the first unused number ends the
                ' loop.
                sx_Seek(RecNumber)


                If sx_Found() = 0 Then
                    NumRec = "N"
                Else
                    mMsg = "Trying Receit Number " & RecNumber
                    MsgBox(mMsg)
                End If


            Loop

        End If


        sx_CloseAll()




        xUse(fPCFREC, "RW")
        ' A new receipt record is appended and locked before its fields are written.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)

        sx_PutString("R_CLIENT", mCliCode)

        sx_PutString("R_TYPE", "R")

        sx_PutString("R_DOCUM", sCheque.Text)
        ' Index 0 writes "W", index 1 writes "$", and any other index writes a space.
        If sTipoCob.CheckedIndex = 0 Then
            sx_PutString("R_TRANSF", "W")
        ElseIf sTipoCob.CheckedIndex = 1 Then
            sx_PutString("R_TRANSF", "$")
        ElseIf sTipoCob.CheckedIndex = 1 Then
            sx_PutString("R_TRANSF", "C")
        ElseIf sTipoCob.CheckedIndex = 1 Then

            sx_PutString("R_TRANSF", "P")
        Else
            sx_PutString("R_TRANSF", " ")
        End If
        sx_PutDateString("R_ENTRY_DT", sPayDt.Text)
        sx_PutString("R_NAME", NewPayDx)
        ' The receipt is stored in the currency chosen for payment, at that currency's rate.
        sx_PutString("R_MODO", sPayMoeda.EditText)
        sx_PutDouble("R_CAMBIO", PayCambio)
        sx_PutDouble("R_VALUE", sAmtRecvd.Text)
        sx_PutDouble("R_DESC", 0)
        sx_PutDouble("R_IVA", 0)
        sx_PutString("R_DESCR", sCheque.Text)
        sx_PutString("R_REF", mInvNum)

        ' Three 30-character slices hold the notes; text past 90 characters is not stored, and a
        ' short note leaves the later slices empty.
        sx_PutString("R_COMM_1", Mid(sObs.Text, 1, 30))
        sx_PutString("R_COMM_2", Mid(sObs.Text, 31, 30))
        sx_PutString("R_COMM_3", Mid(sObs.Text, 61, 30))


        sx_PutString("R_RECNUM", RecNumber)
        sx_PutString("R_BANK", sBank.EditText)
        sx_PutString("R_VEND", mVend)
        sx_PutString("R_IVACX", "N")
        sx_PutString("R_STATUS", "N")
        sx_PutString("R_UOPER", mOper)
        sx_PutString("R_UTERM", mTermId)
        sx_PutDateString("R_UDATE", Now.ToShortDateString)
        sx_PutString("R_UTIME", Now.ToShortTimeString)
        sx_PutString("R_UPROG", "W/140")
        ' The new record number is kept so the receipt can be reopened after the other tables are
        ' written.
        PayPointer = sx_RecNo
        sx_Commit()


        sx_CloseAll()

        ' A bank movement of type "D" records the amount received in the payment currency, with
        ' the same payment type codes as the receipt.
        xUse(fPCFCBA, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)

        sx_PutString("C_BANK", sBank.EditText)
        sx_PutString("C_TYPE", "D")
        sx_PutDateString("C_ENTRY_DT", sPayDt.Text)
        sx_PutString("C_CHEQUE", sCheque.Text)
        If sTipoCob.CheckedIndex = 0 Then
            sx_PutString("C_TRANSF", "W")
        ElseIf sTipoCob.CheckedIndex = 1 Then
            sx_PutString("C_TRANSF", "$")
        ElseIf sTipoCob.CheckedIndex = 1 Then
            sx_PutString("C_TRANSF", "C")
        ElseIf sTipoCob.CheckedIndex = 1 Then

            sx_PutString("C_TRANSF", "P")
        Else
            sx_PutString("C_TRANSF", " ")
        End If
        sx_PutString("C_PAYEE", mCliCode)
        sx_PutString("C_DESCR", sCheque.Text)
        sx_PutString("C_MODO", sPayMoeda.EditText)
        sx_PutDouble("C_AMOUNT", sAmtRecvd.Text)
        sx_PutDateString("C_PAY_DT", sPayDt.Text)
        sx_PutString("C_COMM_1", Mid(sObs.Text, 1, 30))
        sx_PutString("C_COMM_2", Mid(sObs.Text, 31, 30))
        sx_PutString("C_COMM_3", Mid(sObs.Text, 61, 30))

        sx_PutDateString("C_STAT_DT", Now())

        sx_PutString("C_OPER", mOper)
        sx_Commit()

        sx_CloseAll()



        ' Both tables stay open together; FctOrder and MovOrder are the handles used to switch
        ' between them.
        FctOrder = xUse(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))

        MovOrder = xUse(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))


        sx_Select(FctOrder)

        sx_Go(mPointer1)


        sx_Rlock(sx_RecNo)

        ' The invoice is marked as received for its full total whatever amount arrived; any
        ' difference is posted to the current account below.
        sx_PutDouble("F_RECVD", mTotLiq)
        sx_PutString("F_DOCUM", sCheque.Text)
        sx_PutDateString("F_RECVD_DT", sPayDt.Text)
        sx_PutString("F_RECVD_DX", DTOS(sPayDt.Text))
        sx_PutString("F_RECNUM", RecNumber)
        sx_PutString("F_STATUS", "C")
        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)

        sx_Select(MovOrder)

        ' Starts at the first movement keyed "2" plus the invoice number and closes each one until
        ' the type or number changes or the end of the table is reached.
        sx_Seek("2" & mInvNum)
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mInvNum And (Not sx_Eof())

            sx_Rlock(sx_RecNo)
            sx_PutString("A_STATUS", "C")

            sx_Skip(1)
        Loop

        ' Movements are committed first, then the invoice record after switching back to its
        ' table.
        sx_Commit()

        sx_Select(FctOrder)

        sx_Commit()

        sx_CloseAll()

        ' The invoice is reopened and read again so the report row takes the values just
        ' committed.
        FctOrder = xUse(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        RptPointer = xUse(fPCFRPG, "RW")

        sx_Select(FctOrder)
        sx_Go(mPointer1)

        mDocTp = sx_GetString("F_TYPE")
        mDocNum = sx_GetString("F_NUMBER")
        mDocDt = xx_GetDateString("F_INV_DT")
        mTotSUS = sx_GetDouble("F_SUS")
        mCurrF = sx_GetString("F_MOEDA")
        mCambioF = sx_GetDouble("F_CAMBIO")
        mTotLiq = sx_GetDouble("F_TOTLIQ")
        mIncId00 = sx_GetDouble("F_INCID00")
        mIncId05 = sx_GetDouble("F_INCID05")
        mIncId06 = sx_GetDouble("F_INCID06")
        mIncId12 = sx_GetDouble("F_INCID12")
        mIncId13 = sx_GetDouble("F_INCID13")
        mIncId14 = sx_GetDouble("F_INCID14")
        mIncId15 = sx_GetDouble("F_INCID15")
        mIncId16 = sx_GetDouble("F_INCID16")
        mIncId17 = sx_GetDouble("F_INCID17")
        mIncId18 = sx_GetDouble("F_INCID18")
        mIncId19 = sx_GetDouble("F_INCID19")
        mIncId20 = sx_GetDouble("F_INCID20")
        mIncId21 = sx_GetDouble("F_INCID21")
        mIncId23 = sx_GetDouble("F_INCID23")

        sx_Select(RptPointer)
        sx_AppendBlank()

        sx_PutString("R_GRUPO", "C")
        sx_PutString("R_TYPE", "R")
        sx_PutString("R_CLIENT", mCliCode)
        sx_PutString("R_DOCUM", mDocNum)
        sx_PutString("R_DOC_TP", mDocTp)
        sx_PutDateString("R_DOC_DT", mDocDt)
        sx_PutString("R_RECNUM", RecNumber)
        sx_PutDateString("R_DATE", sPayDt.Text)
        ' Amount and net total both hold the invoice total, since only full payment is handled.
        sx_PutDouble("R_AMOUNT", mTotLiq)
        sx_PutDouble("R_TOTLIQ", mTotLiq)
        ' The invoice's own currency and rate, as the collection screen writes for the document paid.
        sx_PutString("R_MOEDA", mCurrF)
        sx_PutDouble("R_CAMBIO", mCambioF)
        sx_PutString("R_MOEDA_F", mCurrF)
        sx_PutDouble("R_CAMBIO_F", mCambioF)

        sx_PutDouble("R_INCID23", mIncId23)
        sx_PutDouble("R_INCID21", mIncId21)
        sx_PutDouble("R_INCID20", mIncId20)
        sx_PutDouble("R_INCID19", mIncId19)
        sx_PutDouble("R_INCID18", mIncId18)
        sx_PutDouble("R_INCID17", mIncId17)
        sx_PutDouble("R_INCID16", mIncId16)
        sx_PutDouble("R_INCID15", mIncId15)
        sx_PutDouble("R_INCID14", mIncId14)
        sx_PutDouble("R_INCID13", mIncId13)
        sx_PutDouble("R_INCID12", mIncId12)
        sx_PutDouble("R_INCID06", mIncId06)
        sx_PutDouble("R_INCID05", mIncId05)
        sx_PutDouble("R_INCID00", mIncId00)

        sx_Commit()
        sx_CloseAll()

        ' Reopens the receipt appended above, using the record number saved in PayPointer.
        CurPointer = xUse(fPCFREC, "RW")
        sx_Go(PayPointer)
        sx_Rlock(sx_RecNo())

        ' R_REF holds a comma-separated list: a blank value is replaced, otherwise "A" becomes
        ' "A,B".
        If Len(Trim(sx_GetString("R_REF"))) = 0 Then
            sx_PutString("R_REF", mInv)
        Else
            sx_PutString("R_REF", Trim(sx_GetString("R_REF")) & "," & Trim(mInv))
        End If
        sx_Commit()


        sx_CloseAll()

        ' Both current account entries are appended to this one open table before the final close.
        xUse(fPCFCUR, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)

        ' Under the payment's number with the invoice paid as reference, as the collection screen
        ' posts a receipt: modifying or deleting the payment finds its entry by R_TYPE + R_DOCUM.
        sx_PutString("C_CLIENT", mCliCode)
        sx_PutString("C_DOCUM", sCheque.Text)                                           'Document No.
        sx_PutString("C_TYPE", "R")
        sx_PutDateString("C_ENTRY_DT", sPayDt.Text)
        sx_PutDouble("C_VALUE", sAmtRecvd.Text)                                        'Amount
        sx_PutString("C_MODO", sPayMoeda.EditText)
        sx_PutDouble("C_CAMBIO", PayCambio)
        sx_PutString("C_REF", mInvNum)
        sx_Commit()

        ' The adjustment entry of type "Y" (a credit, as the receipt) is posted only when mDiff is
        ' not zero, so the account shows the deposited amount and the difference as separate lines.
        If mDiff <> 0 Then
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)

            sx_PutString("C_CLIENT", mCliCode)
            sx_PutString("C_DOCUM", mInvNum)                                                'Document No.
            sx_PutString("C_TYPE", "Y")
            sx_PutDateString("C_ENTRY_DT", sPayDt.Text)
            ' The difference keeps its sign: 1,000.00 invoiced and 985.50 received posts 14.50;
            ' receiving 1,010.00 posts -10.00.
            sx_PutDouble("C_VALUE", mDiff)                                        'Amount
            sx_PutString("C_MODO", sPayMoeda.EditText)
            sx_PutDouble("C_CAMBIO", PayCambio)
            sx_PutString("C_REF", mInv)
            sx_Commit()
        End If

        sx_CloseAll()
        MsgBox("Finished", MsgBoxStyle.Information, "RobotNet")
        ' The form is closed only after every table has been written; earlier exits leave it open.
        Me.Dispose()

    End Function

    ''' <summary>
    ''' The bank maintenance dialog is modal, so the bank list is reloaded only after it closes.
    ''' </summary>
    Private Sub btnBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanks.Click
        Dim BancosForm As New PCFTAB_Bancos

        BancosForm.ShowDialog()

        xLoadBanks()


    End Sub

    ''' <summary>
    ''' Fills the bank list with code and name columns, one row per bank record.
    ''' </summary>
    Public Function xLoadBanks()

        xUse(fPCFBAN, "SHARE")


        sBank.AllHeaderCaptions = "Cod;Bank"

        '-->Limit the maximum rows
        sBank.MaxVisible = sx_RecCount()

        sx_GoTop()
        Dim i As Object
        i = 0
        ' Row index i follows the order of AddRow, so each record's code and name go into the row
        ' just added.
        Do While sx_Eof() = 0

            sBank.AddRow()
            sBank.ItemText(i, 0) = sx_GetString("B_CODE")
            sBank.ItemText(i, 1) = sx_GetString("B_NAME")
            i = i + 1

            sx_Skip(1)

        Loop

        sx_Close()

    End Function

    ''' <summary>
    ''' Changing the payment currency resets the received amount to the invoice amount in that
    ''' currency, copied from the formatted text.
    ''' </summary>
    Private Sub sPayMoeda_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPayMoeda.SelChange


        If sPayMoeda.EditText = "GBP" Then
            sAmtRecvd.Text = sInvAmt2.Text

        Else
            sAmtRecvd.Text = sInvAmt1.Text

        End If


    End Sub
End Class
