' Shows one customer order item for editing, fills its pick lists, and lets the user recalculate,
' validate and write the item back, or step to a neighbouring item of the same order. Load builds
' the lists and calls xGetItem. xGetItem reads the item record at mIclRec, runs xCalcItem to fill
' the shared totals (mLiq, mIvaAmt, mValComIva), reads the product's six sale prices and then
' locks or unlocks the fields. The form depends on shared state set by its caller, such as
' mPointer1, mIclRec, mNumber, mFunction and the credit figures, and it updates mIclRec as it
' navigates. Save checks the packaging and cut codes, the price, the cost and the client's credit
' before writing the record and closing.
Imports System.Windows.Forms
Imports Apollo.ApolloAPI

Public Class PCFL25_Modify
    Dim i As Integer
    ''' <summary>
    ''' Item unit price as read by xGetItem, kept so that Save can ask for confirmation when the
    ''' price on screen differs from it.
    ''' </summary>
    Dim xOriginalUnit As Double
    ''' <summary>
    ''' VAT type read from I_IVA_TP and passed to xCalcItem together with the rate.
    ''' </summary>
    Dim mIvaTp As String
    'PCFICL = Encomendas de Clientes_items
    'PCFPRO = Artigos
    Private Sub PCFL25_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()
        NicePanel1.HeaderText = Trim(mNumber) & " - " & Trim(mCliName)
        ' A status of C disables saving at once; xGetItem later repeats this protection based on
        ' the item's own status.
        If mStatus = "C" Then
            btnSave.Enabled = False
        End If
        ' The order header at mPointer1 is read only for its E_DATE, which selects the VAT rate
        ' table further down.
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        Dim mDataHoje As Object = xx_GetDateString("E_DATE")
        sx_Close()
        sPack.AllHeaderCaptions = "Packaging"
        sPack.MaxVisible = 4
        Dim i As Integer
        Dim mipack(3) As String
        mipack(0) = "   "
        mipack(1) = "BOB"
        mipack(2) = "PEC"
        mipack(3) = "ROL"
        ' Each list control gets one row per array entry, so the row index matches the array
        ' index.
        i = 0
        Do While i <= 3
            sPack.AddRow()
            sPack.set_ItemText(i, 0, mipack(i))
            i = i + 1
        Loop

        sCorte.AllHeaderCaptions = "Corte de"
        sCorte.MaxVisible = 4
        Dim micorte(10) As String
        micorte(0) = "   "
        micorte(1) = "B16"
        micorte(2) = "B14"
        micorte(3) = "B13"
        micorte(4) = "B12"
        micorte(5) = "B10"
        micorte(6) = "B08"
        micorte(7) = "B06"
        micorte(8) = "PEC"
        micorte(9) = "ROL"

        ' Only entries 0 to 9 are loaded into the cut list.
        i = 0
        Do While i <= 9
            sCorte.AddRow()
            sCorte.set_ItemText(i, 0, micorte(i))
            i = i + 1
        Loop

        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5
        Dim miun(4) As String
        miun(0) = "   "
        miun(1) = "Mts"
        miun(2) = "Km "
        miun(3) = "Lts"
        miun(4) = "Hr "
        i = 0
        Do While i <= 4
            sUn.AddRow()
            sUn.set_ItemText(i, 0, miun(i))
            i = i + 1
        Loop

        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4
        Dim mitxa(3) As String
        ' The four VAT rates depend on mUserCountry, and for POR also on the header date. From
        ' mIva6Changed (inclusive) up to mIva7Changed (exclusive) the top rate is 21; any other
        ' date gives 0, 6, 13, 23.
        If mUserCountry = "POR" Then
            If DateValue(mDataHoje) >= mIva6Changed And DateValue(mDataHoje) < mIva7Changed Then
                mitxa(0) = 0
                mitxa(1) = 6
                mitxa(2) = 13
                mitxa(3) = 21

            Else
                mitxa(0) = 0
                mitxa(1) = 6
                mitxa(2) = 13
                mitxa(3) = 23
            End If
            ' Only POR preselects the top rate here; xGetItem later replaces the edit text with
            ' the stored I_IVA for every country.
            sTaxaIva.EditText = mitxa(3)

        ElseIf mUserCountry = "SPA" Then
            mitxa(0) = 0
            mitxa(1) = 7
            mitxa(2) = 16
            mitxa(3) = 20
        ElseIf mUserCountry = "MAD" Then
            mitxa(0) = 0
            mitxa(1) = 5
            mitxa(2) = 13
            mitxa(3) = 0
        Else
            mitxa(0) = 0
            mitxa(1) = 0
            mitxa(2) = 0
            mitxa(3) = 0
        End If
        i = 0
        Do While i <= 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(i, 0, mitxa(i))
            i = i + 1
        Loop

        ' Price and cost entry use the application's decimal symbol, separator and digit count
        ' rather than the regional settings.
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
        Call xGetItem(mIclRec)
        ' Runs after xGetItem, so for this hard-coded mContrib value the K flag ends up checked
        ' whatever I_KM held.
        If Trim(mContrib) = "502884347" Then
            sKm.Checked = True
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing; nothing reaches the file until Save.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Loads the item at record mIclRec into shared variables and screen fields, computes its
    ''' totals, loads the product's price list and sets the edit mode. xCalcItem must run before the
    ''' totals block below, because that block formats the mLiq, mIvaAmt and mValComIva it fills.
    ''' </summary>
    Function xGetItem(ByVal mIclRec)
        XUSE(fPCFICL, "SHARE")
        sx_Go(mIclRec)
        mNumber = sx_GetString("I_NUMBER")
        mCliCode = sx_GetString("I_CLIENT")
        mStatus = sx_GetString("I_STATUS")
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
        ' Totals are computed from the stored values, not from the screen.
        Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
        sProduct.Text = sx_GetString("I_PRODUCT")
        mProduct = sx_GetString("I_PRODUCT")
        sLinha.Text = sx_GetString("I_LINHA")
        sDesc1.Text = sx_GetString("I_DESC_1")
        sDesc2.Text = sx_GetString("I_DESC_2")
        sDesc3.Text = sx_GetString("I_DESC_3")
        sDesc4.Text = sx_GetString("I_DESC_4")
        sQuant.Text = mQuant
        sUn.Text = sx_GetString("I_UN")
        sPack.EditText = sx_GetString("I_Pack")
        sCorte.EditText = sx_GetString("I_CORTE")
        sUnit.Text = mUnit
        ' Baseline for the price-change confirmation in Save; it is only reset when another item
        ' is loaded.
        xOriginalUnit = mUnit
        If sx_GetString("I_KM") = "K" Then
            sKm.Checked = True
        Else
            sKm.Checked = False
        End If
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sTaxaIva.Text = mTaxaIva
        sCusto.Text = sx_GetDouble("I_CUSTO")
        sTaxaIva.EditText = sx_GetDouble("I_IVA")
        ' A stored '-' checks sIvaTp; Save writes '-' or '+' back from the same box.
        If sx_GetString("I_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sNotes.Text = sx_GetString("I_REMARKS")
        sDoc.Text = sx_GetString("I_DOC")
        sDocDt.Text = xx_GetDateString("I_DOC_DT")
        sEncDt.Text = xx_GetDateString("I_DATE")
        sPrevDt.Text = xx_GetDateString("I_PREVISTA")
        Dim mDelivered
        Dim mMissing
        mDelivered = sx_GetDouble("I_Delivered")
        sDelivered.Text = mDelivered
        ' The missing quantity is ordered minus delivered, e.g. 100 ordered and 40 delivered shows
        ' 60. It is only displayed, never saved.
        mMissing = mQuant - mDelivered
        sMissing.Text = mMissing
        mIclRec = sx_RecNo()
        sx_Close()
        ' The product file is searched by the PCFPRO1 order on the item's product code. If no
        ' record is found, all six prices fall back to 0.
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mProduct)
        If sx_Eof() = 0 Then
            ' From here on mUnit holds the product's first sale price rather than the item's
            ' price; xOriginalUnit still has the item's price.
            mUnit = sx_GetDouble("P_VEN1E")
            mUnit2 = sx_GetDouble("P_VEN2E")
            mUnit3 = sx_GetDouble("P_VEN3E")
            mUnit4 = sx_GetDouble("P_VEN4E")
            mUnit5 = sx_GetDouble("P_VEN5E")
            mUnit6 = sx_GetDouble("P_VEN6E")
        Else
            mUnit = 0
            mUnit2 = 0
            mUnit3 = 0
            mUnit4 = 0
            mUnit5 = 0
            mUnit6 = 0
        End If
        sx_Close()
        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6

        ' Gross is quantity times the screen unit price, discount is gross minus the net mLiq, and
        ' profit is net minus cost times quantity. E.g. 10 units at 5.00, net 45.00 and cost 3.00
        ' give gross 50.00, discount 5.00 and profit 15.00.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - sCusto.Text * sQuant.Text, "###,##0.00")
        ' The net unit price is shown with two decimals when mDec is 2 and with five otherwise.
        If mDec = 2 Then
            sUnitCom.Text = Format(mLiq / sQuant.Text, "###,##0.00")
        Else
            sUnitCom.Text = Format(mLiq / sQuant.Text, "###,##0.00000")
        End If
        sIVAValue.Text = Format(mIvaAmt, "###,##0.00")
        sTotal.Text = Format(mValComIva, "###,##0.00")
        ' Must come after sUnitCom is set, because the discount tooltips compare that value with
        ' P1 to P6.
        Call xCalcDescontos()
        ' Closed items (status C) are always read-only; otherwise only the "Modify Item" function
        ' unlocks editing.
        If mStatus = "C" Then
            Call xProtect()
            btnSave.Enabled = False
        Else
            If mFunction = "Modify Item" Then
                btnSave.Enabled = True
                Call xUnProtect()
            Else
                btnSave.Enabled = False
                Call xProtect()
            End If
        End If
    End Function

    ''' <summary>
    ''' Validates the entries, asks for confirmations and checks credit, then writes every editable
    ''' field back to the item at mIclRec and closes. Each rule failure or No answer re-enables Save
    ''' and returns without writing.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mCoisas
        Dim mPack
        Dim mCorte
        Dim mCusto
        Dim mBalance
        mErrosTexto = ""
        ' These packaging rules apply only for the hard-coded mContrib value: the pack must be
        ' blank, BOB, PEC or ROL.
        If mContrib = "502884347" Then
            mPack = sPack.EditText
            If Trim(mPack) <> "" And mPack <> "BOB" And mPack <> "PEC" And mPack <> "ROL" Then
                mErrosTexto = mErrosTexto & vbCrLf & "Packing tem de ser BOB, PEC, ROL ou espaço"
            End If
        End If
        If mContrib = "502884347" Then
            mCorte = Trim(sCorte.EditText)
            ' BOB packaging needs a cut origin found in "B13_B16", such as B13 or B16; a blank cut
            ' is rejected.
            If mPack = "BOB" And (InStr("B13_B16", mCorte) = 0 Or mCorte = "") Then
                mErrosTexto = mErrosTexto & vbCrLf & "Origem do Corte tem de ser B13 ou B16"
            End If
        End If
        If mContrib = "502884347" Then
            mCorte = Trim(sCorte.EditText)
            ' Any non-blank cut must appear in the same code list that Load puts in sCorte.
            If Len(Trim(mCorte)) > 0 And (InStr("B16_B14_B13_B12_B10_B08_B06_PEC_ROL", mCorte) = 0) Then
                mErrosTexto = mErrosTexto & vbCrLf & "Origem do Corte invalid"
            End If
        End If
        ' All rule messages are gathered in mErrosTexto and shown together once, then cleared for
        ' the next attempt.
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If
        ' A zero price gets a different question when the product code is also blank; answering No
        ' cancels the save.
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
        mCusto = dxNum(sCusto.Text)
        ' Compares the shared mUnitAfterDiscount with the cost typed on screen and asks before
        ' saving a sale below cost.
        If mUnitAfterDiscount < mCusto Then
            If MsgBox("Sale inferior ao custo ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        If Trim(mContrib) = "502884347" Then
            ' Compares the screen price with the price loaded by xGetItem; using Calc does not
            ' move this baseline.
            If sUnit.Text <> xOriginalUnit Then
                If MsgBox("Price de Sale foi alterado! Confirma o novo Preço?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If

        ' Credit is checked only while mAlreadyAsked is False, when mWarnings is S and the client
        ' code isn't 99999999. The total is the client balance plus the order's VAT-inclusive
        ' total from xCalcEncCli plus the xEncOpen result, rounded to 2 places.
        If mAlreadyAsked = False And mWarnings = "S" And mCliCode <> "99999999" Then
            Dim mTemp
            mTemp = xBalance(mCliCode)
            mBalance = xEncOpen(mNumber, mCliCode)
            Call xCalcEncCli(mNumber)
            mBalTotal = Round(mTemp + mTotComIva + mBalance, 2)
            If Trim(mContrib) = "502884347" Then
                ' Without an extra plafond, this mContrib value allows 15% over mPlafond. A
                ' plafond of 10000 gives a limit of 11500, so a total of 11600 asks for a
                ' password.
                If mPlafInt = 0 Then
                    Dim mPercent
                    Dim mLimiteC
                    mPercent = 15
                    mLimiteC = (mPercent + 100) / 100
                    mLimite = mPlafond * mLimiteC
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal : mVal2 = mLimite : mMsg = "Exceeded o Credit Limit standard em mais de " & mPercent & "%" : mAutorizado = False
                        ' The password form reports back through the shared mAutorizado; if it is
                        ' still False afterwards, Save returns without writing.
                        Dim frm As New PCFSYS_Pede_Password() : frm.ShowDialog() : If mAutorizado = False Then Exit Sub
                        ' After authorisation, later saves skip the whole credit check.
                        mAlreadyAsked = True
                    End If
                Else
                    ' With an extra plafond the limit is the sum, e.g. 10000 + 2000 = 12000, with
                    ' no percentage margin.
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal : mVal2 = mLimite : mMsg = "Exceeded o Credit Limit standard mais o Extra Plafond" : mAutorizado = False
                        Dim frm As New PCFSYS_Pede_Password() : frm.ShowDialog() : If mAutorizado = False Then Exit Sub
                        mAlreadyAsked = True
                    End If
                End If
            Else
                ' For every other mContrib value the plain plafond is the limit, e.g. 10000
                ' exactly.
                If mPlafInt = 0 Then
                    mLimite = mPlafond
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal : mVal2 = mLimite : mMsg = "Exceeded o Credit Limit standard" : mAutorizado = False
                        Dim frm As New PCFSYS_Pede_Password() : frm.ShowDialog() : If mAutorizado = False Then Exit Sub
                        mAlreadyAsked = True
                    End If
                Else
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal : mVal2 = mLimite : mMsg = "Exceeded o Credit Limit standard mais o Extra Plafond" : mAutorizado = False
                        Dim frm As New PCFSYS_Pede_Password() : frm.ShowDialog() : If mAutorizado = False Then Exit Sub
                        mAlreadyAsked = True
                    End If
                End If
            End If
        End If

        ' Reopens the item file for writing and locks the record first; the commit happens before
        ' the unlock and the close.
        XUSE(fPCFICL, "RW")
        sx_Go(mIclRec)
        sx_Rlock(sx_RecNo)
        sx_PutString("I_DESC_1", sDesc1.Text)
        sx_PutString("I_DESC_2", sDesc2.Text)
        sx_PutString("I_DESC_3", sDesc3.Text)
        sx_PutString("I_DESC_4", sDesc4.Text)
        ' Screen text goes straight to the put calls and relies on conversion to Double.
        sx_PutDouble("I_QUANT", sQuant.Text)
        sx_PutString("I_UN", sUn.Text)
        If sKm.Checked = True Then
            sx_PutString("I_KM", "K")
        Else
            sx_PutString("I_KM", Space(1))
        End If

        sx_PutDouble("I_UNIT", sUnit.Text)
        sx_PutDouble("I_DESCT", sDesct1.Text)
        sx_PutDouble("I_DESCT2", sDesct2.Text)
        sx_PutDouble("I_DESCT3", sDesct3.Text)
        sx_PutDouble("I_DESCT4", sDesct4.Text)
        sx_PutDouble("I_IVA", sTaxaIva.EditText)
        sx_PutDouble("I_CUSTO", sCusto.Text)
        ' Same checkbox-to-sign mapping that Calc passes to xCalcItem.
        If sIvaTp.Checked = True Then
            sx_PutString("I_IVA_TP", "-")
        Else
            sx_PutString("I_IVA_TP", "+")
        End If
        sx_PutString("I_REMARKS", sNotes.Text)
        ' Status is set to A on every save.
        sx_PutString("I_STATUS", "A")
        sx_PutString("I_DOC", sDoc.Text)
        sx_PutDateString("I_DOC_DT", sDocDt.Text)
        sx_PutDateString("I_PREVISTA", sPrevDt.Text)
        sx_PutString("I_Pack", sPack.EditText)
        sx_PutString("I_CORTE", sCorte.EditText)
        sx_PutDouble("I_Delivered", sDelivered.Text)
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()
        ' The form closes after a successful write.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Moves to the following record in PCFICL5 order from mIclRec and reloads the form. It stops
    ''' with a message at end of file or when that record belongs to another order number.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFICL, "SHARE")
        sx_SetDeleted(-1)
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_Go(mIclRec)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim da Encomenda")
            Exit Sub
        End If
        If sx_GetString("I_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Fim da Encomenda")
            Exit Sub
        End If
        ' mIclRec becomes the new record, so Save and further moves act on it; xCalcEncCli then
        ' recomputes the order totals.
        mIclRec = sx_RecNo()
        sx_Close()
        Call xGetItem(mIclRec)
        Call xCalcEncCli(mNumber)
    End Sub

    ''' <summary>
    ''' Mirror of Next: moves one record back and stops at beginning of file or at a record from
    ''' another order.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFICL, "SHARE")
        sx_SetDeleted(-1)
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_Go(mIclRec)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início da Encomenda")
            Exit Sub
        End If
        If sx_GetString("I_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Início da Encomenda")
            Exit Sub
        End If
        mIclRec = sx_RecNo()
        sx_Close()
        Call xGetItem(mIclRec)
        Call xCalcEncCli(mNumber)
    End Sub
    ''' <summary>
    ''' Makes every data field read-only or disabled; used for closed items and for any function
    ''' other than "Modify Item".
    ''' </summary>
    Function xProtect()
        sProduct.Locked = True
        sDesc1.Locked = True
        sDesc2.Locked = True
        sDesc3.Locked = True
        sDesc4.Locked = True
        sQuant.Locked = True
        sUn.Enabled = False
        sPack.Enabled = False
        sCorte.Enabled = False
        sUnit.Locked = True
        sKm.Enabled = False
        sDesct1.Locked = True
        sDesct2.Locked = True
        sDesct3.Locked = True
        sDesct4.Locked = True
        sCusto.Locked = True
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        sNotes.Locked = True
        sDoc.Locked = True
        sDocDt.Locked = True
        sEncDt.Locked = True
        sPrevDt.Locked = True
        sDelivered.Locked = True
        sMissing.Locked = True
    End Function
    ''' <summary>
    ''' Opens the fields for editing, except the product code and the missing quantity, which stay
    ''' locked. sEncDt is not touched here. Focus goes to the first description.
    ''' </summary>
    Function xUnProtect()
        sProduct.Locked = True
        sDesc1.Locked = False
        sDesc2.Locked = False
        sDesc3.Locked = False
        sDesc4.Locked = False
        sQuant.Locked = False
        sUn.Enabled = True
        sPack.Enabled = True
        sCorte.Enabled = True
        sUnit.Locked = False
        sKm.Enabled = True
        sDesct1.Locked = False
        sDesct2.Locked = False
        sDesct3.Locked = False
        sDesct4.Locked = False
        sCusto.Locked = False
        sTaxaIva.Enabled = True
        sIvaTp.Enabled = True
        sNotes.Locked = False
        sDoc.Locked = False
        sDocDt.Locked = False
        sPrevDt.Locked = False
        sDelivered.Locked = False
        sMissing.Locked = True
        sDesc1.Focus()
    End Function

    ''' <summary>
    ''' Escape closes without saving; Enter and Down send Tab to move forward, and Up sends
    ''' Shift+Tab to move back.
    ''' </summary>
    Private Sub PCFL25_Modify_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Down Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Up Then
            System.Windows.Forms.SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Recalculates from the current screen text without saving. The VAT type passed comes from
        ' the sIvaTp checkbox, as Save writes it.
        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, IIf(sIvaTp.Checked, "-", "+"), sTaxaIva.Text, mMoeda, mCambio)
        ' Same display formulas as xGetItem, here driven by the totals xCalcItem just computed
        ' from the screen values.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - sCusto.Text * sQuant.Text, "###,##0.00")
        If mDec = 2 Then
            sUnitCom.Text = Format(mLiq / sQuant.Text, "###,##0.00")
        Else
            sUnitCom.Text = Format(mLiq / sQuant.Text, "###,##0.00000")
        End If
        sIVAValue.Text = Format(mIvaAmt, "###,##0.00")
        sTotal.Text = Format(mValComIva, "###,##0.00")
        Call xCalcDescontos()
    End Sub
    ''' <summary>
    ''' Attaches fixed help texts to the inputs and buttons; it is called once from Load.
    ''' </summary>
    Function xSetTooltips()
        Dim mText1
        Dim mText2
        Dim mText3
        Dim mText4
        Dim mText5
        Dim mText6
        Dim mText7
        Dim mText8
        Dim mText9
        Dim mText10
        Dim mText11
        Dim mText12
        Dim mText13
        Dim mText14
        Dim mText15
        Dim mText16
        Dim mText17
        Dim mText18
        Dim mText19
        Dim mText20
        Dim mText21


        mText1 = "O Product Code do item encomendado." & vbCrLf & "Opcionalmente este campo pode ter sido deixado em branco." & vbCrLf & "Não pode ser modificado (use a opção elimine" & vbCrLf & "seguido de adicione para «modificar» um item da encomenda."
        mText2 = "O Product Name"
        mText3 = "Continuação do nome ou o código da bobine" & vbCrLf & "de onde se pretende fazer o corte (no" & vbCrLf & "caso de um produto tipo cabo)"
        mText4 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & "caso de um produto tipo cabo)"
        mText5 = "Mais informação sobre o produto"
        mText6 = "Quantidade. Tem de ser maior ou igual a zero"
        mText7 = "O preço por unidade, sem descontos"
        mText8 = "% de desconto 1"
        mText9 = "% de desconto 2"
        mText10 = "% de desconto 3"
        mText11 = "% de desconto 4"
        mText12 = "Taxa de IVA a adicionar ao preço do produto"
        mText13 = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        mText14 = "Price unitário de custo (se for conhecido)"
        mText15 = "Anotações sobre este item da encomenda"
        mText16 = "O número da Guia/Invoice onde este item foi fornecido" & vbCrLf & "(no caso de entregas multiplas indica o número do último" & vbCrLf & "documento on de foi feita uma entrega)"
        mText17 = "A data da Guia/Invoice"
        mText18 = "A data em que o item foi adicionado à encomenda"
        mText19 = "Data prevista para entrega deste produto"
        mText20 = "Quantidade Delivered until à data"
        mText21 = "A quatidade que Missing entregar"
        Dim mText29
        Dim mText30
        Dim mText31

        mText29 = "Valida, Recalcula e faz Save deste item"
        mText30 = "Use este botão para recalcular o item sem fazer Save"
        mText31 = "Abandona sem guardar"
        Dim mText32
        Dim mText33
        mText32 = "O item anterior"
        mText33 = "O item seguinte"
        ToolTip1.SetToolTip(sProduct, mText1)
        ToolTip1.SetToolTip(sDesc1, mText2)
        ToolTip1.SetToolTip(sDesc2, mText3)
        ToolTip1.SetToolTip(sDesc3, mText4)
        ToolTip1.SetToolTip(sDesc4, mText5)
        ToolTip1.SetToolTip(sQuant, mText6)
        ToolTip1.SetToolTip(sUnit, mText7)
        ToolTip1.SetToolTip(sDesct1, mText8)
        ToolTip1.SetToolTip(sDesct2, mText9)
        ToolTip1.SetToolTip(sDesct3, mText10)
        ToolTip1.SetToolTip(sDesct4, mText11)
        ToolTip1.SetToolTip(sTaxaIva, mText12)
        ToolTip1.SetToolTip(sUn, mText13)
        ToolTip1.SetToolTip(sCusto, mText14)
        ToolTip1.SetToolTip(sNotes, mText15)
        ToolTip1.SetToolTip(sDoc, mText16)
        ToolTip1.SetToolTip(sDocDt, mText17)
        ToolTip1.SetToolTip(sEncDt, mText18)
        ToolTip1.SetToolTip(sPrevDt, mText19)
        ToolTip1.SetToolTip(sDelivered, mText20)
        ToolTip1.SetToolTip(sMissing, mText21)
        ToolTip1.SetToolTip(btnSave, mText29)
        ToolTip1.SetToolTip(btnCalc, mText30)
        ToolTip1.SetToolTip(btnCancel, mText31)
        ToolTip1.SetToolTip(btnPrev, mText32)
        ToolTip1.SetToolTip(btnNext, mText33)

    End Function
    ''' <summary>
    ''' Any edit of the first description resets discounts 2 to 4 to zero while discount 1 keeps its
    ''' value. xGetItem fills sDesc1 before the discounts, so the discounts it loads are written
    ''' after any reset from here.
    ''' </summary>
    Private Sub sDesc1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDesc1.Change
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub


    ''' <summary>
    ''' Each time the form is activated, focus returns to the first description.
    ''' </summary>
    Private Sub PCFL25_Modify_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        sDesc1.SetFocus()
    End Sub

    ''' <summary>
    ''' For each of the six product prices, the tooltip shows how far the net unit price sits below
    ''' it, in percent rounded to 2 places. E.g. price 10.00 and net 8.50 give 100 - 850/10 = 15,
    ''' shown as "15%". A price of 0 or less shows "0.0", and a net above the price gives a negative
    ''' percentage.
    ''' </summary>
    Function xCalcDescontos()
        Dim mTextP1
        Dim mTextP2
        Dim mTextP3
        Dim mTextP4
        Dim mTextP5
        Dim mTextP6
        mTextP1 = IIf(P1.Text > 0, Round(100 - sUnitCom.Text * 100 / P1.Text, 2) & "%", "0.0")
        mTextP2 = IIf(P2.Text > 0, Round(100 - sUnitCom.Text * 100 / P2.Text, 2) & "%", "0.0")
        mTextP3 = IIf(P3.Text > 0, Round(100 - sUnitCom.Text * 100 / P3.Text, 2) & "%", "0.0")
        mTextP4 = IIf(P4.Text > 0, Round(100 - sUnitCom.Text * 100 / P4.Text, 2) & "%", "0.0")
        mTextP5 = IIf(P5.Text > 0, Round(100 - sUnitCom.Text * 100 / P5.Text, 2) & "%", "0.0")
        mTextP6 = IIf(P6.Text > 0, Round(100 - sUnitCom.Text * 100 / P6.Text, 2) & "%", "0.0")
        ToolTip1.SetToolTip(P1, mTextP1)
        ToolTip1.SetToolTip(P2, mTextP2)
        ToolTip1.SetToolTip(P3, mTextP3)
        ToolTip1.SetToolTip(P4, mTextP4)
        ToolTip1.SetToolTip(P5, mTextP5)
        ToolTip1.SetToolTip(P6, mTextP6)
    End Function

    ''' <summary>
    ''' Picking PEC packaging also sets the cut origin to PEC; any other pick clears it, so after
    ''' picking BOB a cut of B13 or B16 must be chosen again before Save accepts it.
    ''' </summary>
    Private Sub sPack_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPack.SelChange
        If sPack.EditText = "PEC" Then
            sCorte.EditText = "PEC"
        Else
            sCorte.EditText = ""
        End If
        sCorte.Refresh()
    End Sub
End Class
