' Shows every stock movement of one product in a grid, with a running stock balance, and shows the
' full details of whichever movement row is active. On load the form reads the product at the
' shared record pointer mPointerP2, and xShowTrans scans the movement table for that product. Each
' kept movement becomes a DataTable row that stores its record number. Activating a grid row uses
' that number to reopen the record and fill the locked detail fields. The Next and Previous
' buttons move the pointer through the product table in the order chosen by mSeqP, clear the
' details and call xShowTrans again. The two filter checkboxes also rebuild the grid.
Imports C1.Win.C1Sizer
Imports Apollo.ApolloAPI

Public Class PCFPRO_Transacções
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the grid rows; its columns are added once in Load and it is only cleared, never
    ''' recreated, on each rebuild.
    ''' </summary>
    Dim dataTable1 As DataTable = New DataTable("Transactions")
    ''' <summary>
    ''' Opening stock read from the product record; xShowTrans starts the running Stock balance from
    ''' it.
    ''' </summary>
    Dim mStkIni As Double

    ''' <summary>
    ''' The order matters: the columns must exist and the product fields must be read before
    ''' xShowTrans fills the grid.
    ''' </summary>
    Private Sub PCFPRO_Transacções_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '----- MultiLingua

        set_prompts(mLang)

        dataTable1.Columns.Add("Doc")
        dataTable1.Columns.Add("Type")
        dataTable1.Columns.Add("Client/Supplier")
        dataTable1.Columns.Add("Name")
        dataTable1.Columns.Add("Date")
        dataTable1.Columns.Add("Document")
        dataTable1.Columns.Add("War")
        dataTable1.Columns.Add("In")
        dataTable1.Columns.Add("Exit")
        dataTable1.Columns.Add("Stock")
        dataTable1.Columns.Add("Value")
        dataTable1.Columns.Add("Recno")

        ' Opens the product table and goes to the record at mPointerP2 to get the code, name and
        ' opening stock used by the header and the movement scan.
        XUSE(fPCFPRO, "SHARE")

        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mStkIni = sx_GetDouble("P_STK_INI")
        ' The product table is closed before xShowTrans opens the movement, client and supplier
        ' tables.
        sx_Close()

        NicePanel0.HeaderText = "Transactions " & Trim(mProduct) & " - " & Trim(mProdName)
        xShowTrans("final")

        ' The detail fields are locked once here; later row activations only change their values.
        xProtect()
        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberOfDecimalDigits = mDec
        sCustoTot.NumberOfDecimalDigits = mDec
        If mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the grid for mProduct and returns True; xPos = "final" places the active row near
    ''' the end when there are more than 20 rows.
    ''' </summary>
    Function xShowTrans(ByVal xPos As String)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim fMovimentos, fProduto, fClientes, fFornecedores, mCliSup, mEstoqueFin, mNome, mStatus, mNQt, mCust As Object
        Dim mStock, mAtu_Stk_Fin As Object
        Dim mDebit
        Dim mCreditMrg, mCreditCum, mProdMrg, mProdCum, mMargemMedia, mCustoTotal
        Dim xLin As Object

        Dim mBonus1, mTemp6, mIvaTp As Object

        ' Clearing keeps the columns, so the grid's layout stays the same between rebuilds.
        dataTable1.Clear()

        ' The movement, client and supplier tables are each opened with their own index order; the
        ' seek and lookups below depend on these orders.
        fMovimentos = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        fClientes = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        fFornecedores = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        ' The running balance starts from the opening stock and is updated in record order.
        ' Example: opening 10, then a supplier invoice of 5 that updates stock gives 15, then a
        ' client invoice of 3 gives 12.
        mEstoqueFin = mStkIni
        sx_Select(fMovimentos)
        sx_Seek(mProduct)
        mMargemMedia = 0
        mCreditCum = 0
        mDebit = 0
        Dim mStatusStock, mClient, mDebitDoc, mCreditDoc, mDocName, mLastAmount As Object
        ' The loop stops at the first record whose product differs, so it relies on the PCFMOV3
        ' order keeping all movements of one product together after the seek.
        While sx_GetString("A_PRODUCT") = mProduct And Not sx_Eof()

            mStatusStock = sx_GetString("A_STOCK_TP")
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")

            ' A record is skipped, but still stepped over, when "stock updates only" is checked
            ' and it does not update stock, or when "inputs only" is checked and its type is
            ' neither 0 nor 1.
            If (sSoComStock.Checked And mStatusStock = "N") Or (sSoEntradas.Checked And mType <> "0" And mType <> "1") Then
            Else

                mClient = sx_GetString("A_CLIENT")
                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")

                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")
                mBonus1 = sx_GetDouble("A_BONUS1")
                mIvaTp = sx_GetString("A_IVA_TP")
                mTaxaIva = sx_GetInteger("A_IVA")
                mMoeda = sx_GetString("A_MOEDA")
                mCambio = sx_GetDouble("A_CAMBIO")
                ' The line value shown in the Value column (mValComIva) and mLiq used for the
                ' margin are not set in this file; they are read right after this call.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

                ' Types 0 and 1 count as inbound. An empty type also matches, since InStr of an
                ' empty string returns the start position.
                If InStr("01", mType) > 0 Then
                    ' The quantity is read again from the record, so the stock arithmetic uses the
                    ' stored value whatever xCalcItem does with its arguments.
                    mQuant = sx_GetDouble("A_QUANT")
                    ' For inbound movements a credit note ("C") reduces stock and counts as an
                    ' exit; every other document adds stock and counts as an entry. The balance
                    ' changes only when the stock flag is "S".
                    If mDocTp = "C" Then
                        If mStatusStock = "S" Then
                            mEstoqueFin = mEstoqueFin - mQuant
                        End If
                        mDebitDoc = 0
                        mCreditDoc = mQuant
                    Else
                        If mStatusStock = "S" Then
                            mEstoqueFin = mEstoqueFin + mQuant
                        End If
                        mDebitDoc = mQuant
                        mCreditDoc = 0
                    End If
                    ' Type 0 is an inbound adjustment with no supplier; any other inbound type
                    ' looks up the supplier name and leaves it blank when no supplier is found.
                    If mType = "0" Then
                        mDocName = "Stock Adjustment - In"
                    Else
                        sx_Select(fFornecedores)
                        sx_Seek(mClient)
                        If Not sx_Eof() Then
                            mDocName = sx_GetString("F_NAME")
                        Else
                            mDocName = ""
                        End If
                    End If
                Else
                    mQuant = sx_GetDouble("A_QUANT")
                    ' Outbound movements are mirrored: a credit note returns stock as an entry,
                    ' and all other documents remove stock as an exit.
                    If mDocTp = "C" Then
                        If mStatusStock = "S" Then
                            mEstoqueFin = mEstoqueFin + mQuant
                        End If
                        mDebitDoc = mQuant
                        mCreditDoc = 0
                    Else
                        If mStatusStock = "S" Then
                            mEstoqueFin = mEstoqueFin - mQuant
                        End If
                        mDebitDoc = 0
                        mCreditDoc = mQuant
                    End If
                    If mType = "3" Then
                        mDocName = "Stock Adjustment - Out"
                    Else
                        ' This client code is labelled "Cash Sale" without any client lookup.
                        If mClient = "99999999" Then
                            mDocName = "Cash Sale"
                        Else
                            sx_Select(fClientes)
                            sx_Seek(mClient)
                            If Not sx_Eof() Then
                                mDocName = sx_GetString("C_NAME")
                            Else
                                mDocName = ""
                            End If
                        End If
                    End If
                End If

                ' The lookups above switched to the client or supplier table; the movement table
                ' must be selected again before the row fields are read and before the skip, or
                ' they would act on the wrong table.
                sx_Select(fMovimentos)

                ' Add datarow
                Dim datarow1 As DataRow = dataTable1.NewRow()
                datarow1("Doc") = mDocTp
                datarow1("Type") = mType
                datarow1("Client/Supplier") = mClient
                datarow1("Name") = mDocName
                datarow1("Date") = xx_GetDateString("A_DATE")
                datarow1("Document") = sx_GetString("A_NUMBER")
                datarow1("War") = sx_GetString("A_LOC")
                ' With no 0 placeholder, a zero In or Exit quantity formats as an empty cell;
                ' Stock ends in 0, so a zero balance still shows "0".
                datarow1("In") = Format(mDebitDoc, "###,###,###")
                datarow1("Exit") = Format(mCreditDoc, "###,###,###")
                datarow1("Stock") = Format(mEstoqueFin, "###,###,##0")
                datarow1("Value") = Format(mValComIva, "###,###,##0.00")
                ' The record number lets UltraGrid1_AfterRowActivate go back to this exact
                ' movement.
                datarow1("Recno") = sx_RecNo()
                dataTable1.Rows.Add(datarow1)

                ' Calcula margem media
                If mType = "2" And InStr("F$G", mDocTp) > 0 Then
                    mCreditCum += mLiq
                    mProdCum += mQuant * sx_GetDouble("A_CUSTOS")
                End If

            End If

            sx_Skip(1)
        End While
        ' All tables are closed here, so the row-activation handler has to reopen the movement
        ' table.
        sx_CloseAll()

        ' The margin is the share of net sales not used up by cost. Example: net sales of 1000 at
        ' a total cost of 750 gives (1000 - 750) * 100 / 1000 = 25 %. With no counted sales the
        ' label is hidden, which also avoids dividing by zero.
        If mCreditCum > 0 Then
            sMargemMedia.Visible = True
            mMargemMedia = ((mCreditCum - mProdCum) * 100) / mCreditCum
            sMargemMedia.Text = Format(mMargemMedia, "##,###.#") & " %"
        Else
            sMargemMedia.Visible = False
        End If

        UltraGrid1.DataSource = dataTable1

        ' With more than 20 rows the active row is set 15 rows before the end. Example: with 30
        ' rows it is row index 15, which brings the latest movements into view.
        If xPos = "final" Then
            xLin = UltraGrid1.Rows.Count
            If xLin > 20 Then
                Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow = Me.UltraGrid1.Rows(xLin - 15)
                UltraGrid1.ActiveRow = row
            End If
        End If

        ' When the "final" positioning has not placed the active row, a non-empty grid ends up
        ' with its first row active.
        If UltraGrid1.Rows.Count > 0 And Not (xPos = "final" And UltraGrid1.Rows.Count > 20) Then
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        xShowTrans = True
    End Function
    ''' <summary>
    ''' Moves to the next product in the order chosen by mSeqP, starting from mPointerP2. At the end
    ''' of the table only a message is shown and the current product stays loaded.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Dim fProduto As Object
        fProduto = XUSE(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case "1"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "2"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case "3"
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        ' The index order has to be set before going to the pointer, so the skip follows that
        ' order.
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("End of File", MsgBoxStyle.Information)
        Else
            mProduct = sx_GetString("P_PRODUCT")
            mProdName = sx_GetString("P_NAME")
            mStkIni = sx_GetDouble("P_STK_INI")
            ' The pointer is saved, so the next Next or Previous continues from the newly shown
            ' product.
            mPointerP2 = sx_RecNo()
            sx_Close()

            ' The details of the old product's movement are cleared before the grid is rebuilt.
            Me.xClearData()
            Me.NicePanel0.HeaderText = xLang("Product", "Product", "Producto", "???") & " " & Trim(mProduct) & " - " & Trim(mProdName)
            xShowTrans("final")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click in the other direction, stopping with a message at the start of the
    ''' table.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        Dim fProduto As Object
        fProduto = XUSE(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case "1"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "2"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case "3"
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Beginning of File", MsgBoxStyle.Information)
        Else
            mProduct = sx_GetString("P_PRODUCT")
            mProdName = sx_GetString("P_NAME")
            mStkIni = sx_GetDouble("P_STK_INI")
            mPointerP2 = sx_RecNo()
            sx_Close()
            Me.xClearData()
            Me.NicePanel0.HeaderText = "Product " & Trim(mProduct) & " - " & Trim(mProdName)
            xShowTrans("final")
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Closes this form, then opens the product card form modally.
    ''' </summary>
    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        Me.Dispose()

        Dim form2 As New PCFPRO_Ficha_Produto()
        form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both filter checkboxes rebuild the whole grid, because xShowTrans applies the filters while
    ''' it scans.
    ''' </summary>
    Private Sub sSoComStock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSoComStock.CheckedChanged

        xShowTrans("final")
    End Sub

    Private Sub sSoEntradas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSoEntradas.CheckedChanged

        xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Fills the detail panel from the movement whose record number is in the active row's Recno
    ''' cell; the Rows.Count check prevents this when the grid is empty.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        Dim fMovimentos As Object
        If UltraGrid1.Rows.Count > 0 Then
            mMovRec = CDbl(Me.UltraGrid1.ActiveRow.Cells.Item("Recno").Value)
            fMovimentos = XUSE(fPCFMOV, "SHARE")
            sx_Go(mMovRec)
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")

            Dim mDocName
            ' The checks run in order and the first match wins; "$" and "X" match whatever the
            ' type, and any pair not listed shows "INVALID DOC TYPE".
            If mType = "2" And mDocTp = "G" Then
                mDocName = "CLIENT SHIPPING DOCUMENTS"
            ElseIf mType = "1" And mDocTp = "G" Then
                mDocName = "SUPPLIER SHIPPING DOCUMENTS"
            ElseIf mType = "2" And mDocTp = "F" Then
                mDocName = "CLIENT INVOICE"
            ElseIf mType = "1" And mDocTp = "F" Then
                mDocName = "SUPPLIER INVOICE"
            ElseIf mType = "2" And mDocTp = "C" Then
                mDocName = "CLIENT CREDIT NOTE"
            ElseIf mType = "1" And mDocTp = "C" Then
                mDocName = "SUPPLIER CREDIT NOTE"
            ElseIf mType = "2" And mDocTp = "D" Then
                mDocName = "CLIENT DEBIT NOTE"
            ElseIf mType = "1" And mDocTp = "D" Then
                mDocName = "SUPPLIER DEBIT NOTE"
            ElseIf mDocTp = "$" Then
                mDocName = "CASH SALE"
            ElseIf mDocTp = "X" Then
                mDocName = "CASH SALE CREDIT"
            ElseIf mType = "2" And mDocTp = "T" Then
                mDocName = "CLIENT SHIPPING DOCS"
            ElseIf mType = "1" And mDocTp = "T" Then
                mDocName = "SUPPLIER SHIPPING DOCS"
            ElseIf mType = "0" And mDocTp = "A" Then
                mDocName = "INPUT STOCK ADJUSTMENT"
            ElseIf mType = "3" And mDocTp = "A" Then
                mDocName = "OUTPUT STOCK ADJUSTMENT"
            Else
                mDocName = "INVALID DOC TYPE"
            End If

            ' Inbound types label the cost fields as associated and total cost; outbound types
            ' label them as cost price and profit. Other types keep the previous labels.
            Select Case mType
                Case "0", "1"
                    lCusto1.Text = "Associated Costs"
                    lCusto2.Text = "Total Cost"
                Case "2", "3"
                    lCusto1.Text = "Cost Price"
                    lCusto2.Text = "Profit"
                Case Else
            End Select

            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            Dim mBonus1 As Object, mIvaTp As Object
            mBonus1 = sx_GetDouble("A_BONUS1")
            mIvaTp = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetInteger("A_IVA")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            mCusto = sx_GetDouble("A_CUSTOS")
            ' The totals at the end of this handler and mUnitAfterDiscount are read after this
            ' call; they are not assigned in this file.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

            sProduct.Text = sx_GetString("A_PRODUCT")
            sDescr1.Text = sx_GetString("A_DESC_1")
            sDescr2.Text = sx_GetString("A_DESC_2")
            sDescr3.Text = sx_GetString("A_DESC_3")
            sDescr4.Text = sx_GetString("A_DESC_4")
            sClient.Text = sx_GetString("A_CLIENT")
            sCliName.Text = ""
            sQuant.Text = mQuant
            sUn.Text = sx_GetString("A_UN")
            sUnit.Text = mUnit
            sDesct1.Text = mDesct1
            sDesct2.Text = mDesct2
            sDesct3.Text = mDesct3
            sDesct4.Text = mDesct4
            sBonus.Text = mBonus1
            lDocName.Text = mDocName
            sNumber.Text = sx_GetString("A_NUMBER")
            sDate.Text = xx_GetDateString("A_DATE")
            sDocDate.Text = xx_GetDateString("A_DATE_DOC")
            sVend.Text = sx_GetString("A_VEND")
            sArm.Text = sx_GetString("A_LOC")

            sMoeda.Text = sx_GetString("A_MOEDA")

            sCambio.Text = sx_GetDouble("A_CAMBIO")

            sTaxaIva.EditText = mTaxaIva
            ' The check shows "price with VAT" when the VAT type field holds "-".
            sIvaTp.Checked = IIf(sx_GetString("A_IVA_TP") = "-", True, False)
            sEncNum.Text = sx_GetString("A_ENCNUM")

            lStockTp.Text = IIf(sx_GetString("A_STOCK_TP") = "S", "UPDATES STOCKS", "NO STOCKS UPDATE")
            sCabo.Checked = IIf(sx_GetString("A_CABO") = "S", True, False)

            sCusto.Text = mCusto

            ' Inbound rows show unit price after discount plus cost; outbound rows show unit price
            ' after discount minus cost, a profit per unit.
            Select Case mType
                Case "0", "1"                               'Associated Costs
                    sCustoTot.Text = mUnitAfterDiscount + mCusto
                    lMarMedia.Visible = False
                    sMarMedia.Visible = False
                Case "2", "3"                               'Profit is calculated here
                    sCustoTot.Text = mUnitAfterDiscount - mCusto
                    ' The margin is shown only for client invoices, cash sales and shipping
                    ' documents, and the non-zero check avoids dividing by zero. Example: unit
                    ' after discount 20 and cost 15 give (20 - 15) * 100 / 20 = 25 %.
                    If mType = "2" And InStr("F$G", mDocTp) > 0 And mUnitAfterDiscount <> 0 Then
                        lMarMedia.Visible = True
                        sMarMedia.Visible = True
                        Dim mMargemMedia
                        mMargemMedia = ((mUnitAfterDiscount - mCusto) * 100) / mUnitAfterDiscount
                        sMarMedia.Text = Format(mMargemMedia, "##,###.#") & " %"
                    Else
                        lMarMedia.Visible = False
                        sMarMedia.Visible = False
                    End If

                ' Any type outside 0 to 3 shows its raw value in a message box.
                Case Else
                    'something wrong
                    MsgBox(mType)
            End Select

            sLiquido.Text = Round(mLiq, 2)
            sTotIva.Text = Round(mIvaAmt, 2)
            sTotal.Text = Round(mValComIva, 2)
            ' All tables are closed again once the panel is filled.
            sx_CloseAll()
        End If

    End Sub

    ''' <summary>
    ''' Type 1 rows (supplier documents) are shaded so that they stand out from the other rows.
    ''' </summary>
    Private Sub UltraGrid1_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles UltraGrid1.InitializeRow
        If e.Row.Cells.Item("Type").Value = "1" Then
            e.Row.Appearance.BackColor = System.Drawing.Color.BlanchedAlmond
        End If


    End Sub
    ''' <summary>
    ''' Makes the detail panel read-only: text fields are locked, and the checkboxes and VAT rate
    ''' control are disabled instead. Returns True.
    ''' </summary>
    Function xProtect()
        'Protect Invoice Head Data
        sProduct.Locked = True
        sDescr1.Locked = True
        sDescr2.Locked = True
        sDescr3.Locked = True
        sDescr4.Locked = True
        sClient.Locked = True
        sCliName.Locked = True
        sQuant.Locked = True
        sUn.Locked = True
        sUnit.Locked = True
        sDesct1.Locked = True
        sDesct2.Locked = True
        sDesct3.Locked = True
        sDesct4.Locked = True
        sBonus.Locked = True
        sNumber.Locked = True
        sDate.Locked = True
        sDocDate.Locked = True
        sVend.Locked = True
        sArm.Locked = True
        sMoeda.Locked = True
        sCambio.Locked = True
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        sEncNum.Locked = True
        sCabo.Enabled = False
        sCusto.Locked = True
        sCustoTot.Locked = True
        sLiquido.Locked = True
        sTotIva.Locked = True
        sTotal.Locked = True
        sMargemMedia.Locked = True
        sMarMedia.Locked = True

        xProtect = True
    End Function

    ''' <summary>
    ''' Runs when the grid gets its layout from the DataTable; the column names used here must match
    ''' those added in Load.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

        e.Layout.Bands(0).Columns("Stock").CellAppearance.BackColor = Color.LightGoldenrodYellow

        UltraGrid1.DisplayLayout.Bands(0).Columns("Doc").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("Type").Width = 35
        UltraGrid1.DisplayLayout.Bands(0).Columns("Client/Supplier").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Name").Width = 300
        UltraGrid1.DisplayLayout.Bands(0).Columns("Date").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Document").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("War").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("In").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("Exit").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stock").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Value").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70

        UltraGrid1.DisplayLayout.Bands(0).Columns("In").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Exit").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stock").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Value").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

    End Sub

    ''' <summary>
    ''' Pressing Escape closes the form, the same as the Return button.
    ''' </summary>
    Private Sub PCFPRO_Transacções_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Resets the detail panel before a different product is shown: text fields become empty and
    ''' numeric fields become 0. Returns True.
    ''' </summary>
    Function xClearData()
        sProduct.Text = ""
        sDescr1.Text = ""
        sDescr2.Text = ""
        sDescr3.Text = ""
        sDescr4.Text = ""
        sClient.Text = ""
        sCliName.Text = ""
        sQuant.Text = 0
        sUn.Text = ""
        sUnit.Text = 0
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sBonus.Text = 0
        lDocName.Text = ""
        sNumber.Text = ""
        sDate.Text = ""
        sDocDate.Text = ""
        sVend.Text = ""
        sArm.Text = ""
        sMoeda.Text = ""
        sCambio.Text = 0
        sTaxaIva.Text = 0
        sIvaTp.Checked = False
        sEncNum.Text = ""
        lStockTp.Text = ""
        sCabo.Checked = False
        sCusto.Text = 0
        sCustoTot.Text = 0
        sLiquido.Text = 0
        sTotIva.Text = 0
        sTotal.Text = 0
        xClearData = True
    End Function
    ''' <summary>
    ''' Only "e" and "s" are handled; for any other language code the captions set in the designer
    ''' stay as they are.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Me.Text = "RobotNet - Transactions"
            lProd.Text = "Product"
            lDescr.Text = "Description"
            lQuant.Text = "Quantity"
            lUn.Text = "Units"
            lUnit.Text = "Unit Price"
            lDesct.Text = "Discounts"
            lClient.Text = "Client"
            lNumber.Text = "Document"
            lDate.Text = "Date"
            lDocDt.Text = "Document Date"
            lVend.Text = "Salesperson"
            lArm.Text = "Warehouse"
            lMoeda.Text = "Currency"
            lTaxaIva.Text = "VAT"
            sIvaTp.Text = "Price with VAT"
            lEncnum.Text = "Order Nr"
            sCabo.Text = "Product type Cable"
            lTotSem.Text = "Total w/o VAT"
            lTotIva.Text = "VAT Total"
            lTotCom.Text = "Total with VAT"
            sSoComStock.Text = "Show stock updates only"
            sSoEntradas.Text = "Show inputs only"
            btnFicha.Text = "Details"
            btnReturn.Text = "Return"
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Transacciones"
            lProd.Text = "Producto"
            lDescr.Text = "Descricion"
            lQuant.Text = "Quantity"
            lUn.Text = "Units"
            lUnit.Text = "Precio Unitario"
            lDesct.Text = "Discuentos"
            lClient.Text = "Client"
            lNumber.Text = "Document"
            lDate.Text = "Fecha"
            lDocDt.Text = "Fecha del Documento"
            lVend.Text = "Salesperson"
            lArm.Text = "Almacen"
            lMoeda.Text = "Moneda"
            lTaxaIva.Text = "Tax Rate"
            sIvaTp.Text = "IVA Incluso"
            lEncnum.Text = "N. de Request"
            sCabo.Text = "Producto tipo Cabo"
            lTotSem.Text = "Total sin IVA"
            lTotIva.Text = "Total de IVA"
            lTotCom.Text = "Total con IVA"
            sSoComStock.Text = "Muestra solo las que actualizan Stocks"
            sSoEntradas.Text = "Mostra solo las Entradas"
            btnFicha.Text = "Detales"
            btnReturn.Text = "Return"
        End If

        Return True
    End Function

    ''' <summary>
    ''' Closes this form, then opens the quotations form modally.
    ''' </summary>
    Private Sub miOrcam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOrcam.Click
        Me.Dispose()
        Dim form2 As New PCFPRO_Orçamentos()
        form2.ShowDialog()

    End Sub
End Class
