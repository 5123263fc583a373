Imports Apollo.ApolloAPI

''' <summary>
''' Lines (PCFITE) of quotation mPointer1 with the quotation's totals (xCalcOrcCli). Add opens
''' PCFK24_AddItem; choosing a line puts it in the boxes below the list, where Save Line changes it
''' (a net unit price below the line's cost needs a supervisor, as on adding) and Delete removes it.
''' Header opens PCFK22_OrcHdr_Mod and Spreadsheet PCFK30_Spreadsheet. Operators with read-only
''' quotation rights (mTab3 "RO") only look.
''' </summary>
Public Class PCFK23_ListItems
    ''' <summary>
    ''' Currency and exchange rate of the quotation header, read on load and passed to xCalcItem
    ''' when an edited line is checked.
    ''' </summary>
    Dim mMoedaOrc As String
    Dim mCambioOrc As Double
    ''' <summary>
    ''' Physical PCFITE record of the line shown in the boxes, 0 when there is none. Save Line and
    ''' Delete do nothing at 0.
    ''' </summary>
    Dim mRecLine As Integer

    ''' <summary>Boxes of the chosen line and the PCFITE fields they edit (numbers after the texts).</summary>
    Private Function xBoxes() As Object()
        ' The first four pairs (indices 0 to 7) are text fields and the rest are numeric.
        ' xShowLine and Save Line switch on i < 8, and the number check starts at 8, so a new text
        ' box must go before eQuant.
        Return New Object() {eDesc1, "I_DESC_1", eDesc2, "I_DESC_2", eUn, "I_UN", eObsExt, "I_OBS_EXT",
            eQuant, "I_QUANT", eUnit, "I_UNIT", eDesct1, "I_DESCT", eDesct2, "I_DESCT2", eDesct3, "I_DESCT3",
            eDesct4, "I_DESCT4", eIva, "I_IVA", eCusto, "I_CUSTO"}
    End Function

    Private Sub PCFK23_ListItems_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        mNumber = Trim(sx_GetString("K_ORCAM"))
        mCliCode = sx_GetString("K_CLIENT")
        mCliName = Trim(sx_GetString("K_NAME"))
        mStatus = sx_GetString("K_STATUS")
        mMoedaOrc = sx_GetString("K_MOEDA")
        mCambioOrc = sx_GetDouble("K_CAMBIO")
        sx_Close()
        lTitle.Text = xLang("Orçamento ", "Quotation ", "Oferta ", "Devis ") & mNumber & " - " & mCliName & "  (" & mStatus & " " & xOrcStatusName(mStatus) & ")"
        ' Read-only operators keep Header, which hides its own Save for them, and Return. The
        ' buttons that change lines are disabled.
        Dim mRW As Boolean = (mTab3 <> "RO")
        btnAdd.Enabled = mRW : btnSaveLine.Enabled = mRW : btnDelete.Enabled = mRW : btnSheet.Enabled = mRW
        ' Cleared on each load, so the supervisor check on a price below cost is asked again the
        ' first time in this form.
        mAlreadyAsked = False
        xShowItems()
    End Sub

    Private Sub xShowItems()
        Dim DT As New DataTable("Items")
        For Each c As String In New String() {"Line", "Product", "Description"}
            DT.Columns.Add(c)
        Next
        For Each c As String In New String() {"Qty", "Unit", "Disc1", "Disc2", "Disc3", "Disc4", "VAT", "Net", "Cost"}
            DT.Columns.Add(c, GetType(Double))
        Next
        ' The hidden Recno column keeps the physical record number, so a selected row can be
        ' reread with sx_Go.
        DT.Columns.Add("Recno", GetType(Integer))
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        ' Seeks on the quotation number, then walks while the trimmed I_ORCAM matches, so the
        ' listing stops at the first line of another quotation.
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mNumber
            Dim v(8) As Double
            For i As Integer = 0 To 8
                v(i) = sx_GetDouble(Choose(i + 1, "I_QUANT", "I_UNIT", "I_DESCT", "I_DESCT2", "I_DESCT3", "I_DESCT4", "I_IVA", "I_QUANT", "I_CUSTO"))
            Next
            ' The Net column takes xCalcItem's return, which overwrites v(7). It is worked from
            ' quantity, price, the four discounts, I_IVA_TP, I_IVA and the line's own currency and
            ' rate.
            v(7) = xCalcItem(v(0), v(1), v(2), v(3), v(4), v(5), sx_GetString("I_IVA_TP"), v(6), sx_GetString("I_MOEDA"), sx_GetDouble("I_CAMBIO"))
            ' Lines with I_TYPE "*" get " (alt.)" after the description.
            DT.Rows.Add(sx_GetString("I_LINHA"), Trim(sx_GetString("I_PRODUCT")), Trim(sx_GetString("I_DESC_1")) & IIf(sx_GetString("I_TYPE") = "*", " (alt.)", ""),
                v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.DataSource = DT
        Grid1.Columns("Recno").Visible = False
        Grid1.Columns("Description").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        For Each c As String In New String() {"Qty", "Unit", "Disc1", "Disc2", "Disc3", "Disc4", "VAT", "Net", "Cost"}
            Grid1.Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Unit and Cost follow mDec: with 5, 1.23456 shows all five decimals, otherwise two.
            ' The other numeric columns always use two.
            Grid1.Columns(c).DefaultCellStyle.Format = IIf(c = "Unit" Or c = "Cost", IIf(mDec = 5, "#,##0.00000", "#,##0.00"), "#,##0.00")
        Next
        ' The totals are read from the m-total variables right after xCalcOrcCli runs for this
        ' quotation.
        xCalcOrcCli(mNumber)
        sTotals.Text = xLang("Bruto ", "Gross ", "Bruto ", "Brut ") & Format(mTotGross, "##,###,##0.00") &
            "   " & xLang("Desconto ", "Discount ", "Descuento ", "Remise ") & Format(mTotDesct, "##,###,##0.00") &
            "   " & xLang("Líquido ", "Net ", "Neto ", "Net ") & Format(mTotLiq, "##,###,##0.00") &
            "   " & xLang("IVA ", "VAT ", "IVA ", "TVA ") & Format(mTotIva, "##,###,##0.00") &
            "   Total " & Format(mTotComIva, "##,###,##0.00") &
            "   " & xLang("Custo ", "Cost ", "Coste ", "Coût ") & Format(mTotCusto, "##,###,##0.00") &
            "   " & xLang("Margem ", "Margin ", "Margen ", "Marge ") & Format(mMargem, "##0.0") & "%"
        xShowLine()
    End Sub

    ''' <summary>Puts the chosen line in the boxes (blank when there is none).</summary>
    Private Sub xShowLine()
        ' Reset first, so an empty quotation leaves mRecLine at 0 and the boxes blank.
        mRecLine = 0
        Dim b() As Object = xBoxes()
        For i As Integer = 0 To b.Length - 1 Step 2
            b(i).Text = ""
        Next
        eProduct.Text = ""
        If Grid1.CurrentRow Is Nothing Then Exit Sub
        mRecLine = CInt(Grid1.CurrentRow.Cells("Recno").Value)
        XUSE(fPCFITE, "SHARE")
        sx_Go(mRecLine)
        eProduct.Text = Trim(sx_GetString("I_LINHA")) & " " & Trim(sx_GetString("I_PRODUCT"))
        For i As Integer = 0 To b.Length - 1 Step 2
            If i < 8 Then b(i).Text = Trim(sx_GetString(b(i + 1))) Else b(i).Text = sx_GetDouble(b(i + 1))
        Next
        sx_Close()
    End Sub

    Private Sub Grid1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SelectionChanged
        ' Skips selection events before the grid is bound. xShowItems calls xShowLine itself once
        ' binding is done.
        If Grid1.DataSource IsNot Nothing Then xShowLine()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim f As New PCFK24_AddItem
        f.ShowDialog()
        ' The list is rebuilt after the dialog, since it may have added lines.
        xShowItems()
    End Sub

    Private Sub btnSaveLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLine.Click
        If mRecLine = 0 Then Exit Sub
        Dim b() As Object = xBoxes()
        ' Only the numeric boxes, from index 8 (eQuant) on, are checked. The message names the
        ' field, for example I_DESCT2.
        For i As Integer = 8 To b.Length - 1 Step 2
            If Not IsNumeric(b(i).Text) Then
                MsgBox(xLang("Valor inválido: ", "Not a number: ", "Valor no valido: ", "Valeur invalide: ") & b(i + 1), MsgBoxStyle.Exclamation, mSystemName)
                b(i).Focus()
                Exit Sub
            End If
        Next
        If CDbl(eQuant.Text) < 0 Then
            MsgBox(xLang("Quantidade tem de ser maior ou igual a zero", "The quantity must not be negative", "Cantidad", "Quantité"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' VAT type "+" and the header's currency and rate are passed, not the line's stored ones.
        ' The cost check below reads mUnitAfterDiscount after this call.
        xCalcItem(eQuant.Text, eUnit.Text, eDesct1.Text, eDesct2.Text, eDesct3.Text, eDesct4.Text, "+", eIva.Text, mMoedaOrc, mCambioOrc)
        ' A net price below cost needs a supervisor, as when the line was added (PCFK24_AddItem).
        If mUnitAfterDiscount < CDbl(eCusto.Text) And Not mAlreadyAsked Then
            ' Cleared before the dialog, so the save goes on only if mAutorizado is True when it
            ' closes. mVal1 and mVal2 carry the cost and the net price.
            mAutorizado = False
            mMsg = "Price de Sale inferior ao Preço de Custo"
            mVal1 = CDbl(eCusto.Text) : mVal2 = mUnitAfterDiscount
            Dim p As New PCFSYS_Pede_Password
            p.ShowDialog()
            If Not mAutorizado Then Exit Sub
            ' Once authorised, later saves in this form skip the check until the next load.
            mAlreadyAsked = True
        End If
        XUSE(fPCFITE, "RW")
        sx_Go(mRecLine)
        sx_Rlock(mRecLine)
        For i As Integer = 0 To b.Length - 1 Step 2
            ' Texts are stored as typed and numbers through CDbl, so an edited cost replaces
            ' I_CUSTO too.
            If i < 8 Then sx_PutString(b(i + 1), b(i).Text) Else sx_PutDouble(b(i + 1), CDbl(b(i).Text))
        Next
        Dim mProd As String = sx_GetString("I_PRODUCT")
        sx_Commit()
        sx_Unlock(mRecLine)
        sx_Close()
        xLog("UPDATE", "QUOTATION ITEM", mNumber, mCliCode, mProd, "", "")
        ' xShowItems rebinds the grid and resets the current row. The row index is kept and
        ' restored when the list still has that many rows.
        Dim mRow As Integer = Grid1.CurrentRow.Index
        xShowItems()
        If mRow < Grid1.Rows.Count Then Grid1.CurrentCell = Grid1.Rows(mRow).Cells(1)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If mRecLine = 0 Then Exit Sub
        If MsgBox(xLang("Elimina a linha ", "Delete line ", "Borra la linea ", "Supprimer la ligne ") & eProduct.Text & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFITE, "RW")
        sx_Go(mRecLine)
        sx_Rlock(mRecLine)
        Dim mProd As String = sx_GetString("I_PRODUCT")
        ' Deleted and committed under the record lock before the list is rebuilt.
        sx_Delete()
        sx_Commit()
        sx_Unlock(mRecLine)
        sx_Close()
        xLog("DELETED", "QUOTATION ITEM", mNumber, mCliCode, mProd, "", "")
        xShowItems()
    End Sub

    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click
        Dim f As New PCFK22_OrcHdr_Mod
        f.ShowDialog()
        ' The load handler is rerun instead of xShowItems alone, so currency, rate, status and
        ' title follow the saved header, and the supervisor flag is cleared.
        PCFK23_ListItems_Load(Me, EventArgs.Empty)
    End Sub

    Private Sub btnSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSheet.Click
        Dim f As New PCFK30_Spreadsheet
        f.ShowDialog()
        ' Rebuilt after the spreadsheet closes, as lines may have changed there.
        xShowItems()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
