' Handles the item-list form's drag-and-drop, menu and button events. Dropping a product record
' (when mGridOrigem is "Grid2") or a pending order line (any other origin) onto Grid1 appends one
' movement line to the current document. The document total, cost distribution, stock and, for
' "Grid3", the source order line are then updated, and the list is reloaded. The form-level fields
' mPointer1, mRecNo, mGridOrigem, mCambio and mRound are read here but not set here. The menu
' items only switch Grid1 into a highlighted selection mode and store the requested action in
' mFunction.
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Microsoft.VisualBasic.Compatibility
Imports Infragistics.Win.UltraWinGrid
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win
Imports System.Drawing
Imports Infragistics.Win.UltraWinToolbars
Imports Apollo.ApolloAPI

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        ' Reads the document header record at mPointer1. Its type, number, party code, currency,
        ' status and date are used for every field of the line written below.
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        mType = sx_GetString("F_TYPE")
        mStockTp = sx_GetString("F_STOCK_TP")
        mNumber = sx_GetString("F_NUMBER")
        mForCode = sx_GetString("F_CLIENT")
        mForName = sx_GetString("F_NAME")
        mStatus = sx_GetString("F_STATUS")
        Dim mTotalDoc = sx_GetDouble("F_TOTAL")
        mMoeda = sx_GetString("F_MOEDA")
        mVend = sx_GetString("F_VEND")
        Dim mDocDate = xx_GetDateString("F_INV_DT")
        sx_Close()

        ' Documents with stock type "N" are refused before anything is read or written.
        If mStockTp = "N" Then
            mMsg = "Transferência de Encomendas Pedentes só é permitida em Documents que actualizam stocks"
            MsgBox(mMsg, MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If

        Dim mForSIN As String
        Dim mForCountry As String

        ' Looks up the party by F_CLIENT through the PCFFOR1 tag. When none is found, SIN and
        ' country stay empty, and an empty country later forces a zero IVA rate because it is not
        ' "PORTUGAL".
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForCode)
        If sx_Eof() = 0 Then
            mForSIN = sx_GetString("F_SIN")
            mForCountry = sx_GetString("F_COUNTRY")
        Else
            mForSIN = ""
            mForCountry = ""
        End If
        sx_Close()

        Dim mProduct As String
        Dim mProdName As String
        Dim mProdDesc As String
        Dim mDelivered As Double
        Dim mPending As Double
        Dim mMoedaEnc As String
        Dim mWeight As Double
        Dim mWeight2 As Double
        Dim mPMC As Double
        Dim mCon As String

        ' A product dropped from Grid2 becomes a one-unit line with no discounts and no order
        ' reference. Its unit price is P_VEN1E multiplied by mCambio, so a price of 10 at a rate
        ' of 1.2 gives 12.
        If mGridOrigem = "Grid2" Then
            XUSE(fPCFPRO, "SHARE")
            sx_Go(mRecNo)
            mProduct = sx_GetString("P_PRODUCT")
            mProdName = sx_GetString("P_NAME")
            mProdDesc = ""
            ' For products, quantity 1 minus delivered 0 gives a pending quantity of 1.
            mQuant = 1
            mDelivered = 0
            mPending = mQuant - mDelivered
            mUnit = sx_GetDouble("P_VEN1E") * mCambio
            mMoeda = mMoeda
            mMoedaEnc = mMoeda
            mRound = mRound
            mDesct1 = 0
            mDesct2 = 0
            mDesct3 = 0
            mDesct4 = 0
            mIvaTp = sx_GetString("P_IVA_TP")
            mTaxaIva = sx_GetDouble("P_IVA")
            mOrcam = ""
            mEncNum = ""
            mEncLin = ""
            mGrupo = ""
            sx_Close()
        Else
            ' Any other origin treats mRecNo as a PCFEIT order-line record. Only its undelivered
            ' part is transferred: I_QUANT 10 with I_Delivered 4 gives a pending quantity of 6.
            XUSE(fPCFEIT, "SHARE")
            sx_Go(mRecNo)
            mProduct = sx_GetString("I_PRODUCT")
            mProdName = sx_GetString("I_DESC_1")
            mProdDesc = sx_GetString("I_DESC_2")
            Dim mDesc3 = sx_GetString("I_DESC_3")
            Dim mDesc4 = sx_GetString("I_DESC_4")
            mQuant = sx_GetDouble("I_QUANT")
            mDelivered = sx_GetDouble("I_Delivered")
            mPending = mQuant - mDelivered
            mUnit = sx_GetDouble("I_UNIT")
            mMoedaEnc = sx_GetString("I_MOEDA")
            mCambio = mCambio
            mRound = mRound
            mDesct1 = sx_GetDouble("I_DESCT")
            mDesct2 = sx_GetDouble("I_DESCT2")
            mDesct3 = sx_GetDouble("I_DESCT3")
            mDesct4 = sx_GetString("I_DESCT4")
            mIvaTp = sx_GetString("I_IVA_TP")
            mTaxaIva = sx_GetDouble("I_IVA")
            ' When the document date is on or after mIva7Changed, an order-line rate of 21 is
            ' replaced by 23. Other rates are kept.
            If mDocDate >= mIva7Changed Then
                If mTaxaIva = 21 Then
                    mTaxaIva = 23
                End If
            End If
            mEncNum = sx_GetString("I_NUMBER")
            mEncLin = sx_GetString("I_LINHA")
            Dim mDeliv As String = xx_GetDateString("I_DATE")
            Dim mUn As String = sx_GetString("I_UN")
            Dim mKm As String = sx_GetString("I_KM")
            Dim mCaboEnc As String = sx_GetString("I_CABO")
            Dim mObra As String = sx_GetString("I_OBRA")
            Dim mCentro As String = sx_GetString("I_CENTRO")
            Dim mClass As String = sx_GetString("I_CLASS")
            sx_Close()
        End If


        ' Answering No leaves every file unchanged.
        If MsgBox("Adiciona " & Trim(mProduct) & " " & Trim(mProdName) & " a " & mDocName & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            XUSE(fPCFPRO, "SHARE")
            ' Found by product code: for a dropped order line mRecNo is the order line's record.
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(mProduct)
            ' Weight, the second weight and P_PMC come from the product master, not from the order
            ' line. P_PMC is converted with mCambio like the price.
            mWeight = sx_GetDouble("P_WEIGHT")
            mWeight2 = sx_GetDouble("P_WEIGHT2")
            mPMC = sx_GetDouble("P_PMC") * mCambio
            Dim mCabo As String = sx_GetString("P_CABO")
            Dim mFilme As String = sx_GetString("P_DESCT_CD")
            sx_Close()

            ' A party whose trimmed country is not "PORTUGAL" gets IVA rate 0 with type "+",
            ' overriding the product or order-line rate.
            If Trim(mForCountry) <> "PORTUGAL" Then
                mTaxaIva = 0
                mIvaTp = "+"
            End If

            Dim mLine As String

            ' Scans this document's movement lines (type "1", same party and number) in PCFMOV1
            ' order. It keeps the last non-blank A_LINHA other than "999".
            mLine = Space(3)
            XUSE(fPCFMOV, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMOV1"))
            sx_Seek("1" & mForCode & mNumber)
            Do While sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then
                    mLine = sx_GetString("A_LINHA")
                End If
                sx_Skip(1)
            Loop

            sx_Close()

            ' The new line number steps by 2 from the last one found. "005" plus 1002 gives 1007,
            ' Str turns that into " 1007" with a leading sign space, and Mid(3,3) yields "007". A
            ' document with no lines starts at "002". The three-digit slice gives "000" after
            ' "998".
            If Trim(mLine) = "" Then
                mLine = "002"
            Else
                mLine = Str(Val(mLine) + 1002)
                mLine = Mid(mLine, 3, 3)
            End If

            ' A zero unit price opens an input dialog before the line is written.
            If mUnit = 0 Then
                Dim Form As New PCFK26_Inputbox()
                Form.ShowDialog()
            End If

            ' This currency check runs after the line number is computed. Because it runs before
            ' the append, a mismatch still leaves the movement file untouched.
            If mMoedaEnc <> mMoeda Then
                MsgBox("Moeda da encomenda não é igual à moeda do documento", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The new record is appended and locked, every field is written, and then it is
            ' committed and unlocked before the file is closed.
            XUSE(fPCFMOV, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("A_TYPE", "1")
            sx_PutString("A_NUMBER", mNumber)
            sx_PutString("A_CLIENT", mForCode)
            sx_PutString("A_PRODUCT", mProduct)
            sx_PutString("A_DESC_1", mProdName)
            sx_PutString("A_LINHA", mLine)
            sx_PutDouble("A_QUANT", mPending)
            sx_PutDouble("A_UNIT", mUnit)
            sx_PutDouble("A_DESCT", mDesct1)
            sx_PutDouble("A_DESCT2", mDesct2)
            sx_PutDouble("A_DESCT3", mDesct3)
            sx_PutDouble("A_DESCT4", mDesct4)
            sx_PutString("A_MOEDA", mMoeda)
            sx_PutDouble("A_CAMBIO", mCambio)
            sx_PutString("A_TAXA", "C")
            sx_PutInteger("A_ROUND", mRound)
            sx_PutDateString("A_DATE", mDocDate)
            sx_PutDateString("A_DATE_DOC", mDocDate)
            sx_PutString("A_STATUS", mStatus)
            sx_PutString("A_DOC_TP", mType)
            sx_PutString("A_STOCK_TP", mStockTp)
            ' The order number fills both A_ORCAM and A_ENCNUM. For a product drop both are empty.
            sx_PutString("A_ORCAM", mEncNum)
            sx_PutString("A_ENCNUM", mEncNum)
            sx_PutString("A_ENCLIN", mEncLin)
            sx_PutString("A_CONTRIB", mForSIN)
            sx_PutString("A_LOC", mArmazemDefeito)
            sx_PutDouble("A_PESO", mWeight)
            sx_PutDouble("A_PESO2", mWeight2)
            sx_PutString("A_DESC_2", mProdDesc)
            sx_PutDouble("A_IVA", mTaxaIva)
            sx_PutString("A_IVA_TP", mIvaTp)
            sx_PutString("A_GRP", mGrupo)
            sx_PutString("A_CONTA", mCon)
            sx_PutString("A_PMC", mPMC)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

            ' Document totals and cost distribution are recalculated only after the new line is
            ' committed, so they include it.
            xCalcDocForn(mNumber)
            xDistribuiCustos()

            Dim mLocationCode As String
            mLocationCode = mArmazemDefeito

            ' Stock is updated with the quantity written to the line.
            mQuant = mPending

            ' Only stock type "S" documents with a non-blank product move stock, always into
            ' mArmazemDefeito.
            If mStockTp = "S" And Trim(mProduct) <> "" Then
                xUpdatePro("Add", mProduct, mDocTp, mQuant, mLocationCode, mDocDate, 0, "")
            End If

            ' Only a "Grid3" origin marks the source order line as delivered and records the
            ' document number and date on it.
            If mGridOrigem = "Grid3" Then
                XUSE(fPCFEIT, "RW")
                sx_Go(mRecNo)
                sx_Rlock(sx_RecNo())
                ' Delivered becomes the old delivered plus the pending amount, so 4 + 6 = 10. Read
                ' back against I_QUANT 10, this sets status "C"; a smaller total would set "A".
                sx_PutDouble("I_Delivered", mDelivered + mPending)
                sx_PutString("I_DOC", mNumber)
                sx_PutDateString("I_DOC_DT", mDocDate)
                If sx_GetDouble("I_Delivered") >= sx_GetDouble("I_QUANT") Then
                    sx_PutString("I_STATUS", "C")
                Else
                    sx_PutString("I_STATUS", "A")
                End If
                sx_Close()
                ' Recalculates the order identified by the line's I_NUMBER after its line changed.
                xCalcEncFor(mEncNum)
            End If

            ' Reloads the document lines and the pending list so both grids reflect the new line.
            Get_PcfMov_Items()
            xLoadPending()
        End If
    End Sub

    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        ' Accepting every drag as Copy is what lets Grid1 raise DragDrop at all.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' Each filter button stores its mode in the shared mFilter field and passes it to
        ' xOpenProd.
        mFilter = "Fam"
        xOpenProd(mFilter)
    End Sub

    Private Sub btnNom_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProd(mFilter)
    End Sub

    Private Sub btnGen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProd(mFilter)
    End Sub

    Private Sub PCF224_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Gives Grid1 the keyboard focus each time the form is activated.
        Grid1.Focus()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        MsgBox("Print documento")
    End Sub

    Private Sub miProd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miProd.Click
        Dim Form As New PCFPRO_Novo()
        Form.ShowDialog()

    End Sub

    Private Sub miMem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMem.Click
        ' Puts Grid1 into selection mode with a solid focus rectangle and a green focus colour. It
        ' marks the grid active and records the pending action in mFunction; no item is touched
        ' here.
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Memorize Product Code"
    End Sub

    Private Sub miTot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miTot.Click
        Dim Form As New PCF229_Totais()
        Form.ShowDialog()
    End Sub

    Private Sub m1Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m1Add.Click
        ' The add-item dialog is modal, so the reload runs only after it closes.
        Dim Form As New PCF222_AddItem()
        Form.ShowDialog()
        Get_PcfMov_Items()
        xLoadPending()
    End Sub

    Private Sub m1View_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same selection mode as the other item actions, with mFunction set to "View Item".
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "View Item"
    End Sub

    Private Sub m1Mod_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same selection mode, with mFunction set to "Modify Item".
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify Item"
    End Sub

    Private Sub m1Del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m1Del.Click
        ' Same selection mode, with mFunction set to "Delete Item"; nothing is deleted by this
        ' handler itself.
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete Item"
    End Sub

    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox("Importa do Psion")
    End Sub

    Private Sub miSerials_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSerials.Click
        ' Same selection mode, with mFunction set to "Serials".
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Serials"
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Same flow as m1Add: a modal add dialog, then a reload of the lines and the pending list.
        Dim Form As New PCF222_AddItem()
        Form.ShowDialog()
        Get_PcfMov_Items()
        xLoadPending()
    End Sub

    Private Sub Grid1_AfterRowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange
        ' Skipped while the grid is loading and when the header row 0 is current. The last column
        ' of the selected row holds the key passed to xGetItem.
        If Grid1.Rows.Count > 0 And mLoadingGrid = False And Grid1.Row > 0 Then
            Dim mRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            xGetItem(mRec)
        End If
    End Sub

End Class
