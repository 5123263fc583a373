' Lists one client's order lines in a grid, shows the selected line in a detail panel, and builds
' a temporary table for a pending-orders report. Load reads the current client from the client
' table at the record in mPointerP2 and then calls xShowEncs. xShowEncs fills the grid from the
' order-line table and stores each source record number in the Recno column. Activating a grid row
' reopens the order line by that record number to fill the detail fields, and Prev/Next move
' mPointerP2 to another client and reload. Pricing is read back from shared fields (mLiq, mIvaAmt,
' mValComIva, mUnitAfterDiscount) after each xCalcItem call, and each routine opens and closes its
' own tables.
Imports Apollo.ApolloAPI

Public Class PCFCLI_Encomendas

    ''' <summary>
    ''' Bound to UltraGrid1 as its data source. Its columns are added once in Load, and xShowEncs
    ''' clears and refills its rows on every reload.
    ''' </summary>
    Private dataTable1 As New DataTable("Orders")
    ''' <summary>
    ''' mMsg keeps the translated header prefix so Prev/Next can rebuild the panel title. w_file
    ''' carries the temporary table path from btnPrint into xExtraiDados.
    ''' </summary>
    Private mMsg, w_file, mIvaTp As String

    Private Sub PCFENC_Encomendas_de_Clientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Labels are set before data is loaded; languages other than "e" and "s" keep the designer
        ' text.
        set_prompts(mLang)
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
        dataTable1.Columns.Add("FALTA")
        dataTable1.Columns.Add("Net")
        ' Recno holds the order-line record number that AfterRowActivate uses to reopen the
        ' record, so this column must stay in the table even if it is hidden.
        dataTable1.Columns.Add("Recno")
        '
        XUSE(fPCFCLI, "SHARE")
        ' mPointerP2 is the client record shared with the calling screen; reading code and name
        ' here defines which client xShowEncs filters on.
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        '
        mMsg = xLang("Encomendas para o Cliente ", "Orders for Client ", "Requests para el Cliente ", "???")
        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        ' Checking rb1 first means every packaging type is shown; the CheckedChanged handler may
        ' already trigger a load here.
        rb1.Checked = True
        If mSmallScreen = True Then
            WindowState = FormWindowState.Maximized
        End If
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for zCliCode. It seeks the first matching order line, walks forward while
    ''' the client field still matches, and adds a row for each line whose packaging passes the
    ''' radio-button filter. It also totals the net value of open ("A") lines into sTotPend.
    ''' </summary>
    Public Function xShowEncs()
        Dim newRow As DataRow
        Dim mTotPend, mFalta, mDt_Encomenda, mDt_Entrega, mAtrazo, mPack, mIsOK, mEntregue

        Cursor.Current = Cursors.WaitCursor
        dataTable1.Clear()
        '
        XUSE(fPCFICL, "SHARE")
        '
        If sAll.Checked = False Then
            sx_SetOrder(sx_TagArea("PCFICL4"))
            sx_Seek("A" & zCliCode)
        Else
            sx_SetOrder(sx_TagArea("PCFICL3"))
            sx_Seek(zCliCode)
        End If
        '
        mTotPend = 0
        ' The loop stops when the client code changes or the table ends; a failed seek that lands
        ' on another client or at end of file adds no rows.
        Do While sx_GetString("I_CLIENT") = zCliCode And Not sx_Eof()
            newRow = dataTable1.NewRow()
            mStatus = sx_GetString("I_STATUS")
            mPack = sx_GetString("I_Pack")
            mIsOK = False
            ' The packaging filter tests only the first character of I_Pack: "B", "P" or "R", or
            ' anything when rb1 is checked.
            If rb1.Checked Then
                mIsOK = True
            ElseIf rb2.Checked Then  'reels
                If Mid(mPack, 1, 1) = "B" Then
                    mIsOK = True
                End If
            ElseIf rb3.Checked Then  'Pieces
                If Mid(mPack, 1, 1) = "P" Then
                    mIsOK = True
                End If
            ElseIf rb4.Checked Then  'Rolls
                If Mid(mPack, 1, 1) = "R" Then
                    mIsOK = True
                End If
            End If

            If mIsOK = True Then
                mQuant = sx_GetDouble("I_QUANT")
                mEntregue = sx_GetDouble("I_Delivered")
                ' Pricing uses the quantity still to deliver, not the ordered quantity; for
                ' example, 1000 ordered and 400 delivered passes 600 to xCalcItem.
                mFalta = mQuant - mEntregue
                mDt_Encomenda = xx_GetDateString("I_DATE")
                mDt_Entrega = xx_GetDateString("I_PREVISTA")
                ' Day count from the order date to the scheduled date. A scheduled date ten days
                ' after the order gives 10, and an earlier scheduled date gives a negative number.
                mAtrazo = DateDiff(DateInterval.Day, CDate(mDt_Encomenda), CDate(mDt_Entrega))
                mUnit = sx_GetDouble("I_UNIT")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                '
                xCalcItem(mFalta, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                ' Only status "A" lines add to the outstanding total, even when sAll shows other
                ' statuses.
                If mStatus = "A" Then
                    mTotPend = mTotPend + mLiq
                End If
                ' For this exact contributor value the unit price is scaled by 1000, and it is
                ' then formatted with two decimals.
                If Trim(mContrib) = "999999990" Then
                    mUnitAfterDiscount = mUnitAfterDiscount * 1000
                End If
                '
                newRow("EncNum") = sx_GetString("I_NUMBER")
                newRow("Stat") = mStatus
                newRow("Product") = sx_GetString("I_PRODUCT")
                newRow("ProdName") = sx_GetString("I_DESC_1")
                newRow("DateEnc") = xx_GetDateString("I_DATE")
                newRow("DatePrev") = xx_GetDateString("I_PREVISTA")
                newRow("Pack") = sx_GetString("I_Pack")
                ' With an all-"#" pattern, a zero quantity formats as an empty string, so a fully
                ' delivered line shows a blank missing cell.
                newRow("QuantEnc") = Format(mQuant, "###,###,###")
                newRow("QuantEnt") = Format(mEntregue, "###,###,###")
                newRow("FALTA") = Format(mFalta, "###,###,###")
                newRow("Atrazo") = Format(mAtrazo, "##,###")
                ' Two decimals are used when mDec is 2 or in the scaled case above; otherwise five
                ' decimals are shown.
                If mDec = 2 Or Trim(mContrib) = "999999990" Then
                    newRow("Unit") = Format(mUnitAfterDiscount, "##,###,##0.00")
                Else
                    newRow("Unit") = Format(mUnitAfterDiscount, "###,##0.00000")
                End If
                newRow("Net") = Format(mLiq, "###,###,##0.00")
                newRow("Recno") = sx_RecNo()
                dataTable1.Rows.Add(newRow)
            End If
            sx_Skip(1)
            ' In open-only mode the scan ends at the first non-"A" record. Going to the bottom and
            ' skipping one more forces end of file, so the loop condition fails.
            If sAll.Checked = False Then
                If sx_GetString("I_STATUS") <> "A" Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        ' All work areas are closed before the grid is bound, and the next call reopens them.
        sx_CloseAll()
        sTotPend.Text = Format(mTotPend, "###,###,##0.00 €")
        UltraGrid1.DataSource = dataTable1
        ' Activating the first row fires AfterRowActivate, so the detail panel shows that line
        ' right after a reload.
        If UltraGrid1.Rows.Count > 0 Then
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If
        '
        Cursor.Current = Cursors.Default
        Return True

    End Function

    Private Sub PCFENC_Encomendas_de_Clientes_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape releases the form directly, without going through btnReturn.
        If e.KeyCode = Keys.Escape Then
            Dispose()
        End If
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Moves to the previous client in the sequence chosen by mSeqP (tag 1, 2 or 3). At the start
    ''' of the file it only shows a message and leaves mPointerP2 and the grid unchanged.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        '-----------------------------------------------------------
        XUSE(fPCFCLI, "SHARE")
        '
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        '
        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox(xLang("Beginning of File", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        Else
            ' The new position is saved as a record number so the reopen below and other screens
            ' can go straight to it.
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()
        '
        XUSE(fPCFCLI, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        ' The detail fields are cleared first so the previous client's line does not stay visible
        ' if the new client has no orders.
        xClearData()
        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        xShowEncs()

    End Sub

    ''' <summary>
    ''' Same as btnPrev, moving forward; at end of file the current client stays loaded.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        '------------------------------------------------------------
        XUSE(fPCFCLI, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox(xLang("End of File", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        Else
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()
        XUSE(fPCFCLI, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        xClearData()
        NicePanel6.HeaderText = mMsg & Trim(zCliCode) & " - " & Trim(zCliName)
        xShowEncs()

    End Sub

    ''' <summary>
    ''' Fills the detail panel from the order line whose record number is in the active row. An
    ''' empty grid only clears the panel header.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(sender As Object, e As EventArgs) Handles UltraGrid1.AfterRowActivate
        If UltraGrid1.Rows.Count = 0 Then
            NicePanel1.HeaderText = ""
            Exit Sub
        End If
        mIclRec = UltraGrid1.ActiveRow.Cells("Recno").Value
        '------------------------------------------
        XUSE(fPCFICL, "SHARE")
        sx_Go(mIclRec)
        sx_GetString("I_NUMBER")
        zCliCode = sx_GetString("I_CLIENT")
        mStatus = sx_GetString("I_STATUS")
        mProduct = sx_GetString("I_PRODUCT")
        mQuant = sx_GetDouble("I_QUANT")
        mUnit = sx_GetDouble("I_UNIT")
        mDesct1 = sx_GetDouble("I_DESCT")
        mDesct2 = sx_GetDouble("I_DESCT2")
        mDesct3 = sx_GetDouble("I_DESCT3")
        mDesct4 = sx_GetDouble("I_DESCT4")
        mIvaTp = sx_GetString("I_IVA_TP")
        mTaxaIva = sx_GetDouble("I_IVA")
        mMoeda = sx_GetString("I_MOEDA")
        mCambio = sx_GetDouble("I_CAMBIO")
        ' Here xCalcItem gets the full ordered quantity. The panel's net, VAT and total therefore
        ' cover the whole line, while the grid's Net column covers only the undelivered quantity.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

        '
        Dim x = Trim(sx_GetString("I_PRODUCT")) & " - " & Trim(sx_GetString("I_DESC_1"))
        NicePanel1.HeaderText = x
        sProduct.Text = mProduct
        sDesc1.Text = sx_GetString("I_DESC_1")
        sDesc2.Text = sx_GetString("I_DESC_2")
        sDesc3.Text = sx_GetString("I_DESC_3")
        sDesc4.Text = sx_GetString("I_DESC_4")
        sQuant.Text = mQuant
        sUn.Text = sx_GetString("I_UN")
        sPack.Text = sx_GetString("I_Pack")
        Dim x1 As Double
        ' x1 is the net price per unit. A zero quantity gives 0 instead of dividing by zero.
        If mQuant <> 0 Then
            x1 = mLiq / mQuant
        Else
            x1 = 0
        End If
        ' A "K" line shows unit price, cost and net unit price per thousand; a unit of 0.0125
        ' displays as 12.50.
        If sx_GetString("I_KM") = "K" Then
            sKm.Checked = True
            sUnit.Text = Format(mUnit * 1000, "###,###,##0.00")
            sCusto.Text = Format(sx_GetDouble("I_CUSTO") * 1000, "###,###,##0.00")
            sUnit2.Text = Format(x1 * 1000, "###,###,##0.00")
        Else
            sKm.Checked = False
            ' Other lines follow mDec: two decimals when it is 2, otherwise five.
            If mDec = 2 Then
                sUnit.Text = Format(mUnit, "###,###,##0.00")
                sCusto.Text = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
                sUnit2.Text = Format(x1, "###,###,##0.00")
            Else
                sUnit.Text = Format(mUnit, "###,###,##0.00000")
                sCusto.Text = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00000")
                sUnit2.Text = Format(x1, "###,###,##0.00000")
            End If
        End If
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sTaxaIVA.Text = mTaxaIva
        ' The rate is written twice; the final text comes straight from the I_IVA field.
        sTaxaIVA.Text = sx_GetDouble("I_IVA")
        '
        If sx_GetString("I_IVA_TP") = "-" Then   'valor incluido
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        '
        sRemarks.Text = sx_GetString("I_REMARKS")
        sDoc.Text = sx_GetString("I_DOC")
        sDocDt.Text = xx_GetDateString("I_DOC_DT")
        sEncDt.Text = xx_GetDateString("I_DATE")
        sPrevDt.Text = xx_GetDateString("I_PREVISTA")
        Dim mEnt = sx_GetDouble("I_Delivered")
        sDelivered.Text = Format(mEnt, "###,###,##0")
        Dim mFalt = mQuant - mEnt
        ' The missing quantity is computed from the full ordered quantity minus delivered, the
        ' same way as in the grid.
        sMissing.Text = Format(mFalt, "###,###,##0")
        sLiq.Text = Format(mLiq, "###,###,##0.00")
        sIVAValue.Text = Format(mIvaAmt, "###,###,##0.00")
        sTotal.Text = Format(mValComIva, "###,###,##0.00")
        mIclRec = sx_RecNo()
        sx_Close()

    End Sub

    ''' <summary>
    ''' Resets every detail field to blank or zero before a different client is loaded.
    ''' </summary>
    Public Function xClearData()
        sProduct.Text = ""
        sDesc1.Text = ""
        sDesc2.Text = ""
        sDesc3.Text = ""
        sDesc4.Text = ""
        sQuant.Text = 0
        sUn.Text = ""
        sPack.Text = ""
        sUnit.Text = 0
        sUnit2.Text = 0
        sKm.Checked = False
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sTaxaIVA.Text = 0
        sCusto.Text = 0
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

    Private Sub sAll_CheckedChanged1(sender As Object, e As EventArgs) Handles sAll.CheckedChanged
        xShowEncs()
    End Sub

    ''' <summary>
    ''' Sets label captions for English ("e") or Spanish ("s"). Any other code leaves the designer
    ''' captions in place.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)

    If mLang = "e" Then
            lQuant.Text = "Quantity"
            lPack.Text = "Packaging"
            lUnit.Text = "Units"
            lPrUnit.Text = "Unit Price"
            lDesct.Text = "Discounts"
            lTaxaIva.Text = "VAT Rate"
            lCusto.Text = "Unit Cost"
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
            lQuant.Text = "Quantity"
            lPack.Text = "Packge"
            lUnit.Text = "Units"
            lPrUnit.Text = "Precio Unit"
            lDesct.Text = "Descuentos"
            lTaxaIva.Text = "Tax Rate"
            lCusto.Text = "Custo Unit"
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

    ''' <summary>
    ''' Releases this form and then opens the client card as a modal dialog.
    ''' </summary>
    Private Sub btnFicha_Click(sender As Object, e As EventArgs) Handles btnFicha.Click
        btnFicha.Enabled = False
        Me.Dispose()
        Dim frm As New PCFCLI_Ficha
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Builds the pending-orders report. Set the filter first, then create the temporary table,
    ''' extract into it, and finally open the report viewer. xExtraiDados reads mPrtFilter and
    ''' w_file, so both must be set before it runs.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        '-------------------------------------------------------------------------------
        mPrtFilter = "I_QUANT-I_Delivered > 0"
        ' The client code is cut to 8 characters, the width of the CLIENTE field in the temporary
        ' table.
        mPrtFilter = mPrtFilter & ".AND. I_CLIENT = '" & Mid(zCliCode, 1, 8) & "'"
        mRepName = "Pending Orders"
        '--------------------------
        'Extracção de Dados
        '----------------------
        w_file = mTempFolder & "T0000L33"
        xCriaTempFile(w_file)
        xExtraiDados()
        mReport = mPath8 & "CR_PCFL33.rpt"
        mSubRep = ""
        ' The filter is cleared after extraction so it is not carried into the next query.
        mPrtFilter = ""
        mChangeSeq = True
        ' The report file is checked only after extraction, so a missing report still leaves the
        ' temporary table filled.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim myForm As New CRPrint  'object variable
        Dim myForm1 As New CRPrint
        myForm1.ShowDialog()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Sets column widths and right-aligns the quantity and Net columns, whose values are
    ''' preformatted strings.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        UltraGrid1.DisplayLayout.Bands(0).Columns("EncNum").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Product").Width = 100
        UltraGrid1.DisplayLayout.Bands(0).Columns("ProdName").Width = 220
        UltraGrid1.DisplayLayout.Bands(0).Columns("DateEnc").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnc").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnt").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("FALTA").Width = 65
        UltraGrid1.DisplayLayout.Bands(0).Columns("Atrazo").Width = 40
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("DatePrev").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stat").Width = 35
        UltraGrid1.DisplayLayout.Bands(0).Columns("Net").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnc").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("QuantEnt").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("FALTA").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Net").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
    End Sub

    ''' <summary>
    ''' Creates an empty FoxPro-format temporary table at w_file with 28 fields and a compound
    ''' index. Any old .DBF and .CDX are deleted first so a stale file or index is not reused;
    ''' File.Delete does not fail when the file is absent.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim mCDX As String
        Dim mRetval, mFields As Object
        '
        System.IO.File.Delete(w_file & ".DBF")
        mCDX = w_file & ".CDX"
        System.IO.File.Delete(mCDX)
        ' The count passed here must match the number of sx_CreateField calls below, which is 28.
        mFields = 28
        mRetval = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, CShort(mFields))
        sx_CreateField("CLIENTE", "C", CShort(8), CShort(0))
        sx_CreateField("NOME", "C", CShort(40), CShort(0))
        sx_CreateField("NUMERO", "C", CShort(8), CShort(0))
        sx_CreateField("PRODUTO", "C", CShort(12), CShort(0))
        sx_CreateField("DESC", "C", CShort(40), CShort(0))
        sx_CreateField("EMBALA", "C", CShort(3), CShort(0))
        sx_CreateField("KM", "C", CShort(1), CShort(0))
        sx_CreateField("DATA", "D", CShort(8), CShort(0))
        ' MES holds year, "/" and month with no leading zero, so the longest value is seven
        ' characters.
        sx_CreateField("MES", "C", CShort(7), CShort(0))
        sx_CreateField("PREVISTA", "D", CShort(8), CShort(0))
        sx_CreateField("MESPREV", "C", CShort(7), CShort(0))
        sx_CreateField("SIT", "C", CShort(1), CShort(0))
        sx_CreateField("VEND", "C", CShort(4), CShort(0))
        sx_CreateField("QUANT", "N", CShort(12), CShort(0))
        sx_CreateField("FALTA", "N", CShort(12), CShort(0))
        sx_CreateField("UNIT", "N", CShort(15), CShort(5))
        sx_CreateField("TAXAIVA", "N", CShort(2), CShort(0))
        sx_CreateField("DESCT1", "N", CShort(10), CShort(2))
        sx_CreateField("DESCT2", "N", CShort(10), CShort(2))
        sx_CreateField("DESCT3", "N", CShort(10), CShort(2))
        sx_CreateField("DESCT4", "N", CShort(10), CShort(2))
        sx_CreateField("MOEDA", "C", CShort(3), CShort(0))
        sx_CreateField("CAMBIO", "N", CShort(12), CShort(5))
        sx_CreateField("LIQ", "N", CShort(12), CShort(2))
        sx_CreateField("IVA", "N", CShort(12), CShort(2))
        sx_CreateField("TOT", "N", CShort(12), CShort(2))
        sx_CreateField("SIN", "C", CShort(9), CShort(0))
        sx_CreateField("DEC", "N", CShort(2), CShort(0))
        sx_CreateExec()
        sx_Close()
        '
        mRetval = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        mRetval = sx_IndexTag(mCDX, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", CShort(0))
        sx_Close()
        Return True
    End Function

    ''' <summary>
    ''' Copies the order lines that pass mPrtFilter into the temporary table. It applies the same
    ''' packaging filter as the grid, looks up each client's name, and stores net, VAT and total for
    ''' each line.
    ''' </summary>
    Function xExtraiDados() As Object
        '-------------------------------------------------
        'Extrai dados de varias tabelas para o Ficheiro
        'Temporário
        '-----------------------------------------------------
        Dim mIvaAmt, mRet, mRecCount As Object
        Dim mAreaIcl, mAreaTmp, mAreaCli As Object
        Dim x As Object
        Dim mClient, mCliname, mDescr, mPack, mKm As Object
        Dim mDateP, mPrevDate As Date
        Dim mMes, mOK As Object
        Dim mfalta As Double
        Dim mEntreg As Double
        '
        mAreaIcl = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        mRet = sx_Query(mPrtFilter)
        mRecCount = sx_RecCount()
        '
        mAreaTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        '
        mAreaCli = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Select(mAreaIcl)
        sx_GoTop()
        x = 0
        Do While sx_Eof() = 0
            x = x + 1
            mStatus = sx_GetString("I_STATUS")
            mQuant = sx_GetDouble("I_QUANT")
            mEntreg = sx_GetDouble("I_Delivered")
            mClient = sx_GetString("I_CLIENT")
            mNumber = sx_GetString("I_NUMBER")
            mProduct = sx_GetString("I_PRODUCT")
            mDescr = sx_GetString("I_DESC_1")
            mPack = sx_GetString("I_Pack")
            mKm = sx_GetString("I_KM")
            ' A date field that starts with a space is treated as blank and replaced by xNodate
            ' before month text is built.
            If Mid(sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                mDateP = xNodate
            Else
                mDateP = xx_GetDateString("I_DATE")
            End If
            If Mid(sx_GetString("I_PREVISTA"), 1, 1) = Space(1) Then
                mPrevDate = xNodate
            Else
                mPrevDate = xx_GetDateString("I_PREVISTA")
            End If
            mVend = sx_GetString("I_VEND")  ' Codigo vendedor
            mfalta = mQuant - mEntreg
            mUnit = sx_GetDouble("I_UNIT")
            ' The VAT rate is read as an integer here, unlike the double used in the grid and
            ' panel, which suits the two-digit TAXAIVA field.
            mTaxaIva = sx_GetInteger("I_IVA")
            mIvaTp = sx_GetString("I_IVA_TP")
            mDesct1 = sx_GetDouble("I_DESCT")
            mDesct2 = sx_GetDouble("I_DESCT2")
            mDesct3 = sx_GetDouble("I_DESCT3")
            mDesct4 = sx_GetDouble("I_DESCT4")
            mMoeda = sx_GetString("I_MOEDA")
            mCambio = sx_GetDouble("I_CAMBIO")
            mOK = "n"
            If rb1.Checked Then
                mOK = "s"
            ElseIf rb2.Checked Then  'reels
                If Mid(mPack, 1, 1) = "B" Then
                    mOK = "s"
                End If
            ElseIf rb3.Checked Then  'Pieces
                If Mid(mPack, 1, 1) = "P" Then
                    mOK = "s"
                End If
            ElseIf rb4.Checked Then  'Rolls only
                If Mid(mPack, 1, 1) = "R" Then
                    mOK = "s"
                End If
            End If
            If mOK = "s" Then
                'Get Client Name
                sx_Select(mAreaCli)
                sx_Seek(mClient)
                ' An unknown client code still produces a row, with an empty name.
                If sx_Eof() = 0 Then
                    mCliname = sx_GetString("C_NAME")
                Else
                    mCliname = ""
                End If
                '
                sx_Select(mAreaTmp)
                sx_AppendBlank()
                sx_PutString("CLIENTE", mClient)
                sx_PutString("NOME", mCliname)
                sx_PutString("NUMERO", mNumber)
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("DESC", mDescr)
                sx_PutString("EMBALA", mPack)
                sx_PutString("KM", mKm)
                sx_PutDateString("DATA", mDateP)
                mMes = CStr(mDateP.Year) & "/" & CStr(mDateP.Month)
                sx_PutString("MES", mMes)
                sx_PutDateString("PREVISTA", mPrevDate)
                mMes = CStr(mPrevDate.Year) & "/" & CStr(mPrevDate.Month)
                sx_PutString("MESPREV", mMes)
                sx_PutString("SIT", mStatus)  'I_status
                sx_PutString("VEND", mVend)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("FALTA", mQuant - mEntreg)
                sx_PutDouble("UNIT", mUnit)
                sx_PutDouble("TAXAIVA", mTaxaIva)
                sx_PutDouble("DESCT1", mDesct1)
                sx_PutDouble("DESCT2", mDesct2)
                sx_PutDouble("DESCT3", mDesct3)
                sx_PutDouble("DESCT4", mDesct4)
                sx_PutString("MOEDA", mMoeda)
                sx_PutDouble("CAMBIO", mCambio)
                ' "Pending" and "Atrazadas" price only the undelivered quantity; any other
                ' mFunction prices the full quantity.
                If mFunction = "Pending" Or mFunction = "Atrazadas" Then
                    xCalcItem(mfalta, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                Else
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                End If
                sx_PutDouble("LIQ", mLiq)
                ' VAT is rounded to cents from the net. A net of 250.00 at rate 23 gives 57.50 VAT
                ' and a TOT of 307.50.
                mIvaAmt = Round(mLiq * mTaxaIva / 100, 2)
                sx_PutDouble("IVA", mIvaAmt)
                sx_PutDouble("TOT", mLiq + mIvaAmt)
                sx_PutString("SIN", mContrib)
                sx_PutInteger("DEC", mDec)
                sx_Commit()
            End If
            ' The order-line area is selected again before skipping, because the append above left
            ' the temporary area current.
            sx_Select(mAreaIcl)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Return True
    End Function

    ''' <summary>
    ''' Reloads the grid when the packaging choice changes; each change calls xShowEncs.
    ''' </summary>
    Private Sub rb1_CheckedChanged(sender As Object, e As EventArgs) Handles rb1.CheckedChanged, rb2.CheckedChanged, rb3.CheckedChanged
        xShowEncs()
    End Sub
End Class
