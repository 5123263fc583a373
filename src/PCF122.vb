' Adds one item line to a client document. On load the form reads the document header and the
' client record, then lets the user pick a product either by typing a full code or by a prefix
' search listed in Grid1. It fills in price, discounts, cost and VAT for that product, and on save
' appends one line to the movements table. The search buttons and the F10 to F12 keys set the
' shared mFilter, which xOpenProds and xShowProducts use to choose the index. For credit documents
' (type "C"), btnCheck copies values from the original invoice line and keeps its record number,
' so the save can stamp the credit number back onto that line. Each block opens its table with
' XUSE, works on it through the sx_ calls and closes it before another table is opened.
Imports Apollo.ApolloAPI
Imports Infragistics.Win

Public Class PCF122
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Product search results shown in Grid1, rebuilt by xShowProducts on each search; its hidden
    ''' Recno column lets a double-click jump straight to the product record.
    ''' </summary>
    Dim DT1 As New DataTable("Products")
    ''' <summary>
    ''' Reels of the product in the active grid row, rebuilt by Grid1_AfterRowActivate each time a
    ''' row is activated.
    ''' </summary>
    Dim DT2 As New DataTable("Reels")
    Dim mSelectedProduct

    ''' <summary>
    ''' The P_VEN1E price as it stood when the product was picked, before the user edits sUnit.
    ''' </summary>
    Dim xOriginalUnit As Double

    ''' <summary>
    ''' Document type read from the header; "C" switches on the credit-note fields and checks, both
    ''' on load and on save.
    ''' </summary>
    Dim mType As String
    Dim mCliSin As String
    Dim mDocDt As String
    Dim mCabo As String
    ''' <summary>
    ''' Product cost (P_EPMC); btnSave asks for a password when the discounted unit price falls
    ''' below it.
    ''' </summary>
    Dim mPmc As Double
    ''' <summary>
    ''' Ecovalue per unit, taken from the product record and then overridden by any dated PCFECO
    ''' entry; it is written to A_ECOVALOR on save.
    ''' </summary>
    Dim mEcovalorUnit As Double
    Dim mIvaTp As String
    Dim mSin As String
    Dim mCliType As String
    Dim mCliClass As String
    ''' <summary>
    ''' Record number of the original invoice line found by btnCheck. It stays 0 until btnCheck
    ''' succeeds, and btnSave only updates that line when it is above 0.
    ''' </summary>
    Dim mNumeroInvoice As Double
    ''' <summary>
    ''' Region and department copied from the header at load, so the saved line carries the
    ''' document's values.
    ''' </summary>
    Dim mHdrRegion As String
    Dim mHdrDept As String


#Region "Eventos"


    ''' <summary>
    ''' Reads the header record at mPointer1 into the shared variables, then the client record,
    ''' builds the unit and VAT pick lists, and works out the next line number. It also defines both
    ''' tables and starts with every item field locked until a product is chosen.
    ''' </summary>
    Private Sub PCF122_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        xSetTooltips()

        XUSE(fPCFFCT, "SHARE")
        ' Positions directly on the header record by its stored record number, with no seek, so
        ' mPointer1 must already hold a valid record of that table.
        sx_Go(CInt(mPointer1))

        mType = sx_GetString("F_TYPE")

        mNumber = sx_GetString("F_NUMBER")
        mCliCode = sx_GetString("F_CLIENT")
        mDocDt = xx_GetDateString("F_INV_DT")
        Dim mPP = sx_GetInteger("F_DAYS_PP")
        Dim mPrevDt = IIf(Trim(sx_GetString("F_PREV_DT")) = "", xNodate, xx_GetDateString("F_PREV_DT"))
        mVend = sx_GetString("F_VEND")
        mStatus = sx_GetString("F_STATUS")
        mMoeda = sx_GetString("F_MOEDA")
        mCambio = sx_GetDouble("F_CAMBIO")
        Dim mTaxa = sx_GetString("F_TAXA")
        mRound = sx_GetInteger("F_ROUND")
        Dim mDept = sx_GetString("F_DEPT")
        mHdrDept = mDept
        mStockTp = sx_GetString("F_STOCK_TP")
        Dim mRegion = sx_GetString("F_REGION")
        mHdrRegion = mRegion
        mDownTp = sx_GetString("F_DOWN_TP")
        mDown = sx_GetDouble("F_DOWN")

        mSin = sx_GetString("F_SIN")

        sx_Close()

        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        ' Looks the client up by code on the PCFCLI1 index; the plafond values read here feed the
        ' credit-limit checks in btnSave.
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then

            mCliClass = sx_GetString("C_CLASS")
            Dim mCliNivel = sx_GetString("C_NIVEL")
            mCliType = sx_GetString("C_TYPE")
            mCliSin = sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
        Else
            ' With no client found these stay blank, so the saved line gets empty A_CLASS and
            ' A_TYPECLI values.
            mCliClass = ""
            mCliType = ""
            mCliSin = ""
        End If
        sx_Close()

        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5
        Dim mUnit() As String
        ReDim mUnit(4)
        ' The first entry is blank and becomes the default shown unit.
        mUnit(0) = "   "
        mUnit(1) = "Mts"
        mUnit(2) = "Km "
        mUnit(3) = "Lts"
        mUnit(4) = "Hrs"
        Dim i As Integer
        For i = 0 To 4
            sUn.AddRow()
            sUn.ItemText(i, 0) = mUnit(i)
        Next i
        sUn.EditText = mUnit(0)

        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4
        Dim mVatRate() As String
        ReDim mVatRate(3)
        ' The VAT list is filled only for UK users, with the rates 0 and 20; for any other country
        ' it stays empty.
        If mUserCountry = "UK" Then
            mVatRate(0) = 0
            mVatRate(1) = 20
            For i = 0 To 1
                sTaxaIva.AddRow()
                sTaxaIva.ItemText(i, 0) = mVatRate(i)
            Next i
        End If

        Dim mLinha = Space(3)
        ' Scans the existing lines of this document (type "2" plus its number) in PCFMOVB order,
        ' keeping the last A_LINHA that is neither blank nor "999".
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & mNumber)
        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
            If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then
                mLinha = sx_GetString("A_LINHA")
            End If
            sx_Skip(1)
        End While
        sx_Close()
        ' The first line gets "002". Otherwise 1002 is added so the number always has four digits,
        ' and Mid drops the leading digit, giving the next even step zero-padded. For example, a
        ' last line of "005" gives 1007 and then "007".
        If mLinha = Space(3) Then
            mLinha = "002"
        Else
            mLinha = Mid((CInt(mLinha) + 1002), 2, 3)
        End If
        sLinha.Text = CStr(mLinha)


        'Defines the structure of the table/grid's table
        Dim C As New DataColumn("Product", GetType(System.String))
        ' MaxLength bounds the product code and name to 16 and 35 characters in the table.
        C.MaxLength = 16
        DT1.Columns.Add(C)

        C = New DataColumn("Name", GetType(System.String))
        C.MaxLength = 35
        DT1.Columns.Add(C)
        C = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(C)

        C = New DataColumn("Price1", GetType(System.Double))
        DT1.Columns.Add(C)
        C = New DataColumn("Price2", GetType(System.Double))
        DT1.Columns.Add(C)
        C = New DataColumn("Price3", GetType(System.Double))
        DT1.Columns.Add(C)
        C = New DataColumn("Price4", GetType(System.Double))
        DT1.Columns.Add(C)
        C = New DataColumn("Price5", GetType(System.Double))
        DT1.Columns.Add(C)
        C = New DataColumn("Price6", GetType(System.Double))
        DT1.Columns.Add(C)
        C = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(C)

        Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price3").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price4").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price5").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price6").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Hidden = True
        ' When mDec is 5, prices show five decimals; any other setting shows two.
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

        DT2.Columns.Add("Type")
        DT2.Columns.Add("ReelId")
        DT2.Columns.Add("Date")
        DT2.Columns.Add("Location")
        DT2.Columns.Add("Supplier")
        DT2.Columns.Add("Pass")
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Initial")
        DT2.Columns.Add("Cuts")
        DT2.Columns.Add("Actual")
        ' Recno holds the reel's record number as text, because these columns are added without a
        ' type.
        DT2.Columns.Add("Recno")

        Me.Focus()

        NicePanel1.Focus()
        sProduct.Focus()
        ' Every item field stays disabled until a product is chosen or a blank code is accepted;
        ' xUnProtect turns them on.
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sUnit.Enabled = False
        sCusto.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False
        sObs.Enabled = False

        ' The discount values are reset here because xDescon later fills these shared variables
        ' for the chosen product.
        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0

        ' Credit notes show the original invoice number, the check button and a read-only invoice
        ' date, which btnCheck fills from the original line.
        If mType = "C" Then
            sInvoice.Visible = True
            Label22.Visible = True
            btnCheck.Visible = True
            lblDateDev.Visible = True
            lblDateDev.Text = "Invoice Date"
            sDateDev.Visible = True
            sDateDev.Enabled = False
        Else
            sInvoice.Visible = False
            Label22.Visible = False
            btnCheck.Visible = False
        End If

        ' Regional detection is off so these fields use mDecSym, mDecSep and mDec rather than the
        ' machine's settings.
        ' The numeric edits start at zero (their numeric mode was kept in the ActiveX state).
        For Each xc As Control In New Control() {sQuant, sUnit, sCusto, sDesct1, sDesct2, sDesct3, sDesct4} : xc.Text = "0" : Next
        ' Regional detection is switched off so that the decimal symbol, grouping symbol and
        ' number of decimals come from mDecSym, mDecSep and mDec; the second grouping assignment
        ' replaces the "~" set just before it.
        sUnit.NumberDetectRegionalOptions = False
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec

        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Clears mFilter so that the next product search starts without a filter, then closes the
    ''' form.
    ''' </summary>
    Private Sub cmdReturn_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        mFilter = ""
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Fills DT1 with every product whose key, in the index chosen by mFilter, starts with the
    ''' typed text, then binds the table to Grid1. "Fam" uses PCFPRO1 and compares P_PRODUCT, "Gen"
    ''' uses PCFPRO4 and compares P_REF_GEN, and "Nom" uses PCFPRO2 and compares P_NAME.
    ''' </summary>
    Function xShowProducts()
        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")
        Dim mLen
        Dim mLenProduct
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        ' The prefix length is the trimmed input length. For example, typing "AB1" compares the
        ' first 3 characters of each key with "AB1" and stops at the first key that differs.
        mLen = Len(Trim(sProduct.Text))
        Select Case mFilter
            Case "Fam"
                mLenProduct = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case "Gen"
                mLenProduct = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case "Nom"
                mLenProduct = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select
        While mLenProduct = Trim(sProduct.Text) And Not sx_Eof()
            Dim NewRow As DataRow = DT1.NewRow
            Dim mProduct = sx_GetString("P_PRODUCT")
            Dim mName = sx_GetString("P_NAME")
            Dim mUni = sx_GetDouble("P_VEN1E")
            NewRow.Item("Product") = sx_GetString("P_PRODUCT")
            NewRow.Item("Name") = sx_GetString("P_NAME")
            ' Stock is shown as initial stock plus the quantity field, for example 10 plus 4 gives
            ' 14.
            NewRow.Item("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            NewRow.Item("Price1") = sx_GetDouble("P_VEN1E")
            NewRow.Item("Price2") = sx_GetDouble("P_VEN2E")
            NewRow.Item("Price3") = sx_GetDouble("P_VEN3E")
            NewRow.Item("Price4") = sx_GetDouble("P_VEN4E")
            NewRow.Item("Price5") = sx_GetDouble("P_VEN5E")
            NewRow.Item("Price6") = sx_GetDouble("P_VEN6E")
            ' The record number is stored so Grid1_DoubleClick can go straight to this product
            ' without another seek.
            NewRow.Item("Recno") = sx_RecNo()
            DT1.Rows.Add(NewRow)

            sx_Skip(1)
            ' The next key is read only while not at end of file, so the loop ends on either a
            ' prefix mismatch or end of file.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mLenProduct = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                    Case "Gen"
                        mLenProduct = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                    Case "Nom"
                        mLenProduct = Mid(sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If
        End While
        sx_Close()
        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue

        Grid1.Focus()
        ' The first row is activated and selected so the keyboard can pick it at once; activating
        ' it also fills the reel list through Grid1_AfterRowActivate.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the item in a fixed order. It first recomputes the totals, then validates a credit's
    ''' original invoice line, then the VAT and price checks, then the below-cost and credit-limit
    ''' passwords. Only after that does it append the line, stamp the original invoice, update
    ''' stock, log the change and recalculate the document.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xErrosTexto
        Dim xTotEnc
        Dim mEncNum
        Dim mRegion = mHdrRegion
        Dim mDept = mHdrDept

        ' xCalcItem works on the field texts, and its results are read afterwards from the shared
        ' mLiq and mUnitAfterDiscount.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")
        ' Gross equals quantity times price, discount equals gross minus net, and profit equals
        ' net minus cost times quantity. For example, 3 at 12.50 gives 37.50; with a net of 33.75
        ' the discount is 3.75, and with a cost of 8 the profit is 33.75 minus 24, which is 9.75.
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - (sCusto.Text * sQuant.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        If sIvaTp.Checked = True Then
        Else
        End If

        Dim Ret
        ' For a credit note, a blank invoice number only stops the save if the user chooses to
        ' enter it now. Otherwise, the invoice and product pair must exist as an F or D line.
        If mType = "C" Then
            If Len(Trim(sInvoice.Text)) = 0 Then
                If MsgBox("The number of the invoice to which the credit applies, should be entered." & vbCr & vbLf _
                        & "Do you want to enter that number now?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    sInvoice.Focus()
                    Exit Sub
                End If
            Else
                XUSE(fPCFMOV, "SHARE")
                sx_SetOrder(sx_TagArea("PCFMOV2"))
                ' The PCFMOV2 key is "2" plus the invoice number plus the trimmed product code, so
                ' the original invoice must contain this same product.
                sx_Seek("2" & sInvoice.Text & Trim(sProduct.Text))
                If sx_Found() = 0 Then
                    MsgBox("Associated Invoice/Product desn't exist.", MsgBoxStyle.Critical)
                    sx_Close()
                    sInvoice.Focus()
                    Exit Sub
                Else
                    Ret = sx_GetString("A_DOC_TP")
                    If Ret <> "F" And Ret <> "D" Then
                        sx_Close()
                        MsgBox("You can only apply a Credit to an Invoice or to a Debit Note.", MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                    sx_Close()
                End If
            End If
        End If

        mErrosTexto = ""
        ' A zero VAT rate always shows a warning, and it blocks the save while the observation
        ' field is empty.
        If CDbl(sTaxaIva.EditText) = 0 Then
            MsgBox("Warning: VAT rate = zero", MsgBoxStyle.Information)
            If Len(Trim(sObs.Text)) = 0 Then
                mErrosTexto = xErrosTexto & vbCr & vbLf & "VAT rete zero - Indicate reason, please."
            End If
        End If

        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical, mSystemName)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If

        ' A zero unit price needs a Yes to continue, whether or not a product code was given.
        If Trim(sProduct.Text) = "" And CDbl(sUnit.Text) = 0 Then
            If MsgBox("No product code and unit price = zero. Are you sure?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        Else
            If CDbl(sUnit.Text) = 0 Then
                If MsgBox("Unit Price = zero. Are you sure?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        ' A discounted price below cost opens the password dialog. The code reads mAutorizado
        ' after the modal dialog closes, and only True lets the save continue. Setting
        ' mAlreadyAsked then skips the credit-limit prompts.
        If mUnitAfterDiscount < mPmc Then
            mAutorizado = False
            mMsg = "Sale Price lower than Cost Price! Password required."
            Dim xPassword As New PCFSYS_Pede_Password
            xPassword.ShowDialog()
            If mAutorizado = False Then Exit Sub
            mAlreadyAsked = True
        End If

        If mAlreadyAsked = False Then
            ' Client "99999999" is excluded from the credit checks, which run only when mWarnings
            ' is "S".
            If mWarnings = "S" And mCliCode <> "99999999" Then

                Dim mBalance
                mBalance = xBalance(mCliCode)
                xTotEnc = xEncOpen("no", mCliCode)

                ' The document is recalculated first so that mTotComIva includes its current lines
                ' before the exposure is summed.
                xCalcDocCli(mNumber)

                ' Exposure equals balance plus document total with VAT plus open orders, rounded
                ' to 2 decimals. For example, 1000 plus 250 plus 100 gives 1350; against a plafond
                ' of 1000 with 200 extra (a limit of 1200), a password is required.
                mBalTotal = Round(mBalance + mTotComIva + xTotEnc, 2)
                mLimite = mPlafond + mPlafInt
                If mBalTotal > mLimite Then
                    mVal1 = mBalTotal
                    mVal2 = mLimite
                    mMsg = "Credit Limit plus Extra Plafond excedeed. Password required."
                    mAutorizado = False
                    Dim xPassword As New PCFSYS_Pede_Password
                    xPassword.ShowDialog()
                    If mAutorizado = False Then Exit Sub
                    mAlreadyAsked = True
                End If

            End If
            ' This block runs only when the first one did not prompt, and it reuses the mBalTotal
            ' computed there. With no extra plafond the limit is mPlafond alone; otherwise it is
            ' the plafond plus the extra.
            If mWarnings = "S" And mCliCode <> "99999999" And mAlreadyAsked = False Then
                If mPlafInt = 0 Then
                    mLimite = mPlafond
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Credit Limit excedeed. Password required."
                        mAutorizado = False
                        Dim xPassword As New PCFSYS_Pede_Password
                        xPassword.ShowDialog()
                        If mAutorizado = False Then Exit Sub
                        mAlreadyAsked = True
                    End If

                Else
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Credit Limit plus Extra Plafond excedeed. Password required."
                        mAutorizado = False
                        Dim xPassword As New PCFSYS_Pede_Password
                        xPassword.ShowDialog()
                        If mAutorizado = False Then Exit Sub
                        mAlreadyAsked = True
                    End If
                End If
            End If
        End If

        ' The save button is disabled before anything is written, so a second click cannot append
        ' the same line again.
        btnSave.Enabled = False

        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(Trim(sProduct.Text))
        Dim mWeight, mWeight2
        ' A blank or unknown product code gets zero weights and a cable flag of "N".
        If sx_Eof() = 0 Then
            mWeight = sx_GetDouble("P_WEIGHT")
            mWeight2 = sx_GetDouble("P_WEIGHT2")
            mCabo = sx_GetString("P_CABO")
        Else
            mWeight = 0
            mWeight2 = 0
            mCabo = "N"
        End If
        sx_Close()

        ' The movements table is opened for writing. The new blank record is locked while its
        ' fields are filled, then committed and unlocked.
        XUSE(fPCFMOV, "RW")

        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("A_TYPE", "2")
        sx_PutString("A_DOC_TP", mType)
        sx_PutString("A_NUMBER", mNumber)
        sx_PutString("A_CLIENT", mCliCode)
        sx_PutString("A_PRODUCT", sProduct.Text)
        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        sx_PutDouble("A_QUANT", sQuant.Text)
        sx_PutString("A_UN", sUn.EditText)
        sx_PutDouble("A_UNIT", sUnit.Text)
        sx_PutDouble("A_DESCT", sDesct1.Text)
        sx_PutDouble("A_DESCT2", sDesct2.Text)
        sx_PutDouble("A_DESCT3", sDesct3.Text)
        sx_PutDouble("A_DESCT4", sDesct4.Text)
        sx_PutDouble("A_IVA", sTaxaIva.EditText)
        ' A checked sIvaTp is stored as "-" and an unchecked one as "+"; btnCheck reads these same
        ' symbols back.
        If sIvaTp.Checked = True Then
            sx_PutString("A_IVA_TP", "-")
        Else
            sx_PutString("A_IVA_TP", "+")
        End If
        sx_PutString("A_OBS", sObs.Text)
        sx_PutDateString("A_DATE", mDocDt)
        sx_PutDouble("A_CUSTOS", sCusto.Text)
        ' The cost field is written to both A_CUSTOS and A_PMC.
        sx_PutDouble("A_PMC", sCusto.Text)
        sx_PutString("A_CLIENC", sCliEnc.Text)
        sx_PutString("A_VEND", mVend)
        sx_PutString("A_MOEDA", mMoeda)
        sx_PutDouble("A_CAMBIO", mCambio)
        sx_PutString("A_TAXA", "C")
        sx_PutInteger("A_ROUND", mRound)
        sx_PutString("A_ENCNUM", mEncNum)
        sx_PutString("A_STATUS", "A")
        sx_PutString("A_LINHA", sLinha.Text)
        sx_PutString("A_STOCK_TP", mStockTp)
        sx_PutString("A_REGION", mRegion)
        sx_PutString("A_DEPT", mDept)
        sx_PutString("A_CABO", mCabo)
        sx_PutString("A_PESO", mWeight)
        sx_PutString("A_PESO2", mWeight2)
        If mType = "C" Then
            sx_PutString("A_INV_CR", sInvoice.Text)
            sx_PutDateString("A_CR_DT", sDateDev.Text)
        End If
        ' When the second description begins with "BOB/" or "ROL/", its first 20 characters are
        ' also stored as the reel reference.
        If Mid(sDesc2.Text, 1, 4) = "BOB/" Or Mid(sDesc2.Text, 1, 4) = "ROL/" Then
            sx_PutString("A_BOBINE", Mid(sDesc2.Text, 1, 20))
        End If
        sx_PutDouble("A_ECOVALOR", mEcovalorUnit)
        sx_PutString("A_CONTRIB", mSin)
        sx_PutDouble("A_DOWN", mDown)
        sx_PutString("A_CLASS", mCliClass)
        sx_PutString("A_TYPECLI", mCliType)
        sx_PutDouble("A_RATE", 0)
        sx_PutString("A_UOPER", mOper)
        sx_PutString("A_UTERM", mTermId)
        ' Audit stamp with the operator, terminal, current date and time, and the program code
        ' "W/122".
        sx_PutDateString("A_UDATE", Now.ToShortDateString)
        sx_PutString("A_UTIME", Now.ToShortTimeString)
        sx_PutString("A_UPROG", "W/122")

        sx_Commit()
        sx_Unlock(sx_RecNo())

        ' Altera o documento incial

        If mType = "C" And mNumeroInvoice > 0 Then
            ' The movements table is still open from the append, so the code goes to the original
            ' invoice line recorded by btnCheck and writes this document's number and line into
            ' its credit fields.
            sx_Go(CInt(mNumeroInvoice))
            sx_Rlock(sx_RecNo())
            sx_PutString("A_CREDNUM", mNumber)
            sx_PutString("A_CREDLIN", sLinha.Text)
            sx_Commit()
        End If

        sx_Close()

        Dim mReelId
        Dim mProduct
        mProduct = Trim(sProduct.Text)
        mQuant = sQuant.Text
        ' Stock is updated through xUpdatePro only for stock type "S" and a non-blank product
        ' code.
        If mStockTp = "S" And Trim(sProduct.Text) <> "" Then
            xUpdatePro("Add", mProduct, mType, mQuant, mReelId, mDocDt, 0, "")
            If mCabo = "S" Then
                MsgBox("Stocks Update on the Reels file has not been implemented yet. Sorry.", MsgBoxStyle.Critical)
            End If
        End If

        xLog("ADDED", "CLIENT DOCUMENT ITEM", mNumber, mCliCode, sProduct.Text, "", "")

        ' Totals are recalculated after the new line is stored, so the header reflects it.
        xCalcDocCli(mNumber)

        mFilter = ""
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter and Down move to the next control, and Up moves to the
    ''' previous one by sending Shift+Tab.
    ''' </summary>
    Private Sub PCF122_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then

            SendKeys.Send("{TAB}")

        ElseIf e.KeyCode = Keys.Up Then

            SendKeys.Send("+{TAB}")

        End If

    End Sub

    ''' <summary>
    ''' Shows the same totals that btnSave computes, without storing anything. It lets the user
    ''' preview net, discount, profit and the discounted unit price.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - (sCusto.Text * sQuant.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If

    End Sub

    ''' <summary>
    ''' mFilter must be set before the call, because xShowProducts reads the shared mFilter rather
    ''' than the parameter.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        xOpenProds(mFilter)
    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProds(mFilter)
    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProds(mFilter)
    End Sub

    ''' <summary>
    ''' Checks that the chosen index has at least one record at or after the typed text before
    ''' opening the list. The table is closed first because xShowProducts opens it again.
    ''' </summary>
    Function xOpenProds(ByVal mTypeSearch)
        If Trim(sProduct.Text) = "" Then
            MsgBox("A product code is necessary", MsgBoxStyle.Exclamation, mSystemName)
            sProduct.Focus()
        Else
            XUSE(fPCFPRO, "SHARE")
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
                MsgBox("No products for that selection.", MsgBoxStyle.Exclamation, mSystemName)
            Else
                sx_Close()
                Call xShowProducts()
            End If
        End If
    End Function

    Private Sub sProduct_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent
        ' Key 113 (F2) replaces the code with any clipboard text and then tabs on, which triggers
        ' the Enter/Tab handling below.
        If e.keyCode = 113 Then
            If Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
                sProduct.Text = ""
                sProduct.Paste()
                SendKeys.Send(Chr(9)) 'Caracter para simular o TAB
            End If
            Exit Sub
        End If

        If e.keyCode = 114 Then ' F3
            MsgBox("F3 detected ...")
            Exit Sub
        End If

        ' Keys F10, F11 and F12 search by code prefix, by name and by generic reference; each
        ' needs some text in the field.
        If e.keyCode = 121 Then ' F10 - Procura por Familia
            If Trim(sProduct.Text) = "" Then
                MsgBox("Enter part of the Product code you wish to select.", MsgBoxStyle.Information, mSystemName)
                Exit Sub
            Else
                mFilter = "Fam"
                xOpenProds(mFilter)
                Exit Sub
            End If
        ElseIf e.keyCode = 122 Then ' F11 - Procura por Descricao
            If Trim(sProduct.Text) = "" Then
                MsgBox("Enter part of the Product name you wish to select.", MsgBoxStyle.Information, mSystemName)
                Exit Sub
            Else
                mFilter = "Nom"
                xOpenProds(mFilter)
                Exit Sub
            End If
        ElseIf e.keyCode = 123 Then ' F12 - Procura por Referencia Generica
            If Trim(sProduct.Text) = "" Then
                MsgBox("Enter the Generic Code of the products you wish to select.", MsgBoxStyle.Information, mSystemName)
                Exit Sub
            Else
                mFilter = "Gen"
                xOpenProds(mFilter)
                Exit Sub
            End If
        ElseIf e.keyCode = 13 Or e.keyCode = 9 Then 'Pressionando TAB ou ENTER

            ' A blank code is accepted as a free-text item: the fields are unlocked and focus
            ' moves to the description.
            If Trim(sProduct.Text) = "" Then
                MsgBox("Item without Product Code.", MsgBoxStyle.Exclamation, mSystemName)
                Call xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If

            XUSE(fPCFPRO, "SHARE")
            ' The code must be exactly mProdlen characters long. For example, with mProdlen of 12,
            ' "AB1" is rejected before any seek.
            If Len(Trim(sProduct.Text)) <> mProdlen Then
                sx_Close()
                MsgBox("The lenght of the Product Code must be " & mProdlen & " characters.", MsgBoxStyle.Exclamation, mSystemName)
                Exit Sub
            End If

            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = 0 Then
                ' Products with status "X" are refused.
                If sx_GetString("P_STATUS") = "X" Then
                    sx_Close()
                    MsgBox("Product Status X - cannot be used.", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Sub
                End If
                mProduct = sx_GetString("P_PRODUCT")
                Dim mName = sx_GetString("P_NAME")
                Dim xrwName2 = sx_GetString("P_NAME2")
                Dim xrwName3 = sx_GetString("P_NAME3")
                Dim xrwName4 = sx_GetString("P_NAME4")
                mPmc = sx_GetDouble("P_EPMC")
                mTaxaIva = sx_GetDouble("P_IVA")

                ' All six price levels are kept in the shared variables, but the form shows the
                ' first one.
                mUnit = sx_GetDouble("P_VEN1E")
                mUnit2 = sx_GetDouble("P_VEN2E")
                mUnit3 = sx_GetDouble("P_VEN3E")
                mUnit4 = sx_GetDouble("P_VEN4E")
                mUnit5 = sx_GetDouble("P_VEN5E")
                mUnit6 = sx_GetDouble("P_VEN6E")

                mCabo = sx_GetString("P_CABO")
                Dim mWarn = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")
                mEcovalorUnit = sx_GetDouble("P_ECOVALOR")

                sx_Close()
                XUSE(fPCFECO, "SHARE")
                ' Walks the ecovalue entries for the first 12 characters of the code in index
                ' order. It keeps the value of the last entry whose E_FROM is on or before mInvDt
                ' and stops at the first later one. For example, with entries from January and
                ' June and an invoice in March, the January value is used.
                sx_SetOrder(sx_TagArea("PCFECO1"))
                sx_Seek(Mid(mProduct, 1, 12))
                While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mInvDt) >= DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = 0
                    mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                    sx_Skip(1)
                End While
                sx_Close()

                ' xDescon fills the shared mDesct1 to mDesct4 for this client and product; they
                ' are copied into the discount fields below.
                xDescon("C", mCliCode, mProduct)

                If mEcovalorUnit > 0 Then
                    sDesc2.Text = "Ecovalue: " & Format(mEcovalorUnit, "###.###") & " CAD/unidade"
                End If

                sProduct.Text = mProduct
                sDesc1.Text = mName
                sUnit.Text = mUnit
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva
                ' A provisional net of the current quantity times the price.
                mLiq = sQuant.Text * mUnit
                xOriginalUnit = mUnit

                If Trim(mWarn) <> "" Then
                    MsgBox(mWarn, MsgBoxStyle.Information, mSystemName)
                End If

                ' Unlocks the item fields and locks the product code so the product cannot change
                ' after its prices are loaded.
                Call xUnProtect()
                NicePanel1.Focus()
                sQuant.Focus()
            Else
                sx_Close()
                MsgBox("Product does not exist.", MsgBoxStyle.Exclamation, mSystemName)
                sProduct.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Loads the product of the double-clicked row by going to its stored record number. It fills
    ''' the same fields as a typed code, but it sets the quantity to 1 and does not read the dated
    ''' ecovalue.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mRow
        mRow = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows(mRow).Cells("Product").Text
        Dim mRecno = Grid1.Rows(mRow).Cells("Recno").Text
        XUSE(fPCFPRO, "SHARE")
        sx_Go(CInt(mRecno))
        mProduct = sx_GetString("P_PRODUCT")
        Dim mName = sx_GetString("P_NAME")
        mPmc = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        mCabo = sx_GetString("P_CABO")
        Dim mWarn = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        sx_Close()

        xDescon("C", mCliCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = mName
        sUnit.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva
        sQuant.Text = 1
        mLiq = sQuant.Text * mUnit
        xOriginalUnit = mUnit

        If Trim(mWarn) <> "" Then
            MsgBox(mWarn, MsgBoxStyle.Information, mSystemName)
        End If

        Call xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
    End Sub

    ''' <summary>
    ''' Reverses the locking done on load: it turns on every item field and turns off the product
    ''' code.
    ''' </summary>
    Function xUnProtect()
        sProduct.Enabled = False
        sDesc1.Enabled = True
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sUnit.Enabled = True
        sCusto.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
        sObs.Enabled = True

    End Function

    ''' <summary>
    ''' Creates a ToolTip object; no tip text is attached to any control here.
    ''' </summary>
    Function xSetTooltips()
        Dim mToolTip As New ToolTip

    End Function

    ''' <summary>
    ''' Rebuilds DT2 with the reels of the product in the active row, read in PCFBOB3 order while
    ''' B_PRODUCT matches. Reels whose id contains "*" are skipped. The current quantity equals the
    ''' initial quantity minus cuts, so 500 minus 120 gives 380.
    ''' </summary>
    Private Sub Grid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.AfterRowActivate
        mSelectedProduct = Grid1.ActiveRow.Cells("Product").Value
        DT2.Clear()
        XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Seek(mSelectedProduct)
        While sx_GetString("B_PRODUCT") = mSelectedProduct And Not sx_Eof()
            If (InStr(sx_GetString("B_BOBINE"), "*") <= 0) Then
                Dim mInitial = sx_GetDouble("B_QTY_INI")
                Dim mCuts = sx_GetDouble("B_CORTES")
                Dim mActual = mInitial - mCuts
                Dim NewRow As DataRow = DT2.NewRow
                NewRow.Item("Type") = sx_GetString("B_TYPE")
                NewRow.Item("ReelId") = sx_GetString("B_BOBINE")
                NewRow.Item("Date") = xx_GetDateString("B_DATE")
                NewRow.Item("Location") = sx_GetString("B_LOCAL")
                NewRow.Item("Supplier") = sx_GetString("B_FORN")
                NewRow.Item("Pass") = sx_GetString("B_PASSAGEM")
                NewRow.Item("Res") = sx_GetString("B_RES")
                NewRow.Item("IniTial") = mInitial
                NewRow.Item("Cuts") = mCuts
                NewRow.Item("Actual") = mActual
                NewRow.Item("Recno") = sx_RecNo
                DT2.Rows.Add(NewRow)
            End If
            sx_Skip(1)
        End While

        sx_Close()
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Runs when the grid lays out its bound table. It sets the widths and the price formats: two
    ''' decimals when mDec is 2, five otherwise.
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

    ''' <summary>
    ''' Every time the form is activated, focus returns to the product code.
    ''' </summary>
    Private Sub PCF122_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        sProduct.SetFocus()
    End Sub

    ''' <summary>
    ''' Checks that the original invoice line exists for this product and is an F or D document,
    ''' then copies its quantity, price, discounts, VAT, unit, cost and date into the form. The
    ''' table stays open after the check so the fields can still be read from the found record.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        If Len(Trim(sInvoice.Text)) = 0 Then
            MsgBox("Please, enter the number of the invoice to which the credit note applies.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        sx_Seek("2" & sInvoice.Text & Trim(sProduct.Text))
        If sx_Found() = 0 Then
            MsgBox("Associated Invoice/Product doesn't exist.", MsgBoxStyle.Critical)
            sx_Close()
            sInvoice.Focus()
            Exit Sub
        Else
            Dim mDocTp = sx_GetString("A_DOC_TP")
            If mDocTp <> "F" And mDocTp <> "D" Then
                sx_Close()
                MsgBox("You can apply a Credit only to an Invoice or to a Debit Note.", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        sQuant.Text = sx_GetDouble("A_QUANT")
        sUnit.Text = sx_GetDouble("A_UNIT")
        sDesct1.Text = sx_GetDouble("A_DESCT")
        sDesct2.Text = sx_GetDouble("A_DESCT2")
        sDesct3.Text = sx_GetDouble("A_DESCT3")
        sDesct4.Text = sx_GetDouble("A_DESCT4")
        sTaxaIva.EditText = sx_GetDouble("A_IVA")
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sUn.Text = sx_GetString("A_UN")
        sCusto.Text = sx_GetDouble("A_CUSTOS")
        sDateDev.Text = xx_GetDateString("A_DATE")
        Dim mDownTp = sx_GetString("A_DOWN_TP")
        Dim mOrigDown = sx_GetDouble("A_DOWN")
        ' The record number is kept so that btnSave can write the credit number back onto this
        ' exact line.
        mNumeroInvoice = sx_RecNo()

        sx_Close()

        ' Warns whenever the original line's global discount differs from this document's. For
        ' example, an original of 5 against a current 0 shows the warning.
        If (mDown = 0 And mOrigDown > 0) Or mOrigDown <> mDown Then
            MsgBox("Warning: The original Invoice had a global discount of " & mOrigDown & "%. Adjustment required.", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Opens the new-product form modally; nothing on this form is reloaded after it closes.
    ''' </summary>
    Private Sub btnNewProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProd.Click
        Dim xNewProd As New PCFPRO_Novo
        xNewProd.ShowDialog()
    End Sub
#End Region

End Class
