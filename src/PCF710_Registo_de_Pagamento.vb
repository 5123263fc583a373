Imports Apollo.ApolloAPI

''' <summary>
''' Registers a payment to a supplier: the supplier's open payables (PCFPAY, total - paid - discount
''' not zero) are listed, the amount paid (and discount taken) is entered per document ("Pay all"
''' fills the open amounts), and saving writes one PCFPAG record per document paid under the next
''' payment number (PCFCNF R_PAGNUM), adding the amounts to P_PAID / P_DISCOUNT.
''' </summary>
Public Class PCF710_Registo_de_Pagamento

    Private Sub PCF710_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        pcFillTable(cboMethod, fPCFMET, "", "C_CODE", "C_NAME")
        pcFillTable(cboBank, fPCFBAN, "PCFBAN1", "B_CODE", "B_NAME")
        dtpDate.Value = Today
        txtTotal.ReadOnly = True
        pcCols(gridOpen, "cTp|Type|40", "cDoc|Document|80", "cDat|Date|80", "cVen|Due|80", "nTot|Total|90", "nPag|Paid|90",
               "nAbe|Open|90", "!nPay|Pay|90", "!nDes|Discount|80", "nRec|Rec|10")
        gridOpen.Columns("nRec").Visible = False
    End Sub

    Private xSupplier As String     ' the supplier whose open documents the grid holds

    Private Sub cboSupplier_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.SelectedIndexChanged, cboSupplier.Leave
        ' Leave comes also when the focus only passes through the box (Mono's grid hands it on when
        ' Enter or Tab ends a cell's edit): the same supplier keeps the amounts typed.
        Dim mCod As String = pcCode(cboSupplier.Text)
        If mCod = xSupplier Then Exit Sub
        xSupplier = mCod
        gridOpen.Rows.Clear()
        If mCod = "" Then Exit Sub
        XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY1"))
        sx_Seek(mCod)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("P_ACCOUNT")) = mCod
            Dim t As Double = sx_GetDouble("P_TOTAL"), p As Double = sx_GetDouble("P_PAID"), d As Double = sx_GetDouble("P_DISCOUNT")
            If Math.Round(t - p - d, 2) <> 0 Then
                gridOpen.Rows.Add(sx_GetString("P_TYPE"), Trim(sx_GetString("P_DOCUM")), pcDate("P_DATE").ToShortDateString,
                                  pcDate("P_VENC_DT").ToShortDateString, t, p + d, Math.Round(t - p - d, 2), 0.0, 0.0, sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        xTotal()
    End Sub

    Private Sub gridOpen_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles gridOpen.CellEndEdit
        xTotal()
    End Sub

    Private Sub btnAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAll.Click
        For Each r As DataGridViewRow In gridOpen.Rows
            r.Cells("nPay").Value = dxNum(r.Cells("nAbe").Value) - dxNum(r.Cells("nDes").Value)
        Next
        xTotal()
    End Sub

    Private Sub xTotal()
        Dim s As Double = 0
        For Each r As DataGridViewRow In gridOpen.Rows
            s += dxNum(r.Cells("nPay").Value)
        Next
        txtTotal.Text = Format(s, "###,###,##0.00")
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mCod As String = pcCode(cboSupplier.Text), mName As String = pcSupplierName(mCod)
        If mName Is Nothing Then MsgBox(xLang("Fornecedor não existe", "Supplier does not exist", "Proveedor no existe", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        Dim mRows As New List(Of DataGridViewRow)
        For Each r As DataGridViewRow In gridOpen.Rows
            If dxNum(r.Cells("nPay").Value) <> 0 Or dxNum(r.Cells("nDes").Value) <> 0 Then mRows.Add(r)
        Next
        If mRows.Count = 0 Then MsgBox(xLang("Nada a pagar", "Enter the amount paid on at least one document", "Nada a pagar", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        ' The payment number: next R_PAGNUM of the company record, three letters and five digits
        ' ("PAG00041" gives "PAG00042") as the receipts screens number it.
        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        Dim mLet As String = sx_GetString("R_PAGNUM")
        Dim mPag As String = Mid(mLet, 1, 3) & Mid(CStr(100001 + CInt(Mid(mLet, 4, 5))), 2, 5)
        sx_Rlock(sx_RecNo()) : sx_PutString("R_PAGNUM", mPag) : sx_Commit()
        sx_Close()
        Dim aP = XUSE(fPCFPAY, "RW")
        Dim aG = XUSE(fPCFPAG, "RW")
        For Each r As DataGridViewRow In mRows
            Dim v As Double = dxNum(r.Cells("nPay").Value), d As Double = dxNum(r.Cells("nDes").Value)
            sx_Select(aG)
            sx_AppendBlank()
            sx_PutString("R_TYPE", r.Cells("cTp").Value) : sx_PutString("R_ACCOUNT", mCod) : sx_PutString("R_NAME", mName)
            sx_PutString("R_DOCUM", mPag) : sx_PutString("R_FACTNUM", r.Cells("cDoc").Value)
            sx_PutDateString("R_ENTRY_DT", dtpDate.Value.Date)
            sx_PutString("R_METHOD", pcCode(cboMethod.Text)) : sx_PutString("R_BANK", pcCode(cboBank.Text)) : sx_PutString("R_REF", Trim(txtRef.Text))
            sx_PutDouble("R_VALUE", v) : sx_PutDouble("R_DESCT", d)
            sx_Commit()
            sx_Select(aP)
            sx_Go(CInt(r.Cells("nRec").Value)) : sx_Rlock(sx_RecNo())
            sx_PutDouble("P_PAID", sx_GetDouble("P_PAID") + v)
            sx_PutDouble("P_DISCOUNT", sx_GetDouble("P_DISCOUNT") + d)
            sx_PutDateString("P_DATE_PAY", dtpDate.Value.Date)
            sx_Commit()
        Next
        sx_CloseAll()
        MsgBox(xLang("Pagamento registado: ", "Payment registered: No. ", "Pago registrado: ", "???") & mPag & "  " & txtTotal.Text, MsgBoxStyle.Information)
        mPointer = 0
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
