' Adds one item line to an existing order. On load it reads the order header at mPointer1 and the
' supplier record, fills the unit, packaging and VAT pick lists, and proposes the next line
' number. The user types a product code, or leaves it blank for a free-text item, and can list
' matches by family, generic reference or name in Grid1. A product is picked by Enter/Tab or by
' double-click; both paths load prices, cost, VAT and supplier discounts, then unlock the other
' fields through xUnProtect. After each xCalcItem call the shown totals are read from the shared
' mLiq and mUnitAfterDiscount. btnSave validates the item, appends it to the items table and
' recalculates the order with xCalcEncFor.
Imports Apollo.ApolloAPI

Public Class PCFF24_AddItem
    ''' <summary>
    ''' Rows shown in Grid1 by xShowProducts; its columns are added once in Load, and Clear empties
    ''' the rows between searches while keeping that schema.
    ''' </summary>
    Dim DT1 As New DataTable("Products")
    Dim mSelectedProduct
    ''' <summary>
    ''' Unit price as loaded from the chosen product, kept so btnSave can ask for confirmation when
    ''' sUnit no longer matches it for the special mContrib value.
    ''' </summary>
    Dim xOriginalUnit As Double
    ''' <summary>
    ''' Three-character line number for the new item, computed in Load and written to I_LINHA.
    ''' </summary>
    Dim mLinha As String
    ''' <summary>
    ''' Order date and expected date from the header; their difference in days becomes I_PRAZO.
    ''' </summary>
    Dim mEncDt, mPrevDt As Date
    Dim mPlafond As Double
    ''' <summary>
    ''' Product cost from P_EPMC; btnSave requires authorization when the discounted unit price
    ''' falls below it.
    ''' </summary>
    Dim mPmc As Double
    ''' <summary>
    ''' Passed to every xCalcItem call, but set to "+" only inside btnSave, just before the item is
    ''' written.
    ''' </summary>
    Dim mIvaTp As String
    ''' <summary>
    ''' Header E_ENCNUM value, copied unchanged into I_ENCNUM of the new item.
    ''' </summary>
    Dim mEncNum As String

    Private Sub PCFF24_AddItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mPrazoLocal, mPrazo, z, mControl, mAutoriza, mTaxa As Object

        xSetTooltips()

        ' The numeric editors take their decimal settings from the shared mDecSym, mDecSep and
        ' mDec values instead of the regional options, so price entry follows the application's
        ' settings.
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
        ' The quantity editor starts as a number (its numeric state was in the lost OcxState): the product pick multiplies by it.
        sQuant.Text = "0"
        ' The order record is reached by record number mPointer1, not by a seek, so mPointer1 must
        ' already point at the order being edited; every header value used later is copied out
        ' before the table is closed.
        XUSE(fPCFENC, "SHARE")

        sx_Go((mPointer1))
        mNumber = sx_GetString("E_NUMBER")
        mForCode = sx_GetString("E_SUPPLIER")
        mEncDt = xx_GetDateString("E_DATE")
        mPrazoLocal = sx_GetInteger("E_PRAZO")
        mPrevDt = xx_GetDateString("E_PREVISTA")
        mControl = sx_GetString("E_CONTROL")
        mVend = sx_GetString("E_VEND")
        mAutoriza = sx_GetString("E_AUTORIZA")
        mStatus = sx_GetString("E_STATUS")
        mMoeda = sx_GetString("E_MOEDA")
        mCambio = sx_GetDouble("E_CAMBIO")
        mTaxa = sx_GetString("E_TAXA")
        mRound = sx_GetInteger("E_ROUND")
        mEncNum = sx_GetString("E_ENCNUM")
        mLocalX = sx_GetString("E_LOCAL")
        sx_Close()

        ' Supplier lookup by code on tag PCFFOR1; when no supplier matches, the class becomes two
        ' spaces and the plafond 0.
        xUse(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        If sx_Eof() = False Then
            mCliClass = sx_GetString("C_CLASS")
            mPlafond = sx_GetDouble("C_PLAFOND")
        Else
            mCliClass = Space(2)
            mPlafond = 0
        End If
        sx_Close()

        ' sPrevista starts as the header expected date but stays editable; btnSave stores the
        ' edited value in I_PREVISTA.
        sPrevista.Text = mPrevDt

        Dim x As Integer, mSx(), mSy() As String

        ' Fixed pick lists whose first entry is blank, so an item can be saved with no unit or
        ' packaging.
        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5
        ReDim mSx(4)
        mSx(0) = "   "
        mSx(1) = "Mts"
        mSx(2) = "Km "
        mSx(3) = "Lts"
        mSx(4) = "Hr "
        For x = 0 To 4
            sUn.AddRow()
            sUn.ItemText(x, 0) = mSx(x)
        Next x
        sUn.EditText = mSx(0)

        sPack.AllHeaderCaptions = "Packaging"
        sPack.MaxVisible = 4
        ReDim mSy(3)
        mSy(0) = "   "
        mSy(1) = "BOB"
        mSy(2) = "PEC"
        mSy(3) = "ROL"
        For x = 0 To 3
            sPack.AddRow()
            sPack.ItemText(x, 0) = mSy(x)
        Next x
        sPack.EditText() = mSx(0)

        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4

        ' The VAT choices depend on mUserCountry. Each branch fills all four slots, so the loop
        ' below always adds four rows. The proposed rate is the fourth slot for POR, the third for
        ' SPA and MAD, and zero otherwise.
        Dim ary(3) As String
        If mUserCountry = "POR" Then
            ' For POR, orders dated from mIva6Changed up to but not including mIva7Changed get 21
            ' as the top rate; any other date gets 23.
            If DateValue(mEncDt) >= mIva6Changed And DateValue(mEncDt) < mIva7Changed Then
                ary(0) = 0
                ary(1) = 6
                ary(2) = 13
                ary(3) = 21
            Else
                ary(0) = 0
                ary(1) = 6
                ary(2) = 13
                ary(3) = 23
            End If
            sTaxaIva.EditText = ary(3)
        ElseIf mUserCountry = "SPA" Then
            ary(0) = 0
            ary(1) = 7
            ary(2) = 16
            ary(3) = 20
            sTaxaIva.EditText = ary(2)
        ElseIf mUserCountry = "MAD" Then
            'Madeira
            ary(0) = 0
            ary(1) = 5
            ary(2) = 13
            ary(3) = 0
            sTaxaIva.EditText = ary(2)
        Else
            ary(0) = 0
            ary(1) = 0
            ary(2) = 0
            ary(3) = 0
            sTaxaIva.EditText = ary(0)
        End If
        For x = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(x, 0) = ary(x)
        Next x
        mLinha = Space(3)
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEITA"))
        sx_Seek(mNumber)
        ' The scan starts where sx_Seek placed the cursor for mNumber and ends at the first record
        ' of another order or at end of file.
        While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                mLinha = sx_GetString("I_LINHA")
            End If
            sx_Skip(1)
        End While
        sx_Close()
        'Determinar valor mais alto de sx_GetString("I_LINHA") + 1---------------
        If mLinha = Space(3) Then
            mLinha = "002"
        Else
            mLinha = Mid(CStr(CInt(mLinha) + 1002), 2, 3)
        End If
        sLinha.Text = mLinha

        ' DT1 schema: the text columns are limited to 16 and 35 characters, the six price columns
        ' hold P_VEN1E to P_VEN6E, and Recno keeps the table record number so a double-clicked row
        ' can be reopened directly.
        Dim column As New DataColumn("Product", GetType(String))
        column.MaxLength = 16
        DT1.Columns.Add(column)
        column = New DataColumn("Name", GetType(String))
        column.MaxLength = 35
        DT1.Columns.Add(column)

        column = New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Price1", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Price2", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Price3", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Price4", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Price5", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Price6", GetType(Double))
        DT1.Columns.Add(column)
        column = New DataColumn("Recno", GetType(Integer))
        DT1.Columns.Add(column)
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


        ' Grid price columns show five decimals when mDec is 5 and two otherwise.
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

        'QUINTO PASSO
        mProdButton = "off"
        Me.Focus()
        sProduct.Focus()
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sPack.Enabled = False
        sUnit.Enabled = False
        sCusto.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False
        sPrevista.Enabled = False
        sNotes.Enabled = False
        sLinha.Enabled = False
        ' The shared discount values are zeroed here; they are copied into sDesct1 to sDesct4 only
        ' after a product is chosen and xDescon has run.
        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0
        ' For this one mContrib value the K box starts checked, which makes btnSave write "K" to
        ' I_KM.
        If Trim(mContrib) = "502884347" Then
            sKm.Checked = True
        End If
    End Sub

    Private Sub cmdReturn_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clears the search filter before disposing, as the other exits of this form do.
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Refills DT1 with the consecutive products whose key field, in the order chosen by mFilter,
    ''' starts with the trimmed sProduct text. It then binds DT1 to Grid1 and selects the first row.
    ''' </summary>
    Function xShowProducts()
        Dim z, x, mNameStr

        DT1.Clear()

        XUSE(fPCFPRO, "SHARE")
        ' Fam sets index PCFPRO1, Gen sets PCFPRO4 and Nom sets PCFPRO2; the loop then compares
        ' P_PRODUCT, P_REF_GEN or P_NAME to match.
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        ' Only the first x characters of the key field are compared, which makes this a prefix
        ' match. With "AB" typed, "AB01" and "AB02" are listed and the scan stops at "AC01".
        x = Len(Trim(sProduct.Text))
        Select Case mFilter
            Case "Fam"
                mNameStr = Mid((sx_GetString("P_PRODUCT")), 1, x)
            Case "Gen"
                mNameStr = Mid((sx_GetString("P_REF_GEN")), 1, x)
            Case "Nom"
                mNameStr = Mid((sx_GetString("P_NAME")), 1, x)
        End Select
        ' The list ends at the first record that does not match or at end of file. When end of
        ' file is reached after a skip, mNameStr is not read again and the Eof test ends the loop.
        While (mNameStr = Trim(sProduct.Text) And Not sx_Eof())
            Dim newRow As DataRow = DT1.NewRow()
            Dim mProduct As String = sx_GetString("P_PRODUCT")
            Dim mProdName As String = sx_GetString("P_NAME")
            Dim mVen1 As Object = sx_GetDouble("P_VEN1E")
            newRow("Product") = sx_GetString("P_PRODUCT")
            newRow("Name") = sx_GetString("P_NAME")
            ' The stock shown is P_STK_INI plus P_STK_QUA.
            newRow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            newRow("Price1") = sx_GetDouble("P_VEN1E")
            newRow("Price2") = sx_GetDouble("P_VEN2E")
            newRow("Price3") = sx_GetDouble("P_VEN3E")
            newRow("Price4") = sx_GetDouble("P_VEN4E")
            newRow("Price5") = sx_GetDouble("P_VEN5E")
            newRow("Price6") = sx_GetDouble("P_VEN6E")
            ' sx_RecNo is read before sx_Skip moves the cursor, so Recno points at this row's own
            ' record.
            newRow("Recno") = sx_RecNo()
            DT1.Rows.Add(newRow)
            sx_Skip(1)
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mNameStr = Mid((sx_GetString("P_PRODUCT")), 1, x)
                    Case "Gen"
                        mNameStr = Mid((sx_GetString("P_REF_GEN")), 1, x)
                    Case "Nom"
                        mNameStr = Mid((sx_GetString("P_NAME")), 1, x)
                End Select
            End If
        End While
        sx_Close()

        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor() = Color.LightSteelBlue

        Grid1.Focus()
        ' When rows exist, the first one becomes active and selected, so it can be picked straight
        ' away.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel still recalculates the order with xCalcEncFor. It also resets mAlreadyAsked,
        ' which an authorized below-cost save sets to True.
        xCalcEncFor(mNumber)
        mAlreadyAsked = False
        mFilter = ""
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mSmartItem, x, mKmTx, mDataPrev, mDataEn, mPrazo, mPack, z


        ' The button is disabled while saving, and every early exit below re-enables it, so one
        ' click cannot append two records.
        btnSave.Enabled = False
        ' Totals are recomputed from the fields on screen before validating, so the below-cost
        ' check uses current values. With 10 units at 2.50, sSemDesc is 25.00; if mLiq is 22.50,
        ' sDesconto shows 2.50.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        x = mValComIva
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format((sQuant.Text * sUnit.Text), "###,##0.00")
        sDesconto.Text = Format((sSemDesc.Text - sComDesc.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        ' CDate raises an error if sPrevista does not hold a date. I_PREVISTA is written from
        ' this field.
        mDataPrev = CDate(sPrevista.Text)
        ' I_PRAZO is the difference in days between the header dates read at load; an order on the
        ' 1st expected on the 15th gives 14. Editing sPrevista changes I_PREVISTA but not this
        ' value.
        mPrazo = mPrevDt.ToOADate - mEncDt.ToOADate
        ' I_IVA_TP is stored as "+", assigned after the xCalcItem call above has already used
        ' mIvaTp.
        mIvaTp = "+"
        If sKm.Checked Then
            mKmTx = "K"
        Else
            mKmTx = Space(1)
        End If
        mErrosTexto = ""
        ' For this mContrib value, the packaging must be blank or one of the three listed codes.
        ' Errors are gathered in mErrosTexto and shown in one message box.
        If mContrib = "502884347" Then
            mPack = sPack.EditText
            If Trim(mPack) <> "" And mPack <> "BOB" And mPack <> "PEC" And mPack <> "ROL" Then
                mErrosTexto = mErrosTexto & vbCrLf & "Packing tem de ser BOB, PEC, ROL ou espaço"
            End If
        End If
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If
        ' A zero price needs confirmation; with no product code the question covers both points,
        ' otherwise only the zero price.
        If Trim(sProduct.Text) = "" And sUnit.Text = 0 Then
            If MsgBox("Sem Product Code e preço zero?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        ElseIf sUnit.Text = 0 Then

            If MsgBox("Price unitário igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        'Validar o preço contra o preço de custo------------------------------------------------------(PCFSYS_Pede_Password.wfm)
        If mUnitAfterDiscount < mPmc Then
            mAutorizado = False
            mMsg = "Price de Sale inferior ao Preço de Custo"
            mVal1 = mPmc
            mVal2 = mUnitAfterDiscount
            Dim oPCFSYS_Pede_Password As New PCFSYS_Pede_Password
            oPCFSYS_Pede_Password.ShowDialog()
            If mAutorizado Then
                mAlreadyAsked = True
            Else
                btnSave.Enabled = True
                Exit Sub
            End If
        End If

        'Se foi mudado o preço de venda dar aviso-------------------------------------
        If Trim(mContrib) = "502884347" Then
            If sUnit.Text <> xOriginalUnit Then
                If MsgBox("Price de Sale foi alterado! Confirma o novo Preço?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If
        ' A blank record is appended and locked, filled from the form fields and the header
        ' values, then unlocked, committed and closed.
        XUSE(fPCFEIT, "RW")
        sx_AppendBlank()
        sx_Rlock((sx_RecNo()))
        sx_PutString("I_NUMBER", mNumber)
        sx_PutString("I_SUPPLIER", mForCode)
        sx_PutString("I_PRODUCT", (sProduct.Text))
        sx_PutString("I_DESC_1", sDesc1.Text)
        sx_PutString("I_DESC_2", sDesc2.Text)
        sx_PutString("I_DESC_3", sDesc3.Text)
        sx_PutString("I_DESC_4", sDesc4.Text)
        sx_PutDouble("I_QUANT", sQuant.Text)
        sx_PutString("I_UN", sUn.EditText)
        sx_PutString("I_KM", mKmTx)
        sx_PutString("I_Pack", sPack.EditText)
        sx_PutDouble("I_UNIT", sUnit.Text)
        sx_PutDouble("I_DESCT", sDesct1.Text)
        sx_PutDouble("I_DESCT2", sDesct2.Text)
        sx_PutDouble("I_DESCT3", sDesct3.Text)
        sx_PutDouble("I_DESCT4", sDesct4.Text)
        sx_PutDouble("I_IVA", sTaxaIva.EditText)
        sx_PutString("I_IVA_TP", mIvaTp)
        ' I_DATE copies the header order date.
        sx_PutDateString("I_DATE", mEncDt)
        sx_PutInteger("I_PRAZO", mPrazo)
        sx_PutDateString("I_PREVISTA", mDataPrev)
        sx_PutDouble("I_CUSTO", sCusto.Text)
        sx_PutString("I_REMARKS", sNotes.Text)
        ' A new item starts with nothing delivered, flag "C" and status "A".
        sx_PutDouble("I_Delivered", 0)
        sx_PutString("I_VEND", mVend)
        sx_PutString("I_MOEDA", mMoeda)
        sx_PutDouble("I_CAMBIO", mCambio)
        sx_PutString("I_TAXA", "C")
        ' I_ROUND stores the current mDec, not the header E_ROUND value read into mRound.
        sx_PutInteger("I_ROUND", Val(mDec))
        sx_PutString("I_ENCNUM", mEncNum)
        sx_PutString("I_FLAG", "C")
        sx_PutString("I_STATUS", "A")
        sx_PutString("I_LINHA", mLinha)
        sx_PutString("I_LOCAL", mLocalX)

        sx_Unlock((sx_RecNo()))
        sx_Commit()
        sx_Close()

        ' After the commit, the order totals are recomputed so they include the new item.
        xCalcEncFor(mNumber)
        mFilter = ""
        Me.Dispose()
    End Sub

    Private Sub PCFL24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Escape closes the form without saving or recalculating.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If
        ' Enter and Down move to the next control and Up to the previous one, by sending Tab and
        ' Shift+Tab keystrokes.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
            Exit Sub
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
            Exit Sub
        End If
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' Recalculates without saving: the same display steps as btnSave, then the discount
        ' percentage tooltips through xCalcDescontos and the order totals through xCalcEncFor.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format((sQuant.Text * sUnit.Text), "###,##0.00")
        sDesconto.Text = Format((sSemDesc.Text - sComDesc.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If
        xCalcDescontos()
        xCalcEncFor(mNumber)

    End Sub

    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' The three search buttons share xOpenProds and differ only in the mFilter value, which
        ' xShowProducts reads again to pick the same index.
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
    ''' Guards the listing. An empty code shows a message, and a seek with no result closes the
    ''' table and reports it. Only otherwise does xShowProducts reopen the table and fill the grid.
    ''' </summary>
    Function xOpenProds(ByVal mTypeSearch)

        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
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
                MsgBox("does not existm produtos para essa selecção", MsgBoxStyle.Exclamation)
                Exit Function
            Else
                sx_Close()
                xShowProducts()
            End If
        End If
    End Function

    Private Sub sProduct_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent
        Dim z, x, Y

        ' Key codes: 113 (F2) replaces the text with clipboard text and tabs on, 114 (F3) only
        ' shows a message, 121 to 123 (F10 to F12) search by family, name and generic code, and 13
        ' or 9 look up the exact code.
        If e.keyCode = 113 Then
            Dim iData As IDataObject = Clipboard.GetDataObject
            If iData.GetDataPresent(DataFormats.Text) Then
                ' The text is cleared before Paste so the clipboard replaces what was typed;
                ' nothing happens when the clipboard holds no text.
                sProduct.Text = ""
                sProduct.Paste()
                SendKeys.Send(vbTab)
                Exit Sub
            End If
        ElseIf e.keyCode = 114 Then
            MsgBox("F3 detected ...")
            Exit Sub
        ElseIf e.keyCode = 121 Then
            'F10 - Search for Products within this family
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Product Code")
                Exit Sub
            End If
            mFilter = "Fam"
            xOpenProds(mFilter)
            Exit Sub
        ElseIf e.keyCode = 122 Then
            'F11 - Search for Products with Name containing these characters
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome")
                Exit Sub
            End If
            mFilter = "Nom"
            xOpenProds(mFilter)
            Exit Sub
        ElseIf e.keyCode = 123 Then
            'F12 - Search for Products with this Generic Code
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico")
                Exit Sub
            End If
            mFilter = "Gen"
            xOpenProds(mFilter)
            Exit Sub
        ElseIf e.keyCode = 13 Or e.keyCode = 9 Then
            'ENTER or TAB - Enter with Product SAve in I_PColumn
            If Trim(sProduct.Text) = "" Then
                MsgBox("Item sem Product Code")
                xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If

            xUse(fPCFPRO, "SHARE")

            ' The trimmed code must be exactly mProdlen characters long; the table is closed
            ' before returning.
            If Len(Trim(sProduct.Text)) <> (mProdlen) Then
                sx_Close()
                MsgBox("Product Code must be " & mProdlen & " characters", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Exact lookup on PCFPRO1; products with P_STATUS "X" are refused and the table is
            ' closed first.
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = False Then
                If sx_GetString("P_STATUS") = "X" Then

                    sx_Close()

                    MsgBox("Produto na situação X - Não pode ser usado")
                    Exit Sub
                End If
                mProduct = sx_GetString("P_PRODUCT")
                Dim mProductName As String = sx_GetString("P_NAME")
                ' mPmc is kept for the below-cost check in btnSave, and mUnit (P_VEN1E) becomes
                ' the proposed unit price.
                mPmc = sx_GetDouble("P_EPMC")
                mTaxaIva = sx_GetDouble("P_IVA")
                mUnit = sx_GetDouble("P_VEN1E")
                mUnit2 = sx_GetDouble("P_VEN2E")
                mUnit3 = sx_GetDouble("P_VEN3E")
                mUnit4 = sx_GetDouble("P_VEN4E")
                mUnit5 = sx_GetDouble("P_VEN5E")
                mUnit6 = sx_GetDouble("P_VEN6E")
                Dim mProductCabo As String = sx_GetString("P_CABO")
                Dim mProductWarning As String = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")
                sx_Close()

                P1.Text = mUnit
                P2.Text = mUnit2
                P3.Text = mUnit3
                P4.Text = mUnit4
                P5.Text = mUnit5
                P6.Text = mUnit6

                ' mDesct1 to mDesct4 are copied into the discount fields right after this call.
                xDescon("F", mForCode, mProduct)
                sProduct.Text = mProduct
                sDesc1.Text = mProductName
                sUnit.Text = mUnit
                ' sDesct1 is assigned before the other three because its Change handler sets
                ' sDesct2 to sDesct4 to 0.
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva
                mLiq = sQuant.Text * mUnit
                xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)

                If mDec = 5 Then
                    sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
                Else
                    sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
                End If
                'Km Invoice-------------------------------------------------------------
                If mContrib = "502884347" Then
                    sKm.Checked = True
                End If
                'If the user changes the unit price, ask for confirmation---------------
                xOriginalUnit = mUnit

                ' The product's P_WARN text, when not blank, is shown before the fields are
                ' unlocked.
                If Trim(mProductWarning) <> "" Then
                    MsgBox(mProductWarning)
                End If
                xUnProtect()
                sQuant.Focus()
            Else
                ' When the code is not found, the table is closed and focus stays on the product
                ' field for another try.
                sx_Close()
                MsgBox("Produto does not exist")
                sProduct.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the active grid row. The product is reopened through the hidden Recno rather than by
    ''' code, then loaded as on the Enter/Tab path; the totals and discount tooltips are also
    ''' refreshed.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        Dim x, Y, z

        If Grid1.ActiveRow Is Nothing Then
            Exit Sub
        End If
        x = Grid1.ActiveRow.Index

        sProduct.Text = Grid1.Rows(x).Cells("Product").Text
        Y = Grid1.Rows(x).Cells("Recno").Text

        XUSE(fPCFPRO, "SHARE")
        sx_Go(Y)
        ' The status check is repeated here because the grid lists every matching product whatever
        ' its status.
        If sx_GetString("P_STATUS") = "X" Then
            sx_Close()
            MsgBox("Produto na situação X - Não pode ser usado")
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        Dim mProductName As String = sx_GetString("P_NAME")
        mPmc = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim mProductCabo As String = sx_GetString("P_CABO")
        Dim mProductWarning As String = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        sx_Close()

        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6

        xDescon("F", mForCode, mProduct)
        sProduct.Text = mProduct
        sDesc1.Text = mProductName
        sUnit.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva
        mLiq = sQuant.Text * mUnit

        'Km Invoice-------------------------------------------------------------
        If mContrib = "502884347" Then
            sKm.Checked = True
        End If
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        z = mValComIva
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format((sQuant.Text * sUnit.Text), "###,##0.00")
        sDesconto.Text = Format((sSemDesc.Text - sComDesc.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        xCalcDescontos()


        'If the user changes the unit price, ask for confirmation---------------
        xOriginalUnit = mUnit

        If Trim(mProductWarning) <> "" Then
            MsgBox(mProductWarning)
        End If
        xUnProtect()
        sQuant.Focus()

    End Sub

    ''' <summary>
    ''' Locks the product code once chosen, so it cannot change after its prices were loaded, and
    ''' enables every other entry field that Load disabled.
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
        sCusto.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
        sPrevista.Enabled = True
        sNotes.Enabled = True
        sLinha.Enabled = True
    End Function

    Function xSetTooltips()
        ' Builds the Portuguese tooltip texts and gives one to each control; Load calls it once.
        Dim z
        z = "Entre o Product Code ou deixe em branco" & vbCrLf & _
            "para um produto sem código. No futuro este campo irá" & vbCrLf & _
            "aceitar um código de barras ou uma referência" & vbCrLf & _
            "de fornecedor"
        Dim z1 = "Entre a parte inicial de um Product Code" & vbCrLf & _
        "e depois use este botão para visuslizar uma" & vbCrLf & _
        "lista de produtos para essa família"
        Dim z2 = "Entre a parte inicial do nome de um produto" & vbCrLf & _
       "e depois use este botão para visuslizar uma" & vbCrLf & _
       "lista de produtos que começam com esse" & vbCrLf & _
       "conjunto de characters"
        Dim z3 = "Entre a referência genérica de um produto" & vbCrLf & _
      "e depois use este botão para visuslizar uma" & vbCrLf & _
      "lista de produtos dessa Genéric Reference"

        Dim z4 = "O Product Name"
        Dim z5 = "Continuação do nome ou o código da bobine" & vbCrLf & _
       "de onde se pretende fazer o corte (no" & vbCrLf & _
       "caso de um produto tipo cabo)"
        Dim z6 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & _
      "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & _
      "caso de um produto tipo cabo)"
        Dim z7 = "Mais informação sobre o produto"
        Dim z8 = "Quantidade. Tem de ser maior ou igual a zero"
        Dim z9 = "O preço por unidade, sem descontos"
        Dim z10 = "% de desconto 1"
        Dim z11 = "% de desconto 2"
        Dim z12 = "% de desconto 3"
        Dim z13 = "% de desconto 4"
        Dim z14 = "Taxa de IVA a adicionar ao preço do produto"
        Dim z15 = "Data prevista para entrega deste produto"
        Dim z16 = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim z17 = "Price unitário de custo (se for conhecido)"
        Dim z18 = "Anotações sobre este item da encomenda"
        Dim z19 = "Valida, Recalcula e faz Save deste item"
        Dim z20 = "Use este botão para recalcular o item sem fazer Save"
        Dim z21 = "Abandona sem guardar"
        Dim z22 = "Faça duplo clique no selector de Produtos (coluna à" & vbCrLf & _
                  "esquerda dos códigos de produto), para seleccionar" & vbCrLf & _
                  "um dos produtos da lista. Faça duplo clique num" & vbCrLf & _
                  "dos titulos para ordenar noutra sequência"

        ToolTip1.SetToolTip(sProduct, z)
        ToolTip1.SetToolTip(btnFam, z1)
        ToolTip1.SetToolTip(btnNom, z2)
        ToolTip1.SetToolTip(btnGen, z3)
        ToolTip1.SetToolTip(sDesc1, z4)
        ToolTip1.SetToolTip(sDesc2, z5)
        ToolTip1.SetToolTip(sDesc3, z6)
        ToolTip1.SetToolTip(sDesc4, z7)
        ToolTip1.SetToolTip(sQuant, z8)
        ToolTip1.SetToolTip(sUnit, z9)
        ToolTip1.SetToolTip(sDesct1, z10)
        ToolTip1.SetToolTip(sDesct2, z11)
        ToolTip1.SetToolTip(sDesct3, z12)
        ToolTip1.SetToolTip(sDesct4, z13)
        ToolTip1.SetToolTip(sTaxaIva, z14)
        ToolTip1.SetToolTip(sPrevista, z15)
        ToolTip1.SetToolTip(sUn, z16)
        ToolTip1.SetToolTip(sCusto, z17)
        ToolTip1.SetToolTip(sNotes, z18)
        ToolTip1.SetToolTip(btnSave, z19)
        ToolTip1.SetToolTip(btnCalc, z20)
        ToolTip1.SetToolTip(btnCancel, z21)
        ToolTip1.SetToolTip(Grid1, z22)

    End Function

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        ' Runs when Grid1's layout is set up and reapplies the widths of the first five columns.
        Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70
    End Sub

    Private Sub PCFL24_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing also clears mFilter and disposes the form, so every way out of this form leaves
        ' mFilter empty.
        mFilter = ""
        Me.Dispose()
    End Sub

    Private Sub sDesct1_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDesct1.Change
        ' Any change to discount 1 sets discounts 2 to 4 back to 0, so those must be entered after
        ' the first one.
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub

    Private Sub PCFL24_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focus returns to the product field each time the form is activated.
        sProduct.SetFocus()
    End Sub

    Function xCalcDescontos()
        ' Sets the tooltip of P1 to P6 to how far sUnitCom lies below each numeric text, in
        ' percent rounded to 2 places. With 10.00 there and sUnitCom at 8.50, 100 - 850/10 gives
        ' "15%". A value of 0 or less gives "0.0".
        Dim x
        x = IIf(P1.Text > 0, Round((100 - (sUnitCom.Text * 100 / P1.Text)), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P1, x)
        x = IIf(P2.Text > 0, Round((100 - (sUnitCom.Text * 100 / P2.Text)), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P2, x)
        x = IIf(P3.Text > 0, Round((100 - (sUnitCom.Text * 100 / P3.Text)), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P3, x)
        x = IIf(P4.Text > 0, Round((100 - (sUnitCom.Text * 100 / P4.Text)), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P4, x)
        x = IIf(P5.Text > 0, Round((100 - (sUnitCom.Text * 100 / P5.Text)), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P5, x)
        x = IIf(P6.Text > 0, Round((100 - (sUnitCom.Text * 100 / P6.Text)), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P6, x)
    End Function
End Class
