Imports Apollo.ApolloAPI

''' <summary>
''' Cancels the client document chosen in the list (mNumber at record mPointer1), once the list has
''' checked it may be cancelled and an authorised operator has allowed it. The reason is kept in
''' F_MOTIVO (PCF112 shows it for status D). The document and its lines get status "D" and its
''' current account entry goes; lines that moved stock stop moving it (A_STOCK_TP "N") and the
''' products' stock is summed again; shipping document lines invoiced by it are free to be invoiced again.
''' </summary>
Public Class PCF113_Cancel_Document

    Private Sub PCF113_Cancel_Document_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xDefineDocName(mType)
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        lblDoc.Text = mDocName & " " & Trim(sx_GetString("F_NUMBER")) & " of " & Format(xx_GetDateString("F_INV_DT"), "d") & vbCrLf &
            "Client " & Trim(sx_GetString("F_CLIENT")) & " " & Trim(sx_GetString("F_NAME")) & vbCrLf &
            "Total " & Format(sx_GetDouble("F_TOTLIQ"), "##,###,##0.00") & " " & sx_GetString("F_MOEDA")
        sx_Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Trim(sMotivo.Text) = "" Then MsgBox("Please enter the reason", MsgBoxStyle.Exclamation, mSystemName) : sMotivo.Focus() : Exit Sub
        If MsgBox("Cancel " & mDocName & " " & Trim(mNumber) & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFFCT, "RW")
        sx_Go(mPointer1)
        If Trim(sx_GetString("F_NUMBER")) <> Trim(mNumber) Then sx_Close() : MsgBox("Document not found", MsgBoxStyle.Critical) : Exit Sub
        Dim xOld As String = sx_GetString("F_STATUS"), xDate As Date = xx_GetDateString("F_INV_DT")
        Dim xType As String = sx_GetString("F_TYPE"), xCli As String = sx_GetString("F_CLIENT")
        sx_Rlock(mPointer1)
        sx_PutString("F_STATUS", "D")
        sx_PutString("F_MOTIVO", Trim(sMotivo.Text))
        sx_PutDateString("F_STAT_DT", Today)
        sx_PutString("F_STAT_HR", Now.ToLongTimeString)
        sx_PutString("F_STAT_OP", mOper)
        sx_Commit()
        sx_Unlock(mPointer1)
        sx_Close()
        xUnpostDoc(xType, Trim(mNumber), xCli)
        ' The lines: status D, out of the stock; the products moved are summed again afterwards.
        Dim xProds As New List(Of String)
        XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & Trim(mNumber))
        Do While Not sx_Eof() AndAlso sx_GetString("A_TYPE") = "2" AndAlso Trim(sx_GetString("A_NUMBER")) = Trim(mNumber)
            sx_Rlock(sx_RecNo())
            If sx_GetString("A_STOCK_TP") = "S" Then
                sx_PutString("A_STOCK_TP", "N")
                If Trim(sx_GetString("A_PRODUCT")) <> "" And Not xProds.Contains(sx_GetString("A_PRODUCT")) Then xProds.Add(sx_GetString("A_PRODUCT"))
            End If
            sx_PutString("A_STATUS", "D")
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        ' Shipping document lines this document invoiced (A_FACTNUM): each rewrite leaves the key,
        ' so the number is sought again until none is left.
        sx_SetOrder(sx_TagArea("PCFMOVJ"))
        Dim xLast As Integer = 0
        Do While sx_Seek(Trim(mNumber)) AndAlso sx_RecNo() <> xLast
            xLast = sx_RecNo()
            sx_Rlock(sx_RecNo())
            sx_PutString("A_FACTNUM", "")
            sx_Commit()
            sx_Unlock(sx_RecNo())
        Loop
        sx_Close()
        For Each p In xProds
            xUpdatePro("Del", p, mType, 0, "", xDate)
        Next
        mStatus = "D"
        xLog("CANCELLED", "CLIENT DOCUMENT", Trim(mNumber), mCliCode, "", "STAT: " & xOld & " -> D", Trim(sMotivo.Text))
        MsgBox(mDocName & " " & Trim(mNumber) & " cancelled", MsgBoxStyle.Information, mSystemName)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
