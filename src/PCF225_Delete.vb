Imports Apollo.ApolloAPI

''' <summary>
''' Deletes the supplier document at record mPointer1 of PCFENT with its lines (PCFMOV type "1"),
''' refreshes the stock of its products and removes its payable (PCFPAY) when nothing was paid.
''' </summary>
Public Class PCF225_Delete

    ''' <summary>
    ''' Both values are stored trimmed, so every later comparison also trims the table field before
    ''' matching it.
    ''' </summary>
    Dim mCod, mNum, mTp As String
    ''' <summary>
    ''' Read once on load, then used both for the closed-period check and as the date passed to each
    ''' stock refresh.
    ''' </summary>
    Dim mDt As Date

    Private Sub PCF225_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        mCod = Trim(sx_GetString("F_CLIENT")) : mNum = Trim(sx_GetString("F_NUMBER")) : mTp = sx_GetString("F_TYPE")
        mDt = pcDate("F_INV_DT")
        txtSupplier.Text = mCod & " - " & Trim(sx_GetString("F_NAME"))
        txtNumber.Text = mNum
        xDefineDocName(mTp)
        txtType.Text = mDocName
        txtDate.Text = mDt.ToShortDateString
        txtTotal.Text = Format(sx_GetDouble("F_TOTLIQ"), "###,###,##0.00")
        sx_Close()
        pcCols(gridLines, "cLin|Line|40", "cPro|Product|100", "cDes|Description|220", "nQty|Quantity|70", "nUni|Unit|80")
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek(pcMovKey(mCod, mNum))
        ' Eof is tested first and AndAlso stops at the first false test, so the key fields are not
        ' read once the table is at its end. The loop stops when the index leaves this supplier's
        ' type "1" lines for this number.
        Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "1" AndAlso Trim(sx_GetString("A_CLIENT")) = mCod AndAlso Trim(sx_GetString("A_NUMBER")) = mNum
            gridLines.Rows.Add(sx_GetString("A_LINHA"), sx_GetString("A_PRODUCT"), Trim(sx_GetString("A_DESC_1")), sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"))
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Documents dated before pcClosed() are refused before any table is opened or changed.
        If mDt < pcClosed() Then MsgBox(xLang("Período fechado", "Period closed for purchases", "Periodo cerrado", "???"), MsgBoxStyle.Critical) : Exit Sub
        ' A payable with payments keeps the document: the payments must be deleted first.
        Dim mPayRec As Integer = 0
        XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY4"))
        sx_Seek(mNum)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("P_DOCUM")) = mNum
            ' Only payables of type "F" whose account is this supplier count. Other rows with the
            ' same document number are skipped.
            If Trim(sx_GetString("P_ACCOUNT")) = mCod AndAlso sx_GetString("P_TYPE") = "F" Then
                If sx_GetDouble("P_PAID") <> 0 Then
                    ' The table is closed here because Exit Sub skips the close after the loop.
                    sx_Close()
                    MsgBox(xLang("Documento com pagamentos", "The document has payments: delete them first", "Documento con pagos", "???"), MsgBoxStyle.Critical)
                    Exit Sub
                End If
                ' If several rows match, the last one found is kept. A value of 0 means no payable
                ' was found, so the PCFPAY delete below is skipped.
                mPayRec = sx_RecNo()
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        If MsgBox(xLang("Confirma eliminação?", "Delete this document and its lines?", "¿Confirma?", "???"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        ' Each product code is kept once, so stock is refreshed once per product. Example: lines
        ' for A, B and A give the list A, B.
        Dim mProds As New List(Of String), mRecs As New List(Of Integer)
        XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek(pcMovKey(mCod, mNum))
        Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "1" AndAlso Trim(sx_GetString("A_CLIENT")) = mCod AndAlso Trim(sx_GetString("A_NUMBER")) = mNum
            If Not mProds.Contains(Trim(sx_GetString("A_PRODUCT"))) Then mProds.Add(Trim(sx_GetString("A_PRODUCT")))
            ' Record numbers are collected during the scan and deleted only after it ends, so the
            ' loop's Skip never moves through rows as they are removed.
            mRecs.Add(sx_RecNo())
            sx_Skip(1)
        Loop
        For Each r As Integer In mRecs
            sx_Go(r) : sx_Rlock(r) : sx_Delete() : sx_Commit()
        Next
        sx_Close()
        If mPayRec > 0 Then
            XUSE(fPCFPAY, "RW")
            sx_Go(mPayRec) : sx_Rlock(mPayRec) : sx_Delete() : sx_Commit()
            sx_Close()
        End If
        ' The header is deleted after its lines and payable.
        XUSE(fPCFENT, "RW")
        sx_Go(mPointer1) : sx_Rlock(mPointer1) : sx_Delete() : sx_Commit()
        sx_Close()
        ' Stock is refreshed only after every delete has been committed, using quantity 0 and a
        ' blank location.
        For Each p As String In mProds
            xUpdatePro("Del", p, mTp, 0, "", mDt)
        Next
        mPointer = 0
        MsgBox(xLang("Documento eliminado", "Document deleted", "Documento eliminado", "???"), MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
