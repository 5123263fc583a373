' Adds one line to a document whose header is read from the PCFENT table. On load the form reads
' the header and the party's F_SIN, fills the unit, packaging, VAT-rate and warehouse pickers, and
' works out the next line number. The user types a prefix and picks one of three searches:
' xOpenProds checks that a match exists, and xShowProducts lists every product whose key starts
' with that prefix. Double-clicking a row loads its price, VAT and discounts and unlocks the entry
' fields. Saving appends the line to PCFMOV, then runs the stock update and the document
' recalculation. The module-level variables mFilter, mNumber and mUnit carry state between these
' steps.
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Win.UltraWinGrid
Imports Apollo.ApolloAPI

Public Class PCF222_AddItem
    ''' <summary>
    ''' Backing table for Grid1. Its columns are defined once in Load, and xShowProducts clears and
    ''' refills it on every search.
    ''' </summary>
    Dim DT1 As New DataTable("Products")
    ''' <summary>
    ''' Invoice date of the header as a date string. It chooses the Portuguese VAT rate set and is
    ''' written to both date fields of the saved line.
    ''' </summary>
    Dim mInvDt As String
    ''' <summary>
    ''' F_SIN of the header's party, or empty when the party code is not found. It is saved as
    ''' A_CONTRIB.
    ''' </summary>
    Dim mForSin As String
    ''' <summary>
    ''' Sign written to A_IVA_TP. It is set only in btnSave_Click, from sIvaTp: checked gives "-"
    ''' and unchecked gives "+".
    ''' </summary>
    Dim mIvaTp As String

    Private Sub PCF222_AddItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mDoIva As Double

        ' Each block in this form opens one table with XUSE, works on it through sx_ calls and
        ' closes it before the next table is opened.
        XUSE(fPCFENT, "SHARE")

        ' Positions on the header record whose record number is held in mPointer1. The header
        ' fields are then copied into module variables, so the table can be closed right away.
        sx_Go(mPointer1)
        mNumber = sx_GetString("F_NUMBER")
        mForCode = sx_GetString("F_CLIENT")
        mForName = sx_GetString("F_NAME")
        mStatus = sx_GetString("F_STATUS")
        mType = sx_GetString("F_TYPE")
        mStockTp = sx_GetString("F_STOCK_TP")
        mInvDt = xx_GetDateString("F_INV_DT")
        mDoIva = sx_GetDouble("F_TOTLIQ")
        mMoeda = sx_GetString("F_MOEDA")
        mRound = sx_GetInteger("F_ROUND")
        mCambio = sx_GetDouble("F_CAMBIO")
        sx_Close()

        XUSE(fPCFFOR, "SHARE")
        ' Seeks the party code on the PCFFOR1 order. An Eof result after the seek means there was
        ' no match, and the code then falls back to an empty F_SIN.
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        If sx_Eof() = 0 Then
            mForSin = sx_GetString("F_SIN")
        Else
            mForSin = ""
        End If
        sx_Close()

        Dim vArrayUn(4), i

        ' The picker needs its rows created before ItemText can fill them, so the row count here
        ' must match the size of the array.
        For i = 0 To 4
            sUn.AddRow()
        Next
        vArrayUn(0) = "   "
        vArrayUn(1) = "Mts"
        vArrayUn(2) = "Km "
        vArrayUn(3) = "Lts"
        vArrayUn(4) = "Hr "
        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5
        For i = 0 To 4
            sUn.ItemText(i, 0) = vArrayUn(i)
        Next
        ' Both the first unit and the first packaging entry are blank, so neither a unit nor a
        ' packaging is preselected.
        sUn.EditText = vArrayUn(0)

        Dim vArrayPeca(3)
        For i = 0 To 3
            sPack.AddRow()
        Next
        vArrayPeca(0) = "   "
        vArrayPeca(1) = "BOB"
        vArrayPeca(2) = "PEC"
        vArrayPeca(3) = "ROL"
        sPack.AllHeaderCaptions = "Packaging"
        sPack.MaxVisible = 4
        For i = 0 To 3
            sPack.ItemText(i, 0) = vArrayPeca(i)
        Next
        sPack.EditText = vArrayUn(0)

        Dim vArrayIva(3), mFact

        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4

        ' The VAT list always has four entries and always starts with 0. Only the rates and the
        ' default selection depend on the country. Portugal defaults to the fourth entry, Spain
        ' and "MAD" to the third, and any other country gets all zeros.
        If mUserCountry = "POR" Then
            ' Invoices dated on or after mIva6Changed and strictly before mIva7Changed use the old
            ' Portuguese rates. Dates outside that range use the current rates.
            If DateValue(mInvDt) >= mIva6Changed And DateValue(mInvDt) < mIva7Changed Then
                vArrayIva(0) = 0
                vArrayIva(1) = mIva1old
                vArrayIva(2) = mIva2old
                vArrayIva(3) = mIva3old
            Else
                vArrayIva(0) = 0
                vArrayIva(1) = mIva1
                vArrayIva(2) = mIva2
                vArrayIva(3) = mIva3
            End If
            mFact = vArrayIva(3)
            sTaxaIva.EditText = vArrayIva(3)
        ElseIf mUserCountry = "SPA" Then
            vArrayIva(0) = 0
            vArrayIva(1) = mIva1 ' 7
            vArrayIva(2) = mIva2 ' 16
            vArrayIva(3) = mIva3 '20
            mFact = vArrayIva(2)
            sTaxaIva.EditText = vArrayIva(2)
        ElseIf mUserCountry = "MAD" Then
            vArrayIva(0) = 0
            vArrayIva(1) = mIva1
            vArrayIva(2) = mIva2
            vArrayIva(3) = 0
            mFact = vArrayIva(2)
            sTaxaIva.EditText = vArrayIva(2)
        Else
            vArrayIva(0) = 0
            vArrayIva(1) = 0
            vArrayIva(2) = 0
            vArrayIva(3) = 0
            mFact = vArrayIva(0)
            sTaxaIva.EditText = vArrayIva(0)
        End If
        Dim i2
        ' The rows are added only after the country branch, so the list always shows the rates
        ' chosen above.
        For i2 = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(i2, 0) = vArrayIva(i2)
        Next


        XUSE(fPCFARM, "SHARE")

        sArm.AllHeaderCaptions = "Cod;Armazém"
        ' Sets the visible rows to the number of warehouse records, so the whole list shows
        ' without scrolling.
        sArm.MaxVisible = sx_RecCount()

        Dim mCount As Object = 0
        sx_GoTop()
        ' One picker row per warehouse, in table order. mCount is the row index for ItemText.
        While sx_Eof() = 0
            sArm.AddRow()
            sArm.ItemText(mCount, 0) = sx_GetString("A_CODE")
            sArm.ItemText(mCount, 1) = sx_GetString("A_NAME")
            mCount = mCount + 1
            sx_Skip(1)
        End While
        sx_Close()
        sArm.EditText = mArmazemDefeito

        ' mCount is reused as a three-space marker that means no line number has been found yet.
        mCount = Space(3)

        'MUITO IMPORTNATE FECHAR O MOVIMENTO ANTES DE ABRIR O DE SUPPLIERS :)
        XUSE(fPCFMOV, "SHARE")
        ' PCFMOVB keys on type followed by document number, so seeking "1" plus mNumber lands on
        ' this document's first type-1 line. The loop stops when either key part changes or at end
        ' of file.
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("1" + mNumber)
        While sx_GetString("A_TYPE") = "1" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
            ' Blank line numbers and "999" are skipped. mCount keeps the last other line number
            ' met in index order.
            If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then
                mCount = sx_GetString("A_LINHA")
            End If
            sx_Skip(1)
        End While
        sx_Close()
        ' With no existing lines, numbering starts at "002". Otherwise the step is 2, padded to
        ' three digits: "004" becomes 4 + 1002 = 1006, and the three characters after the first
        ' digit give "006". From "998" the result would be "000".
        If mCount = Space(3) Then
            mCount = "002"
        Else
            mCount = Mid((CType(mCount, Integer) + 1002), 2, 3)
        End If
        sLinha.Text = mCount

        ' CABEÇALHO DA GRID 
        Dim mColumn As New DataColumn("Product", GetType(System.String))
        ' MaxLength limits the product code to 16 characters and the name to 35 in the table.
        mColumn.MaxLength = 16
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Name", GetType(System.String))
        mColumn.MaxLength = 35
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Price1", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Price2", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Price3", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Price4", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Price5", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Price6", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(mColumn)

        Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price3").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price4").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price5").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price6").Width = 70
        ' Recno holds the product's record number, so a double-click can return to the record with
        ' sx_Go instead of seeking again. It is hidden because it is only needed internally.
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Hidden = True

        ' When mDec is 5, prices show five decimals. Any other value shows two.
        If mDec = 5 Then
            Grid1.DisplayLayout.Bands(0).Columns("Price1").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price2").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price3").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price4").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price5").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price6").Format = "##,##0.00000"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Price1").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price2").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price3").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price4").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price5").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price6").Format = "###,##0.00"
        End If

        ' Packaging only appears after a double-click on a product whose P_CABO is "S".
        lblPack.Visible = False
        sPack.Visible = False
        Me.Focus()
        NicePanel1.Focus()
        sProduct.Focus()

        ' Every entry field stays locked until a product is chosen. xUnProtect unlocks the same
        ' fields.
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sPack.Enabled = False
        sUnit.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False

        NicePanel2.Height = 688
        Grid1.Height = 648

        ' The discounts are reset so that values from an earlier product are not carried over
        ' before xDescon refills them.
        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0

        If mType = "C" Then
            Label22.Visible = True
        Else
            Label22.Visible = False
        End If

        sUnit.NumberDetectRegionalOptions = False
        ' The grouping symbol is set twice, so the value that stays in effect is mDecSep.
        ' Separators and decimals follow the module settings rather than Windows regional options.
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' mFilter is cleared because it is module-level and would otherwise steer the next search.
        mFilter = ""
        Me.Dispose()
    End Sub

    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' mFilter must be set before xOpenProds, because xShowProducts reads mFilter instead of a
        ' parameter. Fam searches by product code (PCFPRO1), Gen by P_REF_GEN (PCFPRO4) and Nom by
        ' name (PCFPRO2).
        mFilter = "Fam"
        Call xOpenProds(mFilter)
    End Sub

    ' PROCURAR POR GENÉRICO
    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        Call xOpenProds(mFilter)
    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        Call xOpenProds(mFilter)
    End Sub
    ''' <summary>
    ''' Checks that a search text exists and that the seek on the chosen order finds something, then
    ''' closes the table and hands off to xShowProducts, which reopens it and does the actual
    ''' listing.
    ''' </summary>
    Function xOpenProds(ByVal mTypeSearch)

        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation, mSystemName)
            sProduct.Focus()
            Exit Function
        End If

        XUSE(fPCFPRO, "SHARE")

        ' A value other than the three known ones leaves the table's current order unchanged.
        Select Case mTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))

        If sx_Eof() = True Then
            sx_Close()
            MsgBox("does not existm produtos para essa selecção", MsgBoxStyle.Exclamation, mSystemName)
            Exit Function
        End If

        sx_Close()

        Call xShowProducts()

    End Function
    ''' <summary>
    ''' Lists the products whose key field, chosen by mFilter, starts with the trimmed search text.
    ''' Each row stores the product's record number for the double-click handler.
    ''' </summary>
    Function xShowProducts()

        Dim xProdLen, WProd As Object, r As DataRow

        DT1.Clear()

        XUSE(fPCFPRO, "SHARE")

        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))

        ' Only the first xProdLen characters of each key are compared. For example, the text "AB"
        ' gives a length of 2: "ABC1" yields "AB" and is listed, while "AC01" yields "AC" and ends
        ' the loop. This relies on the seek landing on the first key that is at least "AB".
        xProdLen = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case "Fam"
                WProd = Mid(sx_GetString("P_PRODUCT"), 1, xProdLen)
            Case "Gen"
                WProd = Mid(sx_GetString("P_REF_GEN"), 1, xProdLen)
            Case "Nom"
                WProd = Mid(sx_GetString("P_NAME"), 1, xProdLen)
        End Select

        While WProd = Trim(sProduct.Text) And Not sx_Eof()

            'NICE GRID LIGHT
            r = DT1.NewRow()
            Dim xProduct, xName, mPrice
            xProduct = sx_GetString("P_PRODUCT")
            xName = sx_GetString("P_NAME")
            mPrice = sx_GetDouble("P_VEN1E")
            r("Product") = sx_GetString("P_PRODUCT")
            r("Name") = sx_GetString("P_NAME")
            ' Shown stock is the initial stock plus the quantity field.
            r("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            r("Price1") = sx_GetDouble("P_VEN1E")
            r("Price2") = sx_GetDouble("P_VEN2E")
            r("Price3") = sx_GetDouble("P_VEN3E")
            r("Price4") = sx_GetDouble("P_VEN4E")
            r("Price5") = sx_GetDouble("P_VEN5E")
            r("Price6") = sx_GetDouble("P_VEN6E")
            r("Recno") = sx_RecNo()
            DT1.Rows.Add(r)

            sx_Skip(1)

            ' The key is re-read only while records remain. At Eof, WProd keeps its last value and
            ' the Eof test ends the loop.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        WProd = Mid(sx_GetString("P_PRODUCT"), 1, xProdLen)
                    Case "Gen"
                        WProd = Mid(sx_GetString("P_REF_GEN"), 1, xProdLen)
                    Case "Nom"
                        WProd = Mid(sx_GetString("P_NAME"), 1, xProdLen)
                End Select
            End If

        End While

        sx_Close()

        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()

        ' The first row is made active and selected, so a double-click or Enter can act on it
        ' straight away.
        If Grid1.Rows.Count > 0 Then

            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True

        End If

    End Function

    ''' <summary>
    ''' xCalcItem leaves its results in mLiq and mUnitAfterDiscount. The gross total is quantity
    ''' times unit price, and the discount shown is gross minus net. For example, quantity 2 at
    ''' 10.00 with a net of 18.00 shows 20.00, 18.00 and 2.00.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")

        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")

        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")

        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        Dim mWarn, mRecno
        ' Without an active row there is nothing to load, so the handler returns.
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mindx = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows.Item(mindx).Cells("Product").Text
        mRecno = Grid1.Rows.Item(mindx).Cells("Recno").Text

        XUSE(fPCFPRO, "SHARE")

        ' Returns to the product through the hidden Recno column instead of seeking its code
        ' again.
        sx_Go(mRecno)

        mProduct = sx_GetString("P_PRODUCT")
        Dim mNome
        mNome = sx_GetString("P_NAME")
        Dim mEPMC = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim mPeca = sx_GetString("P_CABO")
        mWarn = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        sx_Close()

        ' The discount fields below show mDesct1 to mDesct4 as they stand after xDescon returns
        ' for this party and product.
        Call xDescon("F", mForCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = mNome

        ' Only the first price, P_VEN1E, fills the unit price. The other five prices are kept in
        ' mUnit2 to mUnit6.
        sUnit.Text = mUnit

        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4

        sTaxaIva.EditText = mTaxaIva
        sQuant.Text = "1"

        ' The net total starts at one unit at the first price, until Calc or Save recomputes it.
        mLiq = sQuant.Text * mUnit

        If mPeca = "S" Then
            lblPack.Visible = True
            sPack.Visible = True
        End If

        Dim mKg
        mKg = mUnit

        ' A non-blank P_WARN is shown to the user before entry continues.
        If Trim(mWarn) <> "" Then
            MsgBox(mWarn, MsgBoxStyle.Information, mSystemName)
        End If
        xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
    End Sub
    ''' <summary>
    ''' Unlocks the line fields for the chosen product and locks the code, so the code cannot change
    ''' after the product's data has been loaded.
    ''' </summary>
    Function xUnProtect()
        sProduct.Enabled = False
        sDesc1.Enabled = True
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sPack.Enabled = True
        sUnit.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
    End Function
    ''' <summary>
    ''' Runs when the grid binds its data. It reapplies widths and formats for the first two price
    ''' columns: two decimals when mDec is 2, five otherwise.
    ''' </summary>
    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout

        Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70

        If mDec = 2 Then
            Grid1.DisplayLayout.Bands(0).Columns("Price1").Format = "##,###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price2").Format = "##,###,##0.00"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Price1").Format = "###,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price2").Format = "###,##0.00000"
        End If

    End Sub

    Private Sub PCF122_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        sProduct.SetFocus()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mRegion, mDept, mCabo

        ' The button is disabled at once and re-enabled on every early exit. This way a second
        ' click cannot append a duplicate line.
        btnSave.Enabled = False

        ' The totals are recomputed from the current fields, so the saved line matches what is
        ' shown even if Calc was never pressed.
        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")

        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")

        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")

        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        If sIvaTp.Checked = True Then
            mIvaTp = "-"
        Else
            mIvaTp = "+"
        End If

        mErrosTexto = ""

        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical, mSystemName)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If

        ' A zero price always asks for confirmation: one message when the product code is blank,
        ' another when it is not. Answering No leaves the form open for editing.
        If Trim(sProduct.Text) = "" And sUnit.Text = 0 Then
            If MsgBox("Sem Product Code e preço zero?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        Else
            If sUnit.Text = 0 Then
                If MsgBox("Price unitário igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        XUSE(fPCFMOV, "RW")
        ' The new blank record is locked by its record number while its fields are written. The
        ' commit happens before the unlock and close.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        ' Type "1", this document number and sLinha are what the line-number scan in Load reads,
        ' so they must stay consistent with PCFMOVB.
        sx_PutString("A_TYPE", "1")
        sx_PutString("A_DOC_TP", mDocTp)
        sx_PutString("A_NUMBER", mNumber)
        sx_PutString("A_CLIENT", mForCode)
        sx_PutString("A_PRODUCT", sProduct.Text)
        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        sx_PutDouble("A_QUANT", sQuant.Text)
        sx_PutString("A_UN", sUn.EditText)
        sx_PutString("A_KM", Space(1))
        sx_PutDouble("A_UNIT", sUnit.Text)
        sx_PutDouble("A_DESCT", sDesct1.Text)
        sx_PutDouble("A_DESCT2", sDesct2.Text)
        sx_PutDouble("A_DESCT3", sDesct3.Text)
        sx_PutDouble("A_DESCT4", sDesct4.Text)
        sx_PutDouble("A_IVA", sTaxaIva.EditText)
        sx_PutString("A_IVA_TP", mIvaTp)
        sx_PutDateString("A_DATE", mInvDt)
        sx_PutDateString("A_DATE_DOC", mInvDt)
        sx_PutString("A_MOEDA", mMoeda)
        sx_PutDouble("A_CAMBIO", mCambio)
        sx_PutString("A_TAXA", "C")
        sx_PutInteger("A_ROUND", mRound)
        sx_PutString("A_STATUS", "C")
        sx_PutString("A_LOC", sArm.EditText)
        sx_PutString("A_LINHA", sLinha.Text)
        sx_PutString("A_STOCK_TP", mStockTp)
        sx_PutString("A_REGION", mRegion)
        sx_PutString("A_DEPT", mDept)
        sx_PutString("A_CLASS", mCliClass)
        sx_PutString("A_CONTRIB", mForSin)
        sx_PutString("A_CABO", mCabo)

        ' Descriptions starting with "BOB/" or "ROL/" also store their first 20 characters in
        ' A_BOBINE.
        If Mid(sDesc2.Text, 1, 4) = "BOB/" Or Mid(sDesc2.Text, 1, 4) = "ROL/" Then
            sx_PutString("A_BOBINE", Mid(sDesc2.Text, 1, 20))
        End If

        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        Dim bb = Trim(sProduct.Text)
        Dim aaa = sArm.EditText
        mQuant = sQuant.Text

        ' Stock is updated only for stock-type documents that have a product code. It runs after
        ' the line has been committed and its table closed.
        If mStockTp = "S" And Trim(sProduct.Text) <> "" Then
            Call xUpdatePro("Add", bb, mType, mQuant, aaa, mInvDt, 0, "")
        End If

        ' Recalculating the document and distributing costs come last, after the new line is in
        ' PCFMOV. mFilter is then cleared and the form disposed.
        xCalcDocForn(mNumber)

        xDistribuiCustos()

        mFilter = ""

        Me.Dispose()

    End Sub

End Class
