' A window for changing one item line of a client document: it reads the item record, recalculates
' its figures for display and writes the edited fields back. On load it looks up the client, fills
' the unit and rate pick lists and calls xGetItem, which reads the record, runs xCalcItem and
' shows net, discount, profit, VAT and total values plus a cost and profit chart. Save
' recalculates from the edited controls, asks for confirmation on suspicious prices, writes the
' record under a lock, then updates stock, logs the change and recalculates document totals. Next
' and Prev move between items of the same document number.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.data
Imports System.data.OleDb
Imports System.Convert
Imports Apollo.ApolloAPI
Public Class PCF124_Modify
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Document date read by xGetItem; it is passed to the stock update after saving.
    ''' </summary>
    Private mDocDt As String
    ''' <summary>
    ''' Quantity as it was when the item was loaded, kept apart from mQuant, which takes the new
    ''' quantity on save, so the stock update gets both.
    ''' </summary>
    Private xQuant As Double
    Private xLoc As String
    Private xLinha As String
    ''' <summary>
    ''' Sign read from A_IVA_TP and passed unchanged to every xCalcItem call on this form.
    ''' </summary>
    Private mIvaTp As String

    Private Sub PCF124_Modify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.xSetTooltips()
        ' The header and client lookup use mNumber, mCliName and mCliCode as they stand when the
        ' form opens; xGetItem later reloads mNumber and mCliCode from the item record.
        Me.NicePanel1.HeaderText = Trim(mNumber) & " - " & Trim(mCliName)
        If mStatus = "C" Then
            Me.btnSave.Enabled = False
        End If

        '¿ Set Area·
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        ' If the seek finds no client, mCliClass is cleared and the credit limit values keep
        ' whatever they held before.
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            sx_GetString("C_NIVEL")
            sx_GetString("C_TYPE")
            sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
        Else
            mCliClass = ""
        End If
        sx_Close()

        Me.sUn.AllHeaderCaptions = "Units"
        Me.sUn.MaxVisible = 5
        ' Five unit choices padded to three characters; the blank entry is the default until
        ' xGetItem puts the record's A_UN in the box.
        Dim xItems(4) As String
        Dim xItemsNr As Integer
        xItems(0) = "   " : xItems(1) = "Mts" : xItems(2) = "Km " : xItems(3) = "Lts" : xItems(4) = "Hr "
        For xItemsNr = 0 To UBound(xItems)
            Me.sUn.AddRow()
            Me.sUn.set_ItemText(xItemsNr, 0, xItems(xItemsNr))
        Next
        Me.sUn.EditText = xItems(0)

        ' Regional detection is turned off so the symbols and mDec decimal count set below decide
        ' how unit price and cost are shown and parsed.
        Me.sUnit.NumberDetectRegionalOptions = False
        Me.sUnit.NumberDigitGroupingSymbol = "~"     ' Must be something else than the decimal separator value
        Me.sUnit.NumberDecimalSymbol = mDecSym
        Me.sUnit.NumberDigitGroupingSymbol = mDecSep
        Me.sUnit.NumberOfDecimalDigits = mDec

        Me.sCusto.NumberDetectRegionalOptions = False
        Me.sCusto.NumberDigitGroupingSymbol = "~"     ' Must be something else than the decimal separator value
        Me.sCusto.NumberDecimalSymbol = mDecSym
        Me.sCusto.NumberDigitGroupingSymbol = mDecSep
        Me.sCusto.NumberOfDecimalDigits = mDec

        ' The VAT rate rows are added after this call; xGetItem sets the rate box's edit text
        ' directly from the record.
        Me.xGetItem(mMovRec)

        Me.sTaxaIva.AllHeaderCaptions = "VAT Rates"
        Me.sTaxaIva.MaxVisible = 4
        Dim xTaxa(2) As String
        Dim xTaxaNr As Integer
        ' The numeric rates are stored into a string array, so the list holds the texts 0, 6 and
        ' 20.
        xTaxa(0) = 0 : xTaxa(1) = 6 : xTaxa(2) = 20
        For xTaxaNr = 0 To UBound(xTaxa)
            Me.sTaxaIva.AddRow()
            Me.sTaxaIva.set_ItemText(xTaxaNr, 0, xTaxa(xTaxaNr))
        Next

        ' mType is set by xGetItem from A_DOC_TP, so this check must stay after that call; the
        ' invoice field shows only for type C.
        If mType = "C" Then
            Me.sInvoice.Visible = True
            Me.Label22.Visible = True
        Else
            Me.sInvoice.Visible = False
            Me.Label22.Visible = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing anything back.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the item at record mMovRec into the shared pricing values, lets xCalcItem derive mLiq,
    ''' mIvaAmt and mValComIva from them, then fills every control and the chart from those results.
    ''' </summary>
    Public Function xGetItem(ByVal mMovRec)

        '¿ Set Area ·
        XUSE(fPCFMOV, "SHARE")
        sx_Go(mMovRec)
        mNumber = sx_GetString("A_NUMBER")
        mCliCode = sx_GetString("A_CLIENT")
        mStatus = sx_GetString("A_STATUS")
        mQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        mIvaTp = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
        mCambio = sx_GetDouble("A_CAMBIO")

        ' The displayed net, VAT and total below depend on the values this call leaves behind, so
        ' it must run before they are formatted.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

        Me.sProduct.Text = sx_GetString("A_PRODUCT")

        Me.sDesc1.Text = sx_GetString("A_DESC_1")
        Me.sDesc2.Text = sx_GetString("A_DESC_2")
        Me.sDesc3.Text = sx_GetString("A_DESC_3")
        Me.sDesc4.Text = sx_GetString("A_DESC_4")

        Me.sQuant.Text = mQuant
        Me.sUn.EditText = sx_GetString("A_UN")
        Me.sLinha.Text = sx_GetString("A_LINHA") : xLinha = sx_GetString("A_LINHA")
        Me.sUnit.Text = mUnit
        Me.sDesct1.Text = mDesct1
        Me.sDesct2.Text = mDesct2
        Me.sDesct3.Text = mDesct3
        Me.sDesct4.Text = mDesct4
        Me.sTaxaIva.EditText = mTaxaIva
        Me.sCusto.Text = sx_GetDouble("A_CUSTOS")
        Me.sTaxaIva.Text = sx_GetDouble("A_IVA")
        If sx_GetString("A_IVA_TP") = "-" Then
            Me.sIvaTp.Checked = True
        Else
            Me.sIvaTp.Checked = False
        End If
        Me.sCliEnc.Text = sx_GetString("A_CLIENC")
        ' Date, location and quantity are kept here only for the stock update done after saving.
        mDocDt = xx_GetDateString("A_DATE")
        xLoc = sx_GetString("A_LOC")
        xQuant = sx_GetDouble("A_QUANT")
        mType = sx_GetString("A_DOC_TP")
        Me.sObs.Text = sx_GetString("A_OBS")

        mMovRec = sx_RecNo()
        sx_Close()

        ' Example: quantity 10 at unit price 20 gives 200 without discount; with mLiq 180 the
        ' discount shown is 20.
        Me.sComDesc.Text = Format((mLiq), "###,##0.00")
        Me.sSemDesc.Text = Format(Me.sQuant.Text * Me.sUnit.Text, "###,##0.00")
        Me.sDesconto.Text = Format(Me.sSemDesc.Text - Me.sComDesc.Text, "###,##0.00")
        ' Cost is per unit in sCusto, so a cost of 15 over 10 units gives 150 and, against a net
        ' of 180, a profit of 30.
        mCusto = Me.sCusto.Text * Me.sQuant.Text
        mLucro = Me.sComDesc.Text - mCusto
        Me.sLucro.Text = Format((mLucro), "###,##0.00")

        ' A zero quantity would divide by zero, so 0.00 is shown instead; mDec 2 gives two
        ' decimals, any other value five.
        If Me.sQuant.Text <> 0 Then
            If mDec = 2 Then
                Me.sUnitCom.Text = Format(mLiq / Me.sQuant.Text, "###,##0.00")
            Else
                Me.sUnitCom.Text = Format(mLiq / Me.sQuant.Text, "###,##0.00000")
            End If
        Else
            Me.sUnitCom.Text = "0.00"
        End If

        Me.sIVAValue.Text = Format((mIvaAmt), "###,##0.00") ' Must be total item IVA !
        Me.sTotal.Text = Format((mValComIva), "###,##0.00")

        ' Margin is profit over net as a percentage, only when net is positive; with profit 30
        ' over net 180 it is 16.67 after rounding.
        If mLiq > 0 Then
            mMargem = (mLucro / mLiq) * 100
        Else
            mMargem = 0
        End If

        mMargem = Round((mMargem), 2)

        ' The two chart slices are 100 minus the margin, labelled Cost, and the margin, labelled
        ' Profit: 83.33 and 16.67 in the example above.
        Dim xMargem() As Double = {100 - mMargem, mMargem}

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True

        Chart1.Legends("Default").Enabled = False
        Dim xVenda() As String = {"Cost", "Profit"}
        Chart1.Series("Series1").Points.DataBindXY(xVenda, xMargem)
        Chart1.DataBind()
        Chart1.Refresh()

        ' The product code stays locked while the item is being modified.
        xProtect()
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Save is disabled first so a second click cannot start another write; each early exit
        ' below turns it back on.
        Me.btnSave.Enabled = False

        ' Recalculates from the current control texts, not the stored record, so edits made since
        ' loading are used for the checks and the shown totals.
        Call xCalcItem(Me.sQuant.Text, Me.sUnit.Text, Me.sDesct1.Text, Me.sDesct2.Text, Me.sDesct3.Text, Me.sDesct4.Text, mIvaTp, Me.sTaxaIva.EditText, mMoeda, mCambio)
        Me.sComDesc.Text = Format((mLiq), "###,##0.00")
        Me.sSemDesc.Text = Format(Me.sQuant.Text * Me.sUnit.Text, "###,##0.00")
        Me.sDesconto.Text = Format(Me.sSemDesc.Text - Me.sComDesc.Text, "###,##0.00")
        Me.sLucro.Text = Format((Me.sComDesc.Text - Me.sCusto.Text * Me.sQuant.Text), "###,##0.00")
        If mDec = 5 Then
            Me.sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            Me.sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        ' A non-empty mErrosTexto after the recalculation stops the save; it is shown, then
        ' cleared so the next attempt starts empty.
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical, mSystemName)
            mErrosTexto = ""
            Me.btnSave.Enabled = True
            Exit Sub
        End If

        ' A blank product with zero price gets its own question; otherwise any zero price is
        ' questioned. Answering No aborts, and Yes carries on to the cost check.
        If Trim(Me.sProduct.Text) = "" And Me.sUnit.Text = 0 Then
            If MsgBox("Item without Product Code and price zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                Me.btnSave.Enabled = True
                Exit Sub
            End If
        ElseIf Me.sUnit.Text = 0 Then
            If MsgBox("Unit Price equal to zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                Me.btnSave.Enabled = True
                Exit Sub
            End If
        End If

        ' Compares the discounted unit price with the unit cost, e.g. 14 against 15 triggers the
        ' question.
        If mUnitAfterDiscount < CDbl(Me.sCusto.Text) Then
            If MsgBox("Sale Price lower than Cost Price ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                Me.btnSave.Enabled = True
                Exit Sub
            End If
        End If

        '¿ Set Area ·
        XUSE(fPCFMOV, "RW")
        ' The fields are written between the lock and the commit, and the lock is released only
        ' after the commit.
        sx_Go(mMovRec)

        ' * Lock Record....: 
        sx_Rlock(sx_RecNo())

        ' // Put Fields
        '=====================

        sx_PutString("A_DESC_1", Me.sDesc1.Text)
        sx_PutString("A_DESC_2", Me.sDesc2.Text)
        sx_PutString("A_DESC_3", Me.sDesc3.Text)
        sx_PutString("A_DESC_4", Me.sDesc4.Text)

        sx_PutDouble("A_QUANT", Me.sQuant.Text)
        sx_PutString("A_UN", Me.sUn.EditText)
        sx_PutString("A_KM", Space(1))
        sx_PutDouble("A_UNIT", Me.sUnit.Text)
        sx_PutDouble("A_DESCT", Me.sDesct1.Text)
        sx_PutDouble("A_DESCT2", Me.sDesct2.Text)
        sx_PutDouble("A_DESCT3", Me.sDesct3.Text)
        sx_PutDouble("A_DESCT4", Me.sDesct4.Text)
        sx_PutDouble("A_IVA", Me.sTaxaIva.EditText)

        ' Maps the checkbox back to the same minus or plus sign xGetItem reads into it.
        If sIvaTp.Checked = True Then
            sx_PutString("A_IVA_TP", "-")
        Else
            sx_PutString("A_IVA_TP", "+")
        End If

        sx_PutDouble("A_CUSTOS", Me.sCusto.Text)
        ' The entered cost is stored in both A_CUSTOS and A_PMC.
        sx_PutDouble("A_PMC", Me.sCusto.Text)
        sx_PutString("A_CLIENC", Me.sCliEnc.Text)
        Dim xEncNum As Object = sx_GetString("A_ENCNUM")
        sx_PutString("A_ENCNUM", xEncNum)
        sx_PutString("A_LINHA", Me.sLinha.Text)
        sx_PutString("A_OBS", Me.sObs.Text)
        ' Stamps the operator, terminal, date, time and program tag of this change on the record.
        sx_PutString("A_UOPER", mOper)
        sx_PutString("A_UTERM", mTermId)
        sx_PutDateString("A_UDATE", Now.ToShortDateString)
        sx_PutString("A_UTIME", Now.ToShortTimeString)
        sx_PutString("A_UPROG", "W/" & "124")

        sx_Commit()

        '² Make Available Record
        sx_Unlock(sx_RecNo())

        ' * Close
        sx_Close()

        Dim xStockCode As Object = Trim(Me.sProduct.Text)
        Dim xStockVal As Object

        ' From here mQuant holds the new quantity while xQuant still holds the loaded one, so the
        ' stock update receives both.
        mQuant = Me.sQuant.Text

        ' Stock is only adjusted when mStockTp is S, and only after the item record has been
        ' committed and closed.
        If mStockTp = "S" Then
            Call xUpdatePro("Mod", xStockCode, mType, mQuant, xStockVal, mDocDt, xQuant, xLoc)
        End If

        Call xLog("MODIFIED", "CLIENT DOCUMENT ITEM", mNumber, mCliCode, sProduct.Text, "", "")
        ' Totals of the whole document are rebuilt after one item changes.
        Call xCalcDocCli(mNumber)

        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Steps to the following record in PCFMOV5 order; reaching the end of the table or a record
    ''' with another A_NUMBER counts as the end of the document. The table is closed on every path
    ''' before xGetItem reopens it.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        '¿ Set Area ·
        XUSE(fPCFMOV, "SHARE")
        sx_SetDeleted(-1)
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        sx_Go(mMovRec)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("End of Document", 0 + 0, )
            Exit Sub
        End If

        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("End of Document", 0 + 0, )
            Exit Sub
        End If

        ' * Record Number
        mMovRec = sx_RecNo()

        ' * Close
        sx_Close()

        '¿ Get Data
        Call xGetItem(mMovRec)
        Call xCalcEncCli(mNumber)
    End Sub

    ''' <summary>
    ''' Mirror of btnNext_Click, stepping backwards and stopping at the start of the table or at a
    ''' record from another document.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        '¿ Set Area ·
        XUSE(fPCFMOV, "SHARE")
        sx_SetDeleted(-1)
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        sx_Go(mMovRec)
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Beginning of Document", 0 + 0, )
            Exit Sub
        End If
        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Beginning of Document", 0 + 0, )
            Exit Sub
        End If

        ' * Record Number
        mMovRec = sx_RecNo()

        ' * Close
        sx_Close()

        '¿ Get Data
        Call xGetItem(mMovRec)
        Call xCalcEncCli(mNumber)
    End Sub

    Function xProtect()

        Me.sProduct.Locked = True
    End Function

    ''' <summary>
    ''' Opens descriptions, quantity, unit, rate, VAT sign and notes for editing while keeping the
    ''' product locked, then moves focus to the first description.
    ''' </summary>
    Function xUnProtect()
        Me.sProduct.Locked = True
        Me.sDesc1.Locked = False
        Me.sDesc2.Locked = False
        Me.sDesc3.Locked = False
        Me.sDesc4.Locked = False
        Me.sQuant.Locked = False
        Me.sUn.Enabled = True
        Me.sTaxaIva.Enabled = True
        Me.sIvaTp.Enabled = True
        Me.sObs.Enabled = True

        Me.sDesc1.Focus()
    End Function

    ''' <summary>
    ''' Escape closes without saving; Enter and Down move to the next control, Up to the previous
    ''' one.
    ''' </summary>
    Private Sub PCF124_Modify_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Previews the recalculated figures from the current controls without writing anything; unlike
    ''' saving it does not check prices or show errors.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Call xCalcItem(Me.sQuant.Text, Me.sUnit.Text, Me.sDesct1.Text, Me.sDesct2.Text, Me.sDesct3.Text, Me.sDesct4.Text, mIvaTp, Me.sTaxaIva.EditText, mMoeda, mCambio)
        Me.sComDesc.Text = Format((mLiq), "###,##0.00")
        Me.sSemDesc.Text = Format(Me.sQuant.Text * Me.sUnit.Text, "###,##0.00")
        Me.sDesconto.Text = Format(Me.sSemDesc.Text - Me.sComDesc.Text, "###,##0.00")
        Me.sLucro.Text = Format((Me.sComDesc.Text - Me.sCusto.Text * Me.sQuant.Text), "###,##0.00")
        If Me.sQuant.Text <> 0 Then
            If mDec = 2 Then
                Me.sUnitCom.Text = Format(mLiq / Me.sQuant.Text, "###,##0.00")
            Else
                Me.sUnitCom.Text = Format(mLiq / Me.sQuant.Text, "###,##0.00000")
            End If
        Else
            Me.sUnitCom.Text = "0.00"
        End If
        Me.sIVAValue.Text = Format((mIvaAmt), "###,##0.00")
        Me.sTotal.Text = Format((mValComIva), "###,##0.00")
    End Sub

    Public Function xSetTooltips()

    End Function

    ''' <summary>
    ''' Each time the form is activated, focus returns to the first description field.
    ''' </summary>
    Private Sub PCF124_Modify_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        sDesc1.SetFocus()

    End Sub
End Class
