''' <summary>
''' Dialog that shows one order line from fPCFMOV for viewing or editing, with its unit prices,
''' discount and net totals. On load it fills the pick lists, then xGetItem reads the record at
''' mMovRec into shared module values and into the controls. Only after that does it build the VAT
''' rate list, because that list depends on the document date xGetItem reads. Save writes the
''' controls back to the locked record and recalculates, while Calc recalculates without writing;
''' both go through xCalcItem and redraw the same result boxes. Next and Prev move mMovRec along the
''' PCFMOV5 order within the same document number and reload through xGetItem.
''' </summary>
Public Class PCF224_Modify
    ''' <summary>
    ''' mIvaTp is assigned only in btnSave_Click. xGetItem declares a local of the same name, so
    ''' btnCalc_Click takes the tax-included code from the checkbox instead.
    ''' </summary>
    Dim mDocDt, xLoc, xLinha, mIvaTp As String
    ''' <summary>
    ''' Quantity as stored in A_QUANT for the loaded record, refreshed on every xGetItem call.
    ''' </summary>
    Dim xQuant As Double

    ''' <summary>
    ''' Steps run in a fixed order: pick lists first, so xGetItem can set their edit text; then the
    ''' item; then the VAT list, which needs the mDocDt that xGetItem fills.
    ''' </summary>
    Private Sub PCF224_Modify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The header shows the document number and client name already held in the shared module
        ' values.
        NicePanel1.HeaderText = Trim(mNumber) & " - " & Trim(mCliName)

        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5
        Dim Linp6 As Object
        Dim mUn(4), mPack(3) As String
        Dim K As Object
        ' Unit codes are padded to three characters, and the blank entry becomes the initial edit
        ' text.
        mUn(0) = "   "
        mUn(1) = "Mts"
        mUn(2) = "Km "
        mUn(3) = "Lts"
        mUn(4) = "Hr "
        For mcount = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(mcount, 0, mUn(mcount))
        Next
        sUn.EditText = mUn(0)

        sPack.AllHeaderCaptions = "Packaging"
        sPack.MaxVisible = 4
        mPack(0) = "   "
        mPack(1) = "BOB"
        mPack(2) = "PEC"
        mPack(3) = "ROL"
        For mcount = 0 To 3
            sPack.AddRow()
            sPack.set_ItemText(mcount, 0, mPack(mcount))
        Next
        sPack.EditText = mUn(0)

        ' The sx_ calls that follow read this warehouse table, which is closed before the next
        ' table is opened.
        XUSE(fPCFARM, "SHARE")

        sArm.AllHeaderCaptions = "Cod;Armazém"
        ' Because MaxVisible equals the record count, every warehouse shows without scrolling.
        sArm.MaxVisible = sx_RecCount()
        sx_GoTop()
        K = 0
        While sx_Eof() = 0
            sArm.AddRow()
            sArm.set_ItemText(K, 0, sx_GetString("A_CODE"))    'Codigos
            sArm.set_ItemText(K, 1, sx_GetString("A_NAME"))    'Nome
            K = K + 1
            sx_Skip(1)
        End While
        sx_Close()

        ' This default is replaced almost at once when xGetItem, called below, sets the box to the
        ' item's stored A_LOC.
        sArm.EditText = mArmazemDefeito

        XUSE(fPCFOBR, "SHARE")
        sObra.AllHeaderCaptions = "Cod;Name"
        Linp6 = sx_RecCount()
        sObra.MaxVisible = 10
        sx_GoTop()
        K = 0
        While sx_Eof() = 0
            sObra.AddRow()
            sObra.set_ItemText(K, 0, sx_GetString("O_OBRA"))    'Codigos
            sObra.set_ItemText(K, 1, sx_GetString("O_NAME"))    'Nome
            K = K + 1
            sx_Skip(1)
        End While
        sx_Close()

        ' The numeric boxes ignore regional settings and take their decimal symbol and digit count
        ' from mDecSym and mDec. The exchange rate box always shows five decimals.
        sUnitSemDesconto.NumberDetectRegionalOptions = False
        sUnitSemDesconto.NumberDigitGroupingSymbol = "~"
        sUnitSemDesconto.NumberDecimalSymbol = mDecSym
        sUnitSemDesconto.NumberDigitGroupingSymbol = mDecSep
        sUnitSemDesconto.NumberOfDecimalDigits = mDec
        sUnitComDesconto.NumberDetectRegionalOptions = False
        sUnitComDesconto.NumberDigitGroupingSymbol = "~"
        sUnitComDesconto.NumberDecimalSymbol = mDecSym
        sUnitComDesconto.NumberDigitGroupingSymbol = mDecSep
        sUnitComDesconto.NumberOfDecimalDigits = mDec
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        sCambio.NumberOfDecimalDigits = 5
        ' This call must stay before the VAT block, because DateValue(mDocDt) there parses the
        ' date this call reads from A_DATE.
        xGetItem(mMovRec)

        ' Taxas de IVA
        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4
        Dim mIvaNrs(3) As String
        ' The list always has four entries. For "POR", the top rate is 21 when the document date
        ' is on or after mIva6Changed and before mIva7Changed, and 23 otherwise. Countries not
        ' listed get four zeros.
        If mUserCountry = "POR" Then
            If DateValue(mDocDt) >= mIva6Changed And DateValue(mDocDt) < mIva7Changed Then
                mIvaNrs(0) = 0
                mIvaNrs(1) = 6
                mIvaNrs(2) = 13
                mIvaNrs(3) = 21
            Else
                mIvaNrs(0) = 0
                mIvaNrs(1) = 6
                mIvaNrs(2) = 13
                mIvaNrs(3) = 23
            End If
        ElseIf mUserCountry = "SPA" Then
            mIvaNrs(0) = 0
            mIvaNrs(1) = 7
            mIvaNrs(2) = 16
            mIvaNrs(3) = 20
        ElseIf mUserCountry = "MAD" Then
            mIvaNrs(0) = 0
            mIvaNrs(1) = 5
            mIvaNrs(2) = 13
            mIvaNrs(3) = 0
        Else
            mIvaNrs(0) = 0
            mIvaNrs(1) = 0
            mIvaNrs(2) = 0
            mIvaNrs(3) = 0
        End If
        For mcount = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(mcount, 0, mIvaNrs(mcount))
        Next

        ' In view mode Save is hidden, and xGetItem has already disabled the inputs.
        If mFunction = "View Item" Then
            btnSave.Visible = False
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Disposing closes the dialog without writing anything back.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The table is opened read-write here and the record is locked before any field is
        ' written; sx_Commit then stores the writes and sx_Close releases the table.
        mMov = XUSE(fPCFMOV, "RW")
        sx_Go(mMovRec)
        sx_Rlock(sx_RecNo())
        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        ' The text boxes are passed straight to sx_PutDouble, so their text must convert to a
        ' number.
        sx_PutDouble("A_QUANT", sQuant.Text)
        sx_PutString("A_Pack", sPack.EditText)
        sx_PutDouble("A_UNIT", sUnitSemDesconto.Text)
        sx_PutDouble("A_DESCT", sDesct1.Text)
        sx_PutDouble("A_DESCT2", sDesct2.Text)
        sx_PutDouble("A_DESCT3", sDesct3.Text)
        sx_PutDouble("A_DESCT4", sDesct4.Text)
        sx_PutDouble("A_BONUS", sBonus.Text)
        sx_PutDouble("A_IVA", sTaxaIva.Text)
        ' A checked box is stored as "-" and an unchecked one as "+"; xGetItem maps the code back
        ' to the box the same way.
        If sIvaTp.Checked = True Then
            sx_PutString("A_IVA_TP", "-")
        Else
            sx_PutString("A_IVA_TP", "+")
        End If
        ' The code just written is read back into the field so the recalculation below uses the
        ' saved value.
        mIvaTp = sx_GetString("A_IVA_TP")
        sx_PutString("A_LOC", sArm.EditText)
        sx_PutString("A_UN", sUn.EditText)
        sx_PutString("A_OBRA", sObra.EditText)
        sx_PutString("A_LINHA", sLinha.Text)
        sx_Commit()
        sx_Close()
        ' After this call the lines below read mUnit, mUnitAfterDiscount, mDesctAmt and mLiq, so
        ' they show whatever the call leaves there.
        xCalcItem(sQuant.Text, sUnitSemDesconto.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        sUnitSemDesconto.Text = mUnit
        sUnitComDesconto.Text = mUnitAfterDiscount
        'Tratar os valores do decimais...
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        ' The gross line value is quantity times unit, e.g. 3 × 10 gives "30.00".
        sLiqSemDesc.Text = Format((sQuant.Text * mUnit), "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")
        ' Any currency other than GBP also gets a second column multiplied by mCambio, e.g. unit
        ' 10 at rate 1.15 shows 11.50.
        If mMoeda <> "GBP" Then
            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit * mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount * mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit * mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount * mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format((sQuant.Text * mUnit * mCambio), "###,##0.00")
            sDesconto2.Text = Format((mDesctAmt * mCambio), "###,##0.00")
            sLiqComDesc2.Text = Format((mLiq * mCambio), "###,##0.00")
        End If
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Recalculates from the current control values without touching the record, taking the
        ' tax-included code straight from the checkbox.
        xCalcItem(sQuant.Text, sUnitSemDesconto.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, IIf(sIvaTp.Checked, "-", "+"), sTaxaIva.EditText, mMoeda, mCambio)
        sUnitSemDesconto.Text = mUnit
        sUnitComDesconto.Text = mUnitAfterDiscount
        'Tratar os valores do decimais...
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        sLiqSemDesc.Text = Format((sQuant.Text * mUnit), "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")
        If mMoeda <> "GBP" Then
            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit * mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount * mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit * mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount * mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format((sQuant.Text * mUnit * mCambio), "###,##0.00")
            sDesconto2.Text = Format((mDesctAmt * mCambio), "###,##0.00")
            sLiqComDesc2.Text = Format((mLiq * mCambio), "###,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' The table is opened shared and all fields are read before sx_Close. The loaded values go
    ''' into shared module variables such as mNumber, mQuant and mMoeda, which the handlers and
    ''' xCalcItem use afterwards.
    ''' </summary>
    Public Function xGetItem(ByVal mMovRec)
        Dim mIvaTp, mBonus As Object
        ' Vai buscar os dados dos itens da encomenda
        XUSE(fPCFMOV, "SHARE")
        sx_Go(mMovRec)
        ' The packaging list is shown only for records whose A_CABO is "S".
        If sx_GetString("A_CABO") = "S" Then
            sPack.Visible = True
        Else
            sPack.Visible = False
        End If
        mNumber = sx_GetString("A_NUMBER")
        mCliCode = sx_GetString("A_CLIENT")
        mStatus = sx_GetString("A_STATUS")
        mQuant = sx_GetDouble("A_QUANT")
        xQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        mIvaTp = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
        mCambio = sx_GetDouble("A_CAMBIO")
        mDocDt = xx_GetDateString("A_DATE")
        xLoc = sx_GetString("A_LOC")
        mBonus = sx_GetDouble("A_BONUS")
        mType = sx_GetString("A_DOC_TP")
        ' The calculation runs on the stored values before the controls are filled, so the totals
        ' match the record as saved.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
        sProduct.Text = sx_GetString("A_PRODUCT")
        sDesc1.Text = sx_GetString("A_DESC_1")
        sDesc2.Text = sx_GetString("A_DESC_2")
        sDesc3.Text = sx_GetString("A_DESC_3")
        sDesc4.Text = sx_GetString("A_DESC_4")
        sQuant.Text = mQuant
        sPack.EditText = sx_GetString("A_Pack")
        sUnitSemDesconto.Text = mOriginalUnitBeforeDiscount
        Label18.Text = mMoeda
        Label19.Text = mMoeda
        sCambio.Text = mCambio
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sBonus.Text = mBonus
        sTaxaIva.EditText = mTaxaIva
        sTaxaIva.Text = sx_GetDouble("A_IVA")
        ' Iva inclusive
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If

        sArm.EditText = xLoc
        sUn.EditText = sx_GetString("A_UN")
        sObra.EditText = sx_GetString("A_OBRA")
        xLinha = sx_GetString("A_LINHA")
        sLinha.Text = xLinha
        ' Every field read in this method happens above this close.
        sx_Close()
        ' For GBP the second currency column and the exchange rate box are hidden, and the later
        ' formatting skips filling them.
        If mMoeda = "GBP" Then
            Hdr2.Visible = False
            sUnitSem2.Visible = False
            sUnitCom2.Visible = False
            sLiqSemDesc2.Visible = False
            sDesconto2.Visible = False
            sLiqComDesc2.Visible = False
            Label16.Visible = False
            sCambio.Visible = False
        End If
        sUnitSemDesconto.Text = mUnit
        sUnitComDesconto.Text = mUnitAfterDiscount
        'Tratar os valores do decimais...
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        sLiqSemDesc.Text = Format((sQuant.Text * mUnit), "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")
        If mMoeda = "GBP" Then
            Hdr1.Text = mMoeda
        Else
            Hdr1.Text = mMoeda
            ' The second column is labelled "Euros" whenever the line currency is not GBP.
            Hdr2.Text = "Euros"
            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit * mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount * mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit * mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount * mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format((sQuant.Text * mUnit * mCambio), "###,##0.00")
            sDesconto2.Text = Format((mDesctAmt * mCambio), "###,##0.00")
            sLiqComDesc2.Text = Format((mLiq * mCambio), "###,##0.00")
        End If
        ' View mode disables every input and puts focus on Cancel. In edit mode only the product
        ' and the discounted unit price stay read-only.
        If mFunction = "View Item" Then
            sProduct.Enabled = False
            sLinha.Enabled = False
            sDesc1.Enabled = False
            sDesc2.Enabled = False
            sDesc3.Enabled = False
            sDesc4.Enabled = False
            sQuant.Enabled = False
            sPack.Enabled = False
            sUnitSemDesconto.Enabled = False
            sUnitComDesconto.Enabled = False
            sCambio.Enabled = False
            sDesct1.Enabled = False
            sDesct2.Enabled = False
            sDesct3.Enabled = False
            sDesct4.Enabled = False
            sBonus.Enabled = False
            sTaxaIva.Enabled = False
            sIvaTp.Enabled = False
            sArm.Enabled = False
            sUn.Enabled = False
            sObra.Enabled = False
            btnCancel.Focus()
        Else
            sProduct.Enabled = False
            sUnitComDesconto.Enabled = False
        End If
    End Function

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFMOV, "SHARE")
        ' The PCFMOV5 order defines which record counts as the next line.
        sx_SetDeleted(-1)
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_Go(mMovRec)
        sx_Skip(1)
        ' Reaching the end of the table, or a record with a different document number, both stop
        ' here with the same message and leave the current line shown.
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("End of Document")
            Exit Sub
        End If
        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("End of Document")
            Exit Sub
        Else
            ' mMovRec is updated and the table closed before xGetItem, which opens the table again
            ' itself. The VAT rate list is not rebuilt here.
            mMovRec = sx_RecNo()
            sx_Close()
            xGetItem(mMovRec)
        End If
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFMOV, "SHARE")
        sx_SetDeleted(-1)
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_Go(mMovRec)
        sx_Skip(-1)
        ' This mirrors btnNext_Click, stepping back one record and stopping at the start of the
        ' table or at a different document number.
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Beginning of Document")
            Exit Sub
        End If
        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Beginning of Document")
            Exit Sub
        Else
            mMovRec = sx_RecNo()
            sx_Close()
            xGetItem(mMovRec)
        End If

    End Sub

End Class
