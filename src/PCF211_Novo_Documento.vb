Imports Apollo.ApolloAPI

''' <summary>
''' New supplier document (purchase invoice, delivery note, credit or debit note) of type mDocTp and
''' stock type mStockTp, set by the PCF280 menu: writes the header in PCFENT and opens its items
''' (PCF220_ListItens) on the new record. PCF212_FctHdr_Mod is the same screen on record mPointer1.
''' </summary>
Public Class PCF211_Novo_Documento

    ''' <summary>"New" here; PCF212_FctHdr_Mod edits the header of record mPointer1.</summary>
    Protected Overridable ReadOnly Property Modo As String
        Get
            ' Load and xSave branch on this value, and PCF212_FctHdr_Mod overrides it with
            ' "Modify", so any other value takes the edit path.
            Return "New"
        End Get
    End Property

    Private Sub PCF211_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        dtpDate.Value = Today
        txtMoeda.Text = "EUR" : txtCambio.Text = "1"
        txtDiv.Text = "0" : txtInsur.Text = "0"
        ' The Items button shows only when editing, because a new header opens its items from
        ' xSave itself.
        btnItems.Visible = (Modo <> "New")
        ' A new document keeps the defaults set above and returns before PCFENT is opened.
        If Modo = "New" Then
            xDefineDocName(mDocTp)
            Me.Text = Me.Text & " - " & mDocName
            Exit Sub
        End If
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        ' Editing replaces the shared mDocTp and mStockTp with the record's own values, so the
        ' title and the later posting use the stored types.
        mDocTp = sx_GetString("F_TYPE") : mStockTp = sx_GetString("F_STOCK_TP")
        pcSetCombo(cboSupplier, sx_GetString("F_CLIENT"))
        txtNumber.Text = Trim(sx_GetString("F_NUMBER"))
        dtpDate.Value = pcDate("F_INV_DT")
        txtMoeda.Text = Trim(sx_GetString("F_MOEDA"))
        txtCambio.Text = sx_GetDouble("F_CAMBIO")
        txtConta.Text = Trim(sx_GetString("F_CONTA"))
        txtGuia.Text = Trim(sx_GetString("F_GUIA"))
        txtDiv.Text = sx_GetDouble("F_DIV")
        txtInsur.Text = sx_GetDouble("F_INSUR")
        txtClass.Text = Trim(sx_GetString("F_CLASS"))
        sx_Close()
        xDefineDocName(mDocTp)
        Me.Text = Me.Text & " - " & mDocName & " " & txtNumber.Text
        ' Supplier and number are changed with PCF230_Muda_Número, not here.
        cboSupplier.Enabled = False : txtNumber.ReadOnly = True
        ' A document dated before the closing date opens with OK disabled, so it can be viewed but
        ' not saved.
        If dtpDate.Value < pcClosed() Then btnOK.Enabled = False
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If xSave() Then Me.Close()
    End Sub

    Private Sub btnItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItems.Click
        ' With OK disabled the items open without saving; otherwise a failed save keeps this form
        ' open.
        If btnOK.Enabled AndAlso Not xSave() Then Exit Sub
        Me.Hide()
        Dim f As New PCF220_ListItens
        f.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>Checks and writes the header; a new one then opens its items.</summary>
    Private Function xSave() As Boolean
        Dim mCod As String = pcCode(cboSupplier.Text), mNum As String = Trim(txtNumber.Text)
        Dim mName As String = pcSupplierName(mCod)
        ' Supplier, number and closing date are checked in that order, and each failure returns
        ' False before PCFENT is opened.
        If mName Is Nothing Then MsgBox(xLang("Fornecedor não existe", "Supplier does not exist", "Proveedor no existe", "???"), MsgBoxStyle.Exclamation) : Return False
        If mNum = "" Then MsgBox(xLang("Indique o número do documento", "Enter the document number", "Indique el número", "???"), MsgBoxStyle.Exclamation) : Return False
        If dtpDate.Value.Date < pcClosed() Then MsgBox(xLang("Período fechado", "Period closed for purchases", "Periodo cerrado", "???"), MsgBoxStyle.Exclamation) : Return False
        ' A zero, negative or unreadable rate becomes 1 before it is written, e.g. "0" is saved as
        ' 1.
        If dxNum(txtCambio.Text) <= 0 Then txtCambio.Text = "1"
        XUSE(fPCFENT, "RW")
        If Modo = "New" Then
            ' Only a new document is checked for duplicates: the loop walks every header with the
            ' same number and rejects only one from the same supplier, so number 100 may exist for
            ' two suppliers.
            sx_SetOrder(sx_TagArea("PCFENT6"))
            sx_Seek(mNum)
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("F_NUMBER")) = mNum
                If Trim(sx_GetString("F_CLIENT")) = mCod Then
                    ' The table is closed before the message, because the early return skips the
                    ' close below.
                    sx_Close()
                    MsgBox(xLang("Documento já existe", "Document already exists for this supplier", "Documento ya existe", "???"), MsgBoxStyle.Exclamation)
                    Return False
                End If
                sx_Skip(1)
            Loop
            sx_AppendBlank()
            ' mPointer1 now points at the new record, so PCF220_ListItens opens on it.
            mPointer1 = sx_RecNo()
            sx_PutString("F_TYPE", mDocTp)
            sx_PutString("F_STOCK_TP", mStockTp)
            sx_PutString("F_CLIENT", mCod)
            sx_PutString("F_NUMBER", mNum)
            sx_PutString("F_STATUS", "A")
            sx_PutString("F_VEND", mOper)
            ' F_ROUND keeps the decimal setting mDec in force when the document is created.
            sx_PutInteger("F_ROUND", mDec)
        Else
            sx_Go(mPointer1)
        End If
        sx_Rlock(mPointer1)
        sx_PutString("F_NAME", mName)
        sx_PutDateString("F_INV_DT", dtpDate.Value.Date)
        ' The planned date F_PREV_DT is reset to the invoice date on every save.
        sx_PutDateString("F_PREV_DT", dtpDate.Value.Date)
        sx_PutString("F_MOEDA", UCase(Trim(txtMoeda.Text)))
        sx_PutDouble("F_CAMBIO", dxNum(txtCambio.Text))
        ' A blank account defaults to the supplier code.
        sx_PutString("F_CONTA", IIf(Trim(txtConta.Text) = "", mCod, Trim(txtConta.Text)))
        sx_PutString("F_GUIA", Trim(txtGuia.Text))
        sx_PutDouble("F_DIV", dxNum(txtDiv.Text))
        sx_PutDouble("F_INSUR", dxNum(txtInsur.Text))
        sx_PutString("F_CLASS", Trim(txtClass.Text))
        sx_Commit()
        sx_Unlock(mPointer1)
        sx_Close()
        ' These shared values are set only after the commit, for the items screen to use.
        mForCode = mCod : mForName = mName : mNumber = mNum
        If Modo <> "New" Then
            ' The lines follow the header's date, currency and rate.
            XUSE(fPCFMOV, "RW")
            sx_SetOrder(sx_TagArea("PCFMOV1"))
            ' The key pads the supplier to 8 characters, e.g. supplier "AB" and number "12" give
            ' "1AB      12", while the loop compares trimmed fields and stops at the first other
            ' document.
            sx_Seek(pcMovKey(mCod, mNum))
            Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "1" AndAlso Trim(sx_GetString("A_CLIENT")) = mCod AndAlso Trim(sx_GetString("A_NUMBER")) = mNum
                sx_Rlock(sx_RecNo())
                sx_PutDateString("A_DATE", dtpDate.Value.Date)
                sx_PutDateString("A_DATE_DOC", dtpDate.Value.Date)
                sx_PutString("A_MOEDA", UCase(Trim(txtMoeda.Text)))
                sx_PutDouble("A_CAMBIO", dxNum(txtCambio.Text))
                sx_Commit()
                sx_Skip(1)
            Loop
            sx_Close()
            XcalcDocForn(mNum)
            xDistribuiCustos()
            ' The Trim test matters because InStr with an empty search string returns 1, which
            ' would post a blank type.
            If InStr("FCD", mDocTp) > 0 AndAlso Trim(mDocTp) <> "" Then xLançaInvoiceSupplier(mCod, mNum)
        Else
            ' A new header hides this form and opens its items modally; True is returned only
            ' after that dialog closes, and btnOK_Click then closes this form.
            Me.Hide()
            Dim f As New PCF220_ListItens
            f.ShowDialog()
        End If
        Return True
    End Function

End Class
