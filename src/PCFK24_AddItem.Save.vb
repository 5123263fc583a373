' Adds one line item to a quote. Entering a product code looks up the product record and fills the
' price, cost, VAT, discount and eco-tax fields. The calculate and save buttons recompute the
' totals through xCalcItem. Save then asks a series of confirmations before it appends a record to
' the items file and recalculates the quote. The search buttons and function keys set mFilter and
' go through xOpenProds, which checks that the code has a match in the chosen index before showing
' the product list. The lookup stores mPmc, mEcovalorUnit and xOriginalUnit in form-level fields
' that the save path later reads.
Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Disabled first so a second click cannot start another save while the dialogs are open;
        ' every early exit below enables it again.
        btnSave.Enabled = False
        ' The VAT type is set to "+" before calculating, and this value is also written to
        ' I_IVA_TP.
        mIvaTp = "+"
        '====================================================================================================================
        ' Calcula item
        '====================================================================================================================
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        ' Net total is mLiq as left after xCalcItem, gross is quantity times unit price, and the
        ' discount is their difference; e.g. 10 × 2.50 gives 25.00 gross, and a net of 22.50 shows
        ' a discount of 2.50.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(Val(sQuant.Text) * Val(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        ' Profit is the net total minus unit cost times quantity; e.g. a net of 22.50, cost 1.80
        ' and quantity 10 give 4.50.
        sLucro.Text = Format(sComDesc.Text - Val(sCusto.Text) * Val(sQuant.Text), "###,##0.00")
        ' When mDec is 5 the discounted unit price is shown with five decimals; any other value
        ' shows two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If


        ' Flag written to I_KM: "K" when sKm is checked, otherwise a single space.
        Dim mKmg As Object
        If sKm.Checked = True Then
            mKmg = "K"
        Else
            mKmg = Space(1)
        End If

        ' xEditAddIcl reports problems by filling mErrosTexto; any non-empty text stops the save,
        ' and the text is cleared so the next attempt starts empty.
        xEditAddIcl()
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical)
            mErrosTexto = ""
            btnSave.Enabled = True
            Return
        End If

        '=============================================================================================================
        ' Sem PRODUCT CODE e com Preço Zero
        '=============================================================================================================
        If Trim(sProduct.Text) = "" And Val(sUnit.Text) = 0 Then
            If MsgBox("Sem Product Code e preço zero?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        Else
            '
            ' Sem preço e com Product Code
            '
            If Val(sUnit.Text) = 0 Then
                If MsgBox("Price unitário igual a zero ?!", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If
        '
        ' Preço de Venda inferior ao Preço de Custo
        '
        If mUnitAfterDiscount < mPmc Then
            mAutorizado = False
            mMsg = "Price de Sale inferior ao Preço de Custo"
            mVal1 = mPmc
            mVal2 = mUnitAfterDiscount
            Dim mView As New PCFSYS_Pede_Password
            mView.ShowDialog()
            If mAutorizado = True Then
                ' mAlreadyAsked records that authorisation was given for this item.
                mAlreadyAsked = True
            Else
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        '
        ' Preço de Venda diferente do Preço original
        '
        If Trim(mContrib) = "502884347" Then
            If sUnit.Text <> xOriginalUnit Then
                If MsgBox("Price de Custo foi alterado! Confirma Preço?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If
        End If
        '=============================================================================================================
        ' Com Preço Custo Zero
        '=============================================================================================================
        If Val(sCusto.Text) = 0 Then
            If MsgBox("Price de Custo igual a zero! Aceita?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.No Then
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        '
        ' Vamos gravar o ficheiro agora 
        '
        XUSE(fPCFITE, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("I_ORCAM", mNumber)
        sx_PutString("I_CLIENT", mCliCode)
        sx_PutString("I_PRODUCT", sProduct.Text)
        sx_PutString("I_DESC_1", sDesc1.Text)
        sx_PutString("I_DESC_2", sDesc2.Text)
        sx_PutString("I_DESC_3", sDesc3.Text)
        sx_PutString("I_DESC_4", sDesc4.Text)
        sx_PutString("I_LINHA", mLinha)
        sx_PutDouble("I_PRAZOENT", sPrazoEnt.Text)
        ' I_TYPE gets "*" only when sAlter is checked; otherwise it keeps the value of the
        ' appended blank record.
        If sAlter.Checked = True Then
            sx_PutString("I_TYPE", "*")
        End If
        sx_PutDouble("I_QUANT", sQuant.Text)
        sx_PutString("I_Pack", sPack.EditText)
        sx_PutDouble("I_UNIT", sUnit.Text)
        sx_PutDouble("I_DESCT", sDesct1.Text)
        sx_PutDouble("I_DESCT2", sDesct2.Text)
        sx_PutDouble("I_DESCT3", sDesct3.Text)
        sx_PutDouble("I_DESCT4", sDesct4.Text)
        sx_PutDouble("I_IVA", sTaxaIva.EditText)
        sx_PutString("I_IVA_TP", mIvaTp)
        sx_PutString("I_UN", sUn.EditText)
        sx_PutString("I_KM", mKmg)
        sx_PutDouble("I_CUSTO", sCusto.Text)
        sx_PutString("I_OBS", sObsInt.Text)
        sx_PutString("I_OBS_EXT", sObsExt.Text)
        sx_PutString("I_VEND", mVend)
        sx_PutString("I_MOEDA", mMoeda)
        sx_PutDouble("I_CAMBIO", mCambio)
        Dim GetLoja As Object
        sx_PutString("I_TAXA", GetLoja)
        ' mDec is also what selects five or two display decimals above.
        sx_PutInteger("I_ROUND", Val(mDec))
        sx_PutDateString("I_DATE", mOrcDt)
        ' Every new line is written with flag "C" and status "A".
        sx_PutString("I_FLAG", "C")
        sx_PutString("I_STATUS", "A")
        sx_PutDouble("I_ECOVALOR", mEcovalorUnit)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        '==============================================================================================
        ' Actualizar o Orçamento
        '==============================================================================================
        xCalcOrcCli(mNumber)
        mFilter = ""
        Me.Dispose()

    End Sub

    Private Sub PCFL24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    ''' <summary>
    ''' Same calculation and display as the start of save, with no confirmations and nothing written
    ''' to a file.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(Val(sQuant.Text) * Val(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - Val(sCusto.Text) * Val(sQuant.Text), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
            Exit Sub
        End If
        sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
    End Sub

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
    ''' Needs a non-empty product field. mTypeSearch picks the index: "Fam" uses PCFPRO1, "Gen" uses
    ''' PCFPRO4 and "Nom" uses PCFPRO2; any other value keeps the order the file opened with.
    ''' </summary>
    Function xOpenProds(ByVal mTypeSearch)
        '
        ' Esta rotina redirecciona para a PCFK04_selProducts Form consoante o tipo de pesquisa pedido
        '
        '
        ' Get the descriptor value
        '
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If

        '
        ' Reopen the file
        '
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
        ' An sx_Eof result of -1 after the seek means no match, so the list is not shown; on a
        ' match the file is closed before xShowProducts opens the list.
        If sx_Eof() = -1 Then
            sx_Close()
            MsgBox("does not existm produtos para essa selecção", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        sx_Close()
        xShowProducts()

    End Function

    Private Sub sProduct_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent
        ' F2 replaces the product code with clipboard text, when there is any, and then sends a
        ' Tab keystroke.
        If e.keyCode = Keys.F2 Then
            If Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
                sProduct.Text = ""
                sProduct.Paste()
                SendKeys.Send(vbTab)
            End If
        ElseIf e.keyCode = Keys.F3 Then
            MsgBox("F3 detected ...")
        ElseIf e.keyCode = Keys.F10 Then
            ' F10, F11 and F12 search by the "Fam", "Nom" and "Gen" indexes; each needs some text
            ' in the product field first.
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Product Code", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            mFilter = "Fam"
            xOpenProds(mFilter)
            Exit Sub
        ElseIf e.keyCode = Keys.F11 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            mFilter = "Nom"
            xOpenProds(mFilter)
            Exit Sub
        ElseIf e.keyCode = Keys.F12 Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            mFilter = "Gen"
            xOpenProds(mFilter)
            Exit Sub
        ElseIf e.keyCode = Keys.Enter Or e.keyCode = Keys.Tab Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Item sem Product Code", MsgBoxStyle.OkOnly)
                xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If
            XUSE(fPCFPRO, "SHARE")
            ' The trimmed code must be exactly mProdlen characters; e.g. with mProdlen 12, a
            ' 10-character code is rejected before any seek.
            If Len(Trim(sProduct.Text)) <> mProdlen Then
                sx_Close()
                MsgBox("Product Code must be " & mProdlen & " characters", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim(sProduct.Text))
            ' An sx_Eof result of 0 means a product was found; a product with status "X" is
            ' refused and nothing is filled.
            If sx_Eof() = 0 Then
                If sx_GetString("P_STATUS") = "X" Then
                    sx_Close()
                    MsgBox("Produto na situação X - Não pode ser usado", MsgBoxStyle.OkOnly)
                    Exit Sub
                End If
                mProduct = sx_GetString("P_PRODUCT")
                Dim mName As Object = sx_GetString("P_NAME")
                ' P_EPMC becomes the cost used by the below-cost check in save. P_VEN1E is the
                ' price shown, while P_VEN2E to P_VEN6E are kept in mUnit2 to mUnit6.
                mPmc = sx_GetDouble("P_EPMC")
                mTaxaIva = sx_GetDouble("P_IVA")
                mUnit = sx_GetDouble("P_VEN1E")
                mUnit2 = sx_GetDouble("P_VEN2E")
                mUnit3 = sx_GetDouble("P_VEN3E")
                mUnit4 = sx_GetDouble("P_VEN4E")
                mUnit5 = sx_GetDouble("P_VEN5E")
                mUnit6 = sx_GetDouble("P_VEN6E")
                Dim mCabo As Object = sx_GetString("P_CABO")
                Dim mWarn As Object = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")
                ' P_ECOVALOR is only the default; the eco table walk below can replace it.
                mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
                sx_Close()

                '
                ' Verifica se o produto tem eco-taxa em vigor na data do orçamento
                '

                XUSE(fPCFECO, "SHARE")
                sx_SetOrder(sx_TagArea("PCFECO1"))
                sx_Seek(Mid$(mProduct, 1, 12))
                Do While sx_GetString("E_PRODUCT") = Mid$(mProduct, 1, 12) And DTOS(mOrcDt) > DTOS(xx_GetDateString("E_FROM")) And sx_Eof = False
                    mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                    sx_Skip(1)
                Loop
                sx_Close()

                ' The discount fields below are filled from mDesct1 to mDesct4 after this call for
                ' the client and product.
                xDescon("C", mCliCode, mProduct)
                If mEcovalorUnit > 0 Then
                    sDesc2.Text = "Ecotax: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
                End If
                sProduct.Text = mProduct
                sDesc1.Text = mName
                sUnit.Text = mUnit
                ' Quantity resets to 1, so mLiq starts as 1 × the product's unit price until the
                ' next calculation.
                sQuant.Text = 1
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText = mTaxaIva
                mLiq = sQuant.Text * mUnit
                ' A P_CABO value of "S" makes the pack label, the pack field and sKm visible.
                If mCabo = "S" Then
                    lblPack.Visible = True
                    sPack.Visible = True
                    sKm.Visible = True
                End If
                ' Keeps the loaded price for the changed-price confirmation in save.
                xOriginalUnit = mUnit
                If Trim(mWarn) <> "" Then
                    MsgBox(mWarn, MsgBoxStyle.OkOnly)
                End If
                xUnProtect()
                NicePanel1.Focus()
                sQuant.Focus()
            Else
                sx_Close()
                MsgBox("Produto does not exist", MsgBoxStyle.OkOnly)
                sProduct.Focus()
            End If
        End If


    End Sub
End Class
