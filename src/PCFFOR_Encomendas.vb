' Lists one supplier's order lines from PCFEIT in a grid, totals the net value of the open ones
' and shows the full detail of whichever line is selected. On load the supplier at record
' mPointerP2 of PCFFOR is read into zFornCode and zFornName, and xShowEncs then fills dataTable1
' and binds it to UltraGrid1. Selecting a row goes back to PCFEIT through the record number kept
' in the Recno column and recalculates the line with xCalcItem. Previous and Next move mPointerP2
' through PCFFOR and rebuild the list. Printing creates a temporary DBF with xCriaTempFile, fills
' it with xExtraiDados using the filter in mPrtFilter, and then opens the report dialog.
Imports System.IO
Imports Apollo

Public Class PCFFOR_Encomendas

    ''' <summary>
    ''' Backing table for UltraGrid1. Its columns are created once on load, and xShowEncs clears and
    ''' refills it on every refresh, so its column names must match those used there and in
    ''' UltraGrid1_InitializeLayout.
    ''' </summary>
    Private dataTable1 As New DataTable("Orders")
    Private mMsg As String
    ''' <summary>
    ''' Path of the temporary report table without its extension. btnPrint_Click sets it before
    ''' xCriaTempFile and xExtraiDados, and xExtraiDados reads this field rather than a parameter.
    ''' </summary>
    Private w_file As String
    ''' <summary>
    ''' VAT type code of the current line, read from I_IVA_TP and passed to xCalcItem.
    ''' </summary>
    Private mIvaTp As String

    Private Sub PCFFOR_Encomendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(mLang)

        ' The columns are untyped, so every cell holds text that xShowEncs has already formatted.
        ' The columns must exist before xShowEncs runs, because rows are filled by column name.
        dataTable1.Columns.Add("EncNum")
        dataTable1.Columns.Add("Stat")
        dataTable1.Columns.Add("Product")
        dataTable1.Columns.Add("ProdName")
        dataTable1.Columns.Add("DateEnc")
        dataTable1.Columns.Add("DatePrev")
        dataTable1.Columns.Add("Pack")
        dataTable1.Columns.Add("QuantEnc")
        dataTable1.Columns.Add("QuantEnt")
        dataTable1.Columns.Add("Unit")
        dataTable1.Columns.Add("Atrazo")
        dataTable1.Columns.Add("Missing")
        dataTable1.Columns.Add("Net")
        dataTable1.Columns.Add("Recno")

        ' mPointerP2 holds the record number of the supplier to show. The table is opened only
        ' long enough to read the code and name, then closed.
        XUSE(fPCFFOR, "SHARE")
        ApolloAPI.sx_Go(mPointerP2)
        zFornCode = ApolloAPI.sx_GetString("F_SUPPLIER")
        zFornName = ApolloAPI.sx_GetString("F_NAME")
        ApolloAPI.sx_Close()

        NicePanel6.HeaderText = Trim(zFornCode) + " - " + Trim(zFornName)
        ' If this changes rb1's state, rb1_CheckedChanged runs xShowEncs once before the explicit
        ' call below.
        rb1.Checked = True

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        xShowEncs()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for zFornCode. It scans PCFEIT from the supplier's first line, filters by
    ''' packaging, prices each line with xCalcItem and adds the net values of status "A" lines to
    ''' the pending total. Setting the first row active afterwards fills the detail panel.
    ''' </summary>
    Function xShowEncs()
        Cursor.Current = Cursors.WaitCursor
        dataTable1.Clear()

        XUSE(fPCFEIT, "SHARE")
        ' With sAll unchecked, the scan uses tag PCFEIT7 and seeks "A" plus the supplier code, so
        ' it starts at the supplier's first line with status "A". With sAll checked, PCFEITB is
        ' sought by supplier code alone.
        If Not sAll.Checked Then
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEIT7"))
            ApolloAPI.sx_Seek("A" & zFornCode)
        Else
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEITB"))
            ApolloAPI.sx_Seek(zFornCode)
        End If
        Dim BalPend = 0
        ' The scan stops at end of file or at the first record whose I_SUPPLIER differs from
        ' zFornCode.
        Do While ApolloAPI.sx_GetString("I_SUPPLIER") = zFornCode And Not ApolloAPI.sx_Eof()
            ' Lines with a blank product code are skipped and never reach the grid.
            If Trim(ApolloAPI.sx_GetString("I_PRODUCT")) <> "" Then
                Dim mLine As DataRow = dataTable1.NewRow()
                mStatus = ApolloAPI.sx_GetString("I_STATUS")
                Dim mPack = ApolloAPI.sx_GetString("I_Pack")
                Dim mNext = False

                ' Packaging filter based on the first character of I_Pack: rb2 keeps "B", rb3
                ' keeps "P", rb4 keeps "R", and rb1 keeps every line.
                If rb1.Checked = True Then
                    mNext = True
                ElseIf rb2.Checked = True Then
                    If Mid(mPack, 1, 1) = "B" Then mNext = True
                ElseIf rb3.Checked = True Then
                    If Mid(mPack, 1, 1) = "P" Then mNext = True
                ElseIf rb4.Checked = True Then
                    If Mid(mPack, 1, 1) = "R" Then mNext = True
                End If

                If mNext = True Then
                    mQuant = ApolloAPI.sx_GetDouble("I_QUANT")
                    Dim mDelivered = ApolloAPI.sx_GetDouble("I_Delivered")
                    Dim mMissing = mQuant - mDelivered
                    Dim mDate = xx_GetDateString("I_DATE")
                    Dim mDatePrev
                    ' A scheduled date whose first two characters are blank is treated as no date,
                    ' and mNodate is used in its place for the delay calculation.
                    If Mid(ApolloAPI.sx_GetString("I_PREVISTA"), 1, 2) = Space(2) Then
                        mDatePrev = mNodate
                    Else
                        mDatePrev = xx_GetDateString("I_PREVISTA")
                    End If
                    ' Days from the order date to the scheduled date. An order on day 1 scheduled
                    ' for day 11 gives 10, and a scheduled date before the order date gives a
                    ' negative number.
                    Dim mAtrazo = DateDiff(DateInterval.Day, mDate, mDatePrev)

                    mUnit = ApolloAPI.sx_GetDouble("I_UNIT")
                    mDesct1 = ApolloAPI.sx_GetDouble("I_DESCT")
                    mDesct2 = ApolloAPI.sx_GetDouble("I_DESCT2")
                    mDesct3 = ApolloAPI.sx_GetDouble("I_DESCT3")
                    mDesct4 = ApolloAPI.sx_GetDouble("I_DESCT4")
                    mIvaTp = ApolloAPI.sx_GetString("I_IVA_TP")
                    mTaxaIva = ApolloAPI.sx_GetDouble("I_IVA")
                    mMoeda = ApolloAPI.sx_GetString("I_MOEDA")
                    mCambio = ApolloAPI.sx_GetDouble("I_CAMBIO")
                    ' xCalcItem leaves its results in shared variables. This method reads mLiq and
                    ' mUnitAfterDiscount from it, so both refer to the line just read.
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                    ' Only lines with status "A" count toward the pending total. When sAll shows
                    ' every line, other statuses appear in the grid but add nothing.
                    If mStatus = "A" Then
                        BalPend += mLiq
                    End If
                    ' For one specific mContrib value, the discounted unit price is shown
                    ' multiplied by 1000, with two decimals (see the format choice below).
                    If Trim(mContrib) = "502884347" Then
                        mUnitAfterDiscount = mUnitAfterDiscount * 1000
                    End If

                    mLine("EncNum") = ApolloAPI.sx_GetString("I_NUMBER")
                    mLine("Stat") = mStatus
                    mLine("Product") = ApolloAPI.sx_GetString("I_PRODUCT")
                    mLine("ProdName") = ApolloAPI.sx_GetString("I_DESC_1")
                    mLine("DateEnc") = xx_GetDateString("I_DATE")
                    ' Unlike mDatePrev above, this column shows the stored scheduled date as it
                    ' is, even when it is blank.
                    mLine("DatePrev") = xx_GetDateString("I_PREVISTA")
                    mLine("Pack") = ApolloAPI.sx_GetString("I_Pack")
                    ' The "###" pattern shows a zero quantity as empty text, while the delivered
                    ' and missing columns use "##0" and show 0.
                    mLine("QuantEnc") = Format(mQuant, "###,###,###")
                    mLine("QuantEnt") = Format(mDelivered, "###,###,##0")
                    mLine("Missing") = Format(mMissing, "###,###,##0")
                    mLine("Atrazo") = Format(mAtrazo, "##,###")
                    ' mDec chooses between two and five decimals for the unit price. The special
                    ' mContrib case always gets two, because its price was scaled by 1000 above.
                    If mDec = 2 Or Trim(mContrib) = "502884347" Then
                        mLine("Unit") = Format(mUnitAfterDiscount, "##,###,##0.00")
                    Else
                        mLine("Unit") = Format(mUnitAfterDiscount, "###,##0.00000")
                    End If
                    mLine("Net") = Format(mLiq, "###,###,##0.00")
                    ' The record number is what UltraGrid1_AfterRowActivate uses to reopen the
                    ' line.
                    mLine("Recno") = ApolloAPI.sx_RecNo()

                    dataTable1.Rows.Add(mLine)
                End If
            End If
            ' The skip happens for every record, including skipped or filtered ones, so the loop
            ' always advances.
            ApolloAPI.sx_Skip(1)

            ' When only open lines are listed, the first record after the skip whose status is not
            ' "A" ends the scan. GoBottom followed by Skip(1) moves past the last record, so
            ' sx_Eof becomes true and the loop exits.
            If Not sAll.Checked Then
                If ApolloAPI.sx_GetString("I_STATUS") <> "A" Then
                    ApolloAPI.sx_GoBottom()
                    ApolloAPI.sx_Skip(1)
                End If
            End If
        Loop

        ' Closes every open work area, so nothing from this scan stays positioned for later
        ' handlers.
        ApolloAPI.sx_CloseAll()

        ' The pending total is shown with a euro sign. It is zero when no status "A" line passed
        ' the filter.
        sTotPend.Text = Format(BalPend, "###,###,##0.00 €")
        ' Binding the table fires UltraGrid1_InitializeLayout. Making row 0 active then fills the
        ' detail panel through UltraGrid1_AfterRowActivate, which does not happen when the grid is
        ' empty.
        UltraGrid1.DataSource = dataTable1
        If UltraGrid1.Rows.Count > 0 Then
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If
        Cursor.Current = Cursors.Default
        Return True
    End Function

    Private Sub PCFENC_Encomendas_de_Suppliers_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form by disposing it.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        btnReturn.Enabled = False
        Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFFOR, "SHARE")

        ' mSeqP selects the PCFFOR index that defines "previous", so moving follows the same order
        ' as the supplier list. Any other value keeps the table's default order.
        Select Case mSeqP
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR3"))
        End Select
        ' Position on the current supplier, then step back one record in the chosen order.
        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(-1)
        ' At the first supplier the table is closed, a message is shown, and the current supplier
        ' and grid stay as they are.
        If ApolloAPI.sx_Bof() Then
            ApolloAPI.sx_Close()
            MsgBox(xLang("Beginning of File", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The new position is saved in mPointerP2, so later Next and Previous clicks and the
        ' reload below start from it.
        mPointerP2 = ApolloAPI.sx_RecNo()
        ApolloAPI.sx_Close()

        XUSE(fPCFFOR, "SHARE")
        ApolloAPI.sx_Go(mPointerP2)
        zFornCode = ApolloAPI.sx_GetString("F_SUPPLIER")
        zFornName = ApolloAPI.sx_GetString("F_NAME")
        ApolloAPI.sx_Close()

        ' The detail panel is cleared first, because if the new supplier has no lines, no row
        ' becomes active and the previous line's details would otherwise remain.
        xClearData()

        NicePanel6.HeaderText = Trim(zFornCode) + " - " + Trim(zFornName)
        xShowEncs()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFFOR, "SHARE")

        ' Mirrors btnPrev_Click, but steps forward one record and stops with a message at end of
        ' file.
        Select Case mSeqP
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR3"))
        End Select
        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(1)
        ' At the last supplier the current supplier and grid are left unchanged.
        If ApolloAPI.sx_Eof Then
            ApolloAPI.sx_Close()
            MsgBox(xLang("End of File", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerP2 = ApolloAPI.sx_RecNo()
        ApolloAPI.sx_Close()

        XUSE(fPCFFOR, "SHARE")
        ApolloAPI.sx_Go(mPointerP2)
        zFornCode = ApolloAPI.sx_GetString("F_SUPPLIER")
        zFornName = ApolloAPI.sx_GetString("F_NAME")
        ApolloAPI.sx_Close()

        xClearData()

        NicePanel6.HeaderText = Trim(zFornCode) + " - " + Trim(zFornName)
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Reopens the selected line by its stored record number, reruns xCalcItem so that mLiq,
    ''' mIvaAmt and mValComIva describe this line, and then fills the detail controls.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        If UltraGrid1.Rows.Count > 0 Then
            mEitRec = UltraGrid1.ActiveRow.Cells("Recno").Value
            XUSE(fPCFEIT, "SHARE")
            ApolloAPI.sx_Go(mEitRec)
            Dim zEncCode = ApolloAPI.sx_GetString("I_NUMBER")
            ' zFornCode is overwritten with the supplier stored on the line itself.
            zFornCode = ApolloAPI.sx_GetString("I_SUPPLIER")
            mStatus = ApolloAPI.sx_GetString("I_STATUS")
            mProduct = ApolloAPI.sx_GetString("I_PRODUCT")
            mQuant = ApolloAPI.sx_GetDouble("I_QUANT")
            mUnit = ApolloAPI.sx_GetDouble("I_UNIT")
            mDesct1 = ApolloAPI.sx_GetDouble("I_DESCT")
            mDesct2 = ApolloAPI.sx_GetDouble("I_DESCT2")
            mDesct3 = ApolloAPI.sx_GetDouble("I_DESCT3")
            mDesct4 = ApolloAPI.sx_GetDouble("I_DESCT4")
            mIvaTp = ApolloAPI.sx_GetString("I_IVA_TP")
            mTaxaIva = ApolloAPI.sx_GetDouble("I_IVA")
            mMoeda = ApolloAPI.sx_GetString("I_MOEDA")
            mCambio = ApolloAPI.sx_GetDouble("I_CAMBIO")
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

            NicePanel1.HeaderText = Trim(ApolloAPI.sx_GetString("I_PRODUCT")) + " - " + Trim(ApolloAPI.sx_GetString("I_DESC_1"))
            sProduct.Text = mProduct
            sDesc1.Text = ApolloAPI.sx_GetString("I_DESC_1")
            sDesc2.Text = ApolloAPI.sx_GetString("I_DESC_2")
            sDesc3.Text = ApolloAPI.sx_GetString("I_DESC_3")
            sDesc4.Text = ApolloAPI.sx_GetString("I_DESC_4")
            sQuant.Text = mQuant
            sUn.Text = ApolloAPI.sx_GetString("I_UN")
            sPack.Text = ApolloAPI.sx_GetString("I_Pack")
            Dim mPreco As Double
            ' Effective net price per unit is mLiq divided by the quantity. For example, mLiq 150
            ' over 300 units gives 0.5, and a zero quantity shows 0 instead of dividing.
            If mQuant <> 0 Then mPreco = mLiq / mQuant Else mPreco = 0
            ' Lines flagged "K" show both prices per thousand units. A unit price of 0.012 is
            ' displayed as 12.00, and mDec is ignored in that case.
            If ApolloAPI.sx_GetString("I_KM") = "K" Then
                sKm.Checked = True
                sUnit.Text = Format(mUnit * 1000, "###,###,##0.00")
                sUnit2.Text = Format(mPreco * 1000, "###,###,##0.00")
            Else
                sKm.Checked = False
                If mDec = 2 Then
                    sUnit.Text = Format(mUnit, "###,###,##0.00")
                    sUnit2.Text = Format(mPreco, "###,###,##0.00")
                Else
                    sUnit.Text = Format(mUnit, "###,###,##0.00000")
                    sUnit2.Text = Format(mPreco, "###,###,##0.00000")
                End If
            End If
            sDesct1.Text = mDesct1
            sDesct2.Text = mDesct2
            sDesct3.Text = mDesct3
            sDesct4.Text = mDesct4
            sTaxaIVA.Text = mTaxaIva
            sTaxaIVA.Text = ApolloAPI.sx_GetDouble("I_IVA")
            If ApolloAPI.sx_GetString("I_IVA_TP") = "-" Then
                sIvaTp.Checked = True
            Else
                sIvaTp.Checked = False
            End If
            sRemarks.Text = ApolloAPI.sx_GetString("I_REMARKS")
            sDoc.Text = ApolloAPI.sx_GetString("I_DOC")
            sDocDt.Text = xx_GetDateString("I_DOC_DT")
            sEncDt.Text = xx_GetDateString("I_DATE")
            sPrevDt.Text = xx_GetDateString("I_PREVISTA")
            Dim mDelivered = Format(ApolloAPI.sx_GetDouble("I_Delivered"), "###,###,##0")
            sDelivered.Text = mDelivered
            Dim mMissing = mQuant - mDelivered
            sMissing.Text = Format(mMissing, "###,###,##0")
            sLiq.Text = Format(mLiq, "###,###,##0.00")
            sIVAValue.Text = Format(mIvaAmt, "###,###,##0.00")
            sTotal.Text = Format(mValComIva, "###,###,##0.00")
            ' mEitRec is left pointing at the record just shown.
            mEitRec = ApolloAPI.sx_RecNo()
            ApolloAPI.sx_Close()
        End If
    End Sub

    ''' <summary>
    ''' Resets every detail control. Numeric fields are set to 0 rather than to empty text. Called
    ''' when the supplier changes, before the grid is rebuilt.
    ''' </summary>
    Function xClearData()
        NicePanel1.HeaderText = ""
        sProduct.Text = ""
        sDesc1.Text = ""
        sDesc2.Text = ""
        sDesc3.Text = ""
        sDesc4.Text = ""
        sQuant.Text = 0
        sUn.Text = ""
        sPack.Text = ""

        sUnit.Text = 0
        sKm.Checked = False

        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sTaxaIVA.Text = 0
        sTaxaIVA.Text = 0
        sIvaTp.Checked = False

        sRemarks.Text = ""
        sDoc.Text = ""
        sDocDt.Text = ""
        sEncDt.Text = ""
        sPrevDt.Text = ""

        sDelivered.Text = 0
        sMissing.Text = 0

        sLiq.Text = 0
        sIVAValue.Text = 0
        sTotal.Text = 0

        Return True
    End Function

    ''' <summary>
    ''' Switching between open-only and all lines reruns the scan, which selects the other index and
    ''' start key.
    ''' </summary>
    Private Sub sAll_CheckedChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAll.CheckedChanged
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Sets captions for language "e" or "s". Any other mLang value leaves the designer's captions
    ''' in place.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Me.Text = "RobotNet - Client Orders"
            lQuant.Text = "Quantity"
            lPack.Text = "Packaging"
            lUnit.Text = "Units"
            lPrUnit.Text = "Unit Price"
            lDesct.Text = "Discounts"
            lTaxaIva.Text = "VAT Rate"
            lNotes.Text = "Notes"
            lLiq.Text = "Net Price"
            lDataEnc.Text = "Order Date"
            lDataPrev.Text = "Sched Date"
            lDelivered.Text = "Delivered"
            lMissing.Text = "Missing"
            lInv.Text = "Invoice/S.D."
            lDocDate.Text = "Date"
            lTot1.Text = "Total w/o VAT"
            lTotIva.Text = "VAT Total"
            lTot2.Text = "Total with VAT"
            lTotPend.Text = "Outstanding Total"
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Pedidos de Proovedores"
            lQuant.Text = "Quantity"
            lPack.Text = "Packge"
            lUnit.Text = "Units"
            lPrUnit.Text = "Precio Unit"
            lDesct.Text = "Descuentos"
            lTaxaIva.Text = "Tax Rate"
            lNotes.Text = "Remarks"
            lLiq.Text = "Precio Liq"
            lDataEnc.Text = "Fecha Request"
            lDataPrev.Text = "Prevision"
            lDelivered.Text = "Delivered"
            lMissing.Text = "Missing"
            lInv.Text = "Invoice/GR"
            lDocDate.Text = "Fecha"
            lTot1.Text = "Total sin IVA"
            lTotIva.Text = "Total de IVA"
            lTot2.Text = "Total con IVA"
            lTotPend.Text = "Total Pendiente"
        End If
        Return True
    End Function

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' The button is disabled and this form is disposed before the supplier card opens modally,
        ' so this list is not returned to afterwards.
        btnFicha.Enabled = False
        Dispose()
        Dim f2 As New PCFFOR_Ficha_Supplier
        f2.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The filter is written in xBase expression syntax for sx_Query. It keeps lines with
        ' quantity still outstanding for this supplier, and the code is cut to 8 characters, the
        ' width of CLIENTE in the temporary table.
        mPrtFilter = "I_QUANT-I_Delivered > 0"
        mPrtFilter = mPrtFilter & ".AND. I_SUPPLIER = '" & Mid(zFornCode, 1, 8) & "'"
        mRepName = "Pending Orders"

        ' The temporary table must be created before xExtraiDados runs, because extraction opens
        ' it by this path.
        w_file = mTempFolder & "T0000L33"
        xCriaTempFile(w_file)
        xExtraiDados()

        mReport = mPath8 & "CR_PCFL33.rpt"
        mSubRep = ""
        ' The filter is cleared once xExtraiDados has applied it.
        mPrtFilter = ""
        mChangeSeq = True

        ' A missing report file stops printing after the temporary table has already been filled.
        If Not File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim f1 As New CRPrint
        Dim f2 As New CRPrint
        ' The print dialog is modal, and this form is disposed only after it closes.
        f2.ShowDialog()
        Me.Dispose()

    End Sub

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        ' Column widths are in pixels. Pack and Unit keep the grid's default width.
        UltraGrid1.DisplayLayout.Bands(0).Columns("EncNum").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Product").Width = 100
        UltraGrid1.DisplayLayout.Bands(0).Columns("ProdName").Width = 220
        UltraGrid1.DisplayLayout.Bands(0).Columns("DateEnc").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnc").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnt").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("Missing").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("Atrazo").Width = 40
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("DatePrev").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stat").Width = 35
        UltraGrid1.DisplayLayout.Bands(0).Columns("Net").Width = 80

        '' Right Align
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnc").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnt").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Missing").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Net").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
    End Sub

    ''' <summary>
    ''' Deletes any old table and index and recreates the table with 28 fields. It then reopens the
    ''' table exclusively to build tag TmpCdx1 on supplier, date and product, which is the order the
    ''' report reads.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        File.Delete(w_file + ".DBF")
        Dim ndx As String = w_file + ".CDX"
        File.Delete(ndx)

        ' This value must match the number of sx_CreateField calls below, which is 28.
        Dim w_max_fields As Integer = 28   '' Number of Fields in Temp File
        Dim dbf = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_max_fields)  '' CDX
        ApolloAPI.sx_CreateField("CLIENTE", "C", 8, 0)
        ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        ApolloAPI.sx_CreateField("NUMERO", "C", 8, 0)
        ApolloAPI.sx_CreateField("PRODUTO", "C", 12, 0)
        ApolloAPI.sx_CreateField("DESC", "C", 40, 0)
        ApolloAPI.sx_CreateField("EMBALA", "C", 3, 0)
        ApolloAPI.sx_CreateField("KM", "C", 1, 0)
        ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        ApolloAPI.sx_CreateField("MES", "C", 7, 0)
        ApolloAPI.sx_CreateField("PREVISTA", "D", 8, 0)
        ApolloAPI.sx_CreateField("MESPREV", "C", 7, 0)
        ApolloAPI.sx_CreateField("SIT", "C", 1, 0)
        ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        ApolloAPI.sx_CreateField("QUANT", "N", 12, 0)
        ApolloAPI.sx_CreateField("FALTA", "N", 12, 0)
        ApolloAPI.sx_CreateField("UNIT", "N", 15, 5)
        ApolloAPI.sx_CreateField("TAXAIVA", "N", 2, 0)
        ApolloAPI.sx_CreateField("DESCT1", "N", 10, 2)
        ApolloAPI.sx_CreateField("DESCT2", "N", 10, 2)
        ApolloAPI.sx_CreateField("DESCT3", "N", 10, 2)
        ApolloAPI.sx_CreateField("DESCT4", "N", 10, 2)
        ApolloAPI.sx_CreateField("MOEDA", "C", 3, 0)
        ApolloAPI.sx_CreateField("CAMBIO", "N", 12, 5)
        ApolloAPI.sx_CreateField("LIQ", "N", 12, 2)
        ApolloAPI.sx_CreateField("IVA", "N", 12, 2)
        ApolloAPI.sx_CreateField("TOT", "N", 12, 2)
        ApolloAPI.sx_CreateField("SIN", "C", 9, 0)
        ApolloAPI.sx_CreateField("DEC", "N", 2, 0)

        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()

        ' The table is reopened exclusively because building the index needs sole access.
        Dim tmpFil = ApolloAPI.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS turns the date into year-month-day digits, so rows for each supplier sort
        ' chronologically by text, and then by product.
        ApolloAPI.sx_IndexTag(ndx, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0, 0, "")
        ApolloAPI.sx_Close()  '' Close Temp file

        Return True
    End Function

    ''' <summary>
    ''' Opens PCFEIT filtered by mPrtFilter, the temporary table and PCFFOR, and switches between
    ''' them by their area handles. For each line that passes the packaging filter, it appends one
    ''' priced row to the temporary table.
    ''' </summary>
    Function xExtraiDados()

        Dim aPCFEIT = XUSE(fPCFEIT, "SHARE")

        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEIT8"))
        ' sx_Query limits the PCFEIT scan below to records that satisfy mPrtFilter.
        ApolloAPI.sx_Query(mPrtFilter)
        Dim mRecCount = ApolloAPI.sx_RecCount()

        Dim fTmp = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)     '' Open Temp File

        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("TmpCdx1"))

        Dim aPCFFOR = XUSE(fPCFFOR, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR1"))
        ' PCFEIT must be the selected area again, because the field reads in the loop use
        ' whichever area is current.
        ApolloAPI.sx_Select(aPCFEIT)

        ApolloAPI.sx_GoTop()
        Dim Cnt = 0
        Do While ApolloAPI.sx_Eof() = 0
            Cnt += 1
            mStatus = ApolloAPI.sx_GetString("I_STATUS")
            mQuant = ApolloAPI.sx_GetDouble("I_QUANT")
            Dim mDelivered As Double = ApolloAPI.sx_GetDouble("I_Delivered")
            Dim mCode = ApolloAPI.sx_GetString("I_SUPPLIER")
            mNumber = ApolloAPI.sx_GetString("I_NUMBER")
            mProduct = ApolloAPI.sx_GetString("I_PRODUCT")
            Dim mDesc As String = ApolloAPI.sx_GetString("I_DESC_1")
            Dim mPack As String = ApolloAPI.sx_GetString("I_Pack")
            Dim mKm As String = ApolloAPI.sx_GetString("I_KM")
            Dim mDate As Date
            ' A blank first character marks a missing date, which is replaced by xNodate so the
            ' date fields still receive a value.
            If Mid(ApolloAPI.sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                mDate = xNodate
            Else
                mDate = xx_GetDateString("I_DATE")
            End If
            Dim mDatePrev As Date
            If Mid(ApolloAPI.sx_GetString("I_PREVISTA"), 1, 1) = Space(1) Then
                mDatePrev = xNodate
            Else
                mDatePrev = xx_GetDateString("I_PREVISTA")
            End If
            mVend = ApolloAPI.sx_GetString("I_VEND")
            Dim mFalta As Double = mQuant - mDelivered
            mUnit = ApolloAPI.sx_GetDouble("I_UNIT")
            ' The VAT rate is read as an integer, matching the two-digit TAXAIVA field.
            mTaxaIva = ApolloAPI.sx_GetInteger("I_IVA")
            mIvaTp = ApolloAPI.sx_GetString("I_IVA_TP")
            mDesct1 = ApolloAPI.sx_GetDouble("I_DESCT")
            mDesct2 = ApolloAPI.sx_GetDouble("I_DESCT2")
            mDesct3 = ApolloAPI.sx_GetDouble("I_DESCT3")
            mDesct4 = ApolloAPI.sx_GetDouble("I_DESCT4")
            mMoeda = ApolloAPI.sx_GetString("I_MOEDA")
            mCambio = ApolloAPI.sx_GetDouble("I_CAMBIO")

            ' Applies the same packaging filter as xShowEncs, so the printout matches the options
            ' chosen on screen.
            Dim mQ As String = "n"
            If rb1.Checked = True Then
                mQ = "s"
            ElseIf rb2.Checked = True Then
                If Mid(mPack, 1, 1) = "B" Then mQ = "s"
            ElseIf rb3.Checked = True Then
                If Mid(mPack, 1, 1) = "P" Then mQ = "s"
            ElseIf rb4.Checked = True Then
                If Mid(mPack, 1, 1) = "R" Then mQ = "s"
            End If

            If mQ = "s" Then
                ApolloAPI.sx_Select(aPCFFOR)
                ' The supplier name is looked up through PCFFOR1. If no match is found, NOME is
                ' left empty.
                ApolloAPI.sx_Seek(mCode)
                Dim mName As String
                If ApolloAPI.sx_Eof() = 0 Then
                    mName = ApolloAPI.sx_GetString("F_NAME")
                Else : mName = ""
                End If
                ' Switches to the temporary table before appending. PCFFOR stays positioned but is
                ' not used again for this line.
                ApolloAPI.sx_Select(fTmp)
                ApolloAPI.sx_AppendBlank()
                ApolloAPI.sx_PutString("CLIENTE", mCode)
                ApolloAPI.sx_PutString("NOME", mName)
                ApolloAPI.sx_PutString("NUMERO", mNumber)
                ApolloAPI.sx_PutString("PRODUTO", mProduct)
                ApolloAPI.sx_PutString("DESC", mDesc)
                ApolloAPI.sx_PutString("EMBALA", mPack)
                ApolloAPI.sx_PutString("KM", mKm)
                ApolloAPI.sx_PutDateString("DATA", mDate)
                ' The month is written without a leading zero, so as text year/3 sorts after
                ' year/12.
                Dim mMes = mDate.Year & "/" & mDate.Month
                ApolloAPI.sx_PutString("MES", mMes)
                ApolloAPI.sx_PutDateString("PREVISTA", mDatePrev)
                mMes = mDatePrev.Year & "/" & mDatePrev.Month
                ApolloAPI.sx_PutString("MESPREV", mMes)
                ApolloAPI.sx_PutString("SIT", mStatus)
                ApolloAPI.sx_PutString("VEND", mVend)
                ApolloAPI.sx_PutDouble("QUANT", mQuant)
                ApolloAPI.sx_PutDouble("FALTA", mQuant - mDelivered)
                ApolloAPI.sx_PutDouble("UNIT", mUnit)
                ApolloAPI.sx_PutDouble("TAXAIVA", mTaxaIva)
                ApolloAPI.sx_PutDouble("DESCT1", mDesct1)
                ApolloAPI.sx_PutDouble("DESCT2", mDesct2)
                ApolloAPI.sx_PutDouble("DESCT3", mDesct3)
                ApolloAPI.sx_PutDouble("DESCT4", mDesct4)
                ApolloAPI.sx_PutString("MOEDA", mMoeda)
                ApolloAPI.sx_PutDouble("CAMBIO", mCambio)
                ' For the "Pending" and "Atrazadas" functions, values are priced on the
                ' outstanding quantity. Otherwise the full ordered quantity is used.
                If mFunction = "Pending" Or mFunction = "Atrazadas" Then
                    xCalcItem(mFalta, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                Else
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                End If
                ApolloAPI.sx_PutDouble("LIQ", mLiq)
                ' VAT is rounded to cents. A net of 200 at rate 23 gives 46.00, so TOT is 246.00.
                Dim mIva As Double = Round((mLiq * mTaxaIva / 100), 2)
                ApolloAPI.sx_PutDouble("IVA", mIva)
                ApolloAPI.sx_PutDouble("TOT", mLiq + mIva)
                ApolloAPI.sx_PutString("SIN", mContrib)
                ApolloAPI.sx_PutInteger("DEC", mDec)
                ApolloAPI.sx_Commit()
            End If
            ' PCFEIT must be selected again before the skip. Otherwise the skip would move the
            ' temporary table and the loop would not advance.
            ApolloAPI.sx_Select(aPCFEIT)
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_CloseAll()
        Return True
    End Function

    ''' <summary>
    ''' A change of packaging option rebuilds the grid using the new filter.
    ''' </summary>
    Private Sub rb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1.CheckedChanged, rb2.CheckedChanged, rb3.CheckedChanged
        xShowEncs()
    End Sub
End Class
