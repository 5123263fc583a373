Imports Apollo.ApolloAPI

''' <summary>
''' Generates supplier orders: "Suggest" lists the products whose stock plus pending supplier order
''' lines is below their minimum (P_STK_MIN), with the quantity missing and the supplier of their
''' last purchase; "Generate" writes one pending order (PCFENC/PCFEIT) per supplier with the
''' quantities left in the grid.
''' </summary>
Public Class PCFF50_Gera_Encomenda

    Private Sub PCFF50_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpDate.Value = Today
        ' Generate reads cPro, cDes, nQty, cFor and nUni back from these cells by name, so these
        ' column names must stay as they are.
        pcCols(gridSug, "cPro|Product|100", "cDes|Description|200", "nStk|Stock|70", "nEnc|On order|70", "nMin|Minimum|70",
               "!nQty|To order|70", "!cFor|Supplier|70", "nUni|Last price|80")
    End Sub

    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Me.Cursor = Cursors.WaitCursor
        gridSug.Rows.Clear()
        ' mEnc maps each product code to the quantity still expected from pending lines. That
        ' quantity is ordered minus delivered, summed over every line with status A.
        Dim mEnc As New Dictionary(Of String, Double)
        XUSE(fPCFEIT, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Only status A lines count; a closed line adds nothing even if it was not fully
            ' delivered.
            If sx_GetString("I_STATUS") = "A" Then
                Dim p As String = Trim(sx_GetString("I_PRODUCT"))
                If Not mEnc.ContainsKey(p) Then mEnc(p) = 0
                ' For example, a line ordered 10 with 4 delivered adds 6 to its product.
                mEnc(p) += sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE")
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' Both files stay open at once. aP and aM are their areas, and sx_Select switches between
        ' them; movements use PCFMOV3 so they can be sought by product.
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim aM = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        sx_Select(aP)
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim p As String = Trim(sx_GetString("P_PRODUCT")), mMin As Double = sx_GetDouble("P_STK_MIN")
            ' Stock is initial stock plus movement quantity. e1 is 0 for a product with no pending
            ' lines.
            Dim mStk As Double = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA"), e1 As Double = If(mEnc.ContainsKey(p), mEnc(p), 0)
            ' Products with a minimum of 0 or less are never suggested. For example, minimum 20,
            ' stock 5 and 8 on order gives 13 < 20, so the product is listed.
            If mMin > 0 AndAlso mStk + e1 < mMin Then
                Dim mDesc As String = Trim(sx_GetString("P_NAME")), mPrc As Double = sx_GetDouble("P_LAST_PRC")
                ' When the last purchase price is zero, the product's cost is used instead.
                If mPrc = 0 Then mPrc = sx_GetDouble("P_CUSTO")
                ' The supplier of the product's last purchase (lines in product and date order).
                Dim mFor As String = ""
                sx_Select(aM)
                sx_Seek(p)
                Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("A_PRODUCT")) = p
                    ' Each type 1 movement overwrites mFor, so the last one in PCFMOV3 order wins.
                    ' With none, mFor stays empty, and Generate then rejects the row unless its
                    ' quantity is cleared.
                    If sx_GetString("A_TYPE") = "1" Then mFor = Trim(sx_GetString("A_CLIENT"))
                    sx_Skip(1)
                Loop
                ' The quantity to order fills the gap to the minimum, which the test above makes
                ' positive. In the example, 20 − 5 − 8 = 7.
                gridSug.Rows.Add(p, mDesc, mStk, e1, mMin, mMin - mStk - e1, mFor, mPrc)
                ' The product area is selected again so the loop's sx_Skip moves through products,
                ' not movements.
                sx_Select(aP)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Me.Cursor = Cursors.Default
        If gridSug.Rows.Count = 0 Then MsgBox(xLang("Nada a encomendar", "No product is below its minimum", "Nada a pedir", "???"), MsgBoxStyle.Information)
    End Sub

    Private Sub btnGera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGera.Click
        ' A SortedDictionary groups the rows by supplier code, so orders are numbered and created
        ' in supplier code order.
        Dim mPorFor As New SortedDictionary(Of String, List(Of DataGridViewRow))
        For Each r As DataGridViewRow In gridSug.Rows
            Dim f As String = Trim(CStr(r.Cells("cFor").Value))
            ' Rows with a quantity of zero or less are skipped before the supplier check, so they
            ' need no valid supplier.
            If dxNum(r.Cells("nQty").Value) <= 0 Then Continue For
            ' One remaining row with an unknown supplier stops the whole run before anything is
            ' written.
            If pcSupplierName(f) Is Nothing Then MsgBox(xLang("Produto sem fornecedor: ", "No valid supplier for product ", "Producto sin proveedor: ", "???") & r.Cells("cPro").Value, MsgBoxStyle.Exclamation) : Exit Sub
            If Not mPorFor.ContainsKey(f) Then mPorFor(f) = New List(Of DataGridViewRow)
            mPorFor(f).Add(r)
        Next
        ' With every quantity cleared, nothing is asked and nothing is written.
        If mPorFor.Count = 0 Then Exit Sub
        If MsgBox(xLang("Gera encomendas para ", "Generate orders for ", "Genera pedidos para ", "???") & mPorFor.Count & xLang(" fornecedores?", " suppliers?", " proveedores?", "???"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        Dim mList As String = ""
        For Each kv In mPorFor
            ' A new number is taken for each supplier just before its header is appended. The date
            ' comes from the picker without its time part.
            Dim mNum As String = pcNextNumber(fPCFENC, "E_NUMBER"), d As Date = dtpDate.Value.Date
            XUSE(fPCFENC, "RW")
            sx_AppendBlank()
            sx_PutString("E_NUMBER", mNum) : sx_PutString("E_SUPPLIER", kv.Key) : sx_PutString("E_NAME", pcSupplierName(kv.Key))
            ' The expected date is the order date plus 30 days, matching the term of 30 stored
            ' beside it.
            sx_PutDateString("E_DATE", d) : sx_PutDateString("E_PREVISTA", d.AddDays(30)) : sx_PutInteger("E_PRAZO", 30)
            ' New orders are pending (status A) in EUR at rate 1; their lines get the same values.
            sx_PutString("E_STATUS", "A") : sx_PutString("E_VEND", mOper) : sx_PutString("E_MOEDA", "EUR") : sx_PutDouble("E_CAMBIO", 1)
            sx_PutString("E_TAXA", "C") : sx_PutInteger("E_ROUND", mDec) : sx_PutString("E_LOCAL", Trim(mArmazemDefeito))
            sx_PutString("E_OBS_1", "Generated " & Today.ToShortDateString)
            sx_Commit() : sx_Close()
            ' The product file is opened only to copy each product's unit and VAT into its line.
            Dim aP = XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            Dim aI = XUSE(fPCFEIT, "RW")
            ' Lines are numbered from 1 within each order and written as three digits: 1 gives
            ' "001" and 12 gives "012".
            Dim n As Integer = 1
            For Each r As DataGridViewRow In kv.Value
                sx_Select(aP)
                sx_Seek(CStr(r.Cells("cPro").Value))
                ' The product values are read into v while the product area is selected, because
                ' the sx_Get calls read the selected area.
                Dim v() As Object = {sx_GetString("P_UN"), sx_GetDouble("P_IVA"), sx_GetString("P_IVA_TP")}
                sx_Select(aI)
                sx_AppendBlank()
                sx_PutString("I_NUMBER", mNum) : sx_PutString("I_SUPPLIER", kv.Key) : sx_PutString("I_LINHA", Format(n, "000"))
                sx_PutString("I_PRODUCT", r.Cells("cPro").Value) : sx_PutString("I_DESC_1", r.Cells("cDes").Value)
                sx_PutDouble("I_QUANT", dxNum(r.Cells("nQty").Value)) : sx_PutDouble("I_UNIT", dxNum(r.Cells("nUni").Value))
                ' The grid's last price is stored as both the unit price and the cost.
                sx_PutDouble("I_CUSTO", dxNum(r.Cells("nUni").Value)) : sx_PutString("I_UN", v(0)) : sx_PutDouble("I_IVA", v(1))
                sx_PutString("I_IVA_TP", v(2)) : sx_PutDateString("I_DATE", d) : sx_PutDateString("I_PREVISTA", d.AddDays(30))
                sx_PutInteger("I_PRAZO", 30) : sx_PutString("I_STATUS", "A") : sx_PutString("I_FLAG", "C") : sx_PutString("I_TAXA", "C")
                sx_PutString("I_MOEDA", "EUR") : sx_PutDouble("I_CAMBIO", 1) : sx_PutString("I_VEND", mOper)
                sx_PutString("I_LOCAL", Trim(mArmazemDefeito)) : sx_PutInteger("I_ROUND", mDec)
                sx_Commit()
                n += 1
            Next
            ' Both areas are closed before xCalcEncFor, which is given the new order by number.
            sx_CloseAll()
            xCalcEncFor(mNum)
            ' mList collects one line per order, number then supplier, for the final message.
            mList = mList & mNum & " " & kv.Key & vbCrLf
        Next
        MsgBox(xLang("Encomendas geradas:", "Orders generated:", "Pedidos generados:", "???") & vbCrLf & mList, MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
