Imports Apollo.ApolloAPI

''' <summary>
''' Return note: a received payment comes back unpaid (a returned cheque, an unpaid bill). The
''' receipt (number mNumber, PCFREC4) is kept, marked returned (R_STATUS "D"); the documents it paid
''' are open again and the amount is debited to the client's current account (rcUndoReceipt).
''' </summary>
Public Class PCF582_Nota_Devolução

    ''' <summary>
    ''' Record number of the found receipt in PCFREC. At zero, btnOK_Click does nothing, so only a
    ''' successful xFind arms the return.
    ''' </summary>
    Private mRec As Integer = 0

    Private Sub PCF582_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpDate.Value = Today
        txtRecNum.Text = Trim(mNumber)
        ' mNumber comes from the caller. If it is blank, the form stays empty until Find is
        ' pressed.
        If txtRecNum.Text <> "" Then xFind()
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        xFind()
    End Sub

    Private Sub xFind()
        ' Cleared first, so a failed or refused search never leaves an earlier receipt armed for
        ' btnOK.
        mRec = 0
        btnOK.Enabled = False
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Seek(Trim(txtRecNum.Text))
        ' The stored R_RECNUM must equal the typed number exactly. A seek that lands on another
        ' receipt, or a blank number, counts as not found.
        If sx_Eof() <> 0 OrElse Trim(sx_GetString("R_RECNUM")) <> Trim(txtRecNum.Text) OrElse Trim(txtRecNum.Text) = "" Then
            sx_Close()
            lblInfo.Text = "Receipt not found."
            Exit Sub
        End If
        Dim mTp As String = sx_GetString("R_TYPE")
        lblInfo.Text = rcTypeName(mTp) & " " & Trim(sx_GetString("R_DOCUM")) & " of " & xx_GetDateString("R_ENTRY_DT") & vbCrLf &
                       "Client " & Trim(sx_GetString("R_CLIENT")) & " " & Trim(sx_GetString("R_NAME")) & vbCrLf &
                       "Amount " & Format(sx_GetDouble("R_VALUE"), "###,###,##0.00") & " " & sx_GetString("R_MODO") & vbCrLf &
                       "Documents paid: " & Trim(sx_GetString("R_REF"))
        ' An already returned receipt ("D") and types "C" and "+" keep btnOK disabled. Only other
        ' receipts store their record number.
        If sx_GetString("R_STATUS") = "D" Then
            lblInfo.Text &= vbCrLf & "This payment was already returned."
        ElseIf mTp = "C" Or mTp = "+" Then
            lblInfo.Text &= vbCrLf & "A credit note or a provisional receipt cannot be returned."
        Else
            ' Read before sx_Close, while the receipt is still the current record.
            mRec = sx_RecNo()
            btnOK.Enabled = True
        End If
        sx_Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If mRec = 0 Then Exit Sub
        ' A reason is required, and it goes to rcUndoReceipt with the chosen return date.
        If Trim(txtReason.Text) = "" Then MsgBox("Enter the reason of the return.", MsgBoxStyle.Exclamation) : Exit Sub
        If MsgBox("Register the return of receipt " & Trim(txtRecNum.Text) & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        ' True registers a return. The delete screen calls rcUndoReceipt with False and no reason.
        rcUndoReceipt(mRec, True, dtpDate.Value.Date, Trim(txtReason.Text))
        MsgBox("Return registered: the documents paid are open again and the amount is debited to the client's current account.", MsgBoxStyle.Information, mSystemName)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
