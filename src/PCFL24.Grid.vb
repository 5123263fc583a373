' Handles product entry for an order line on the PCFL24 form. A code typed into sProduct, or
' picked by double-clicking Grid1, is looked up in the product table opened with XUSE(fPCFPRO).
' Its prices, VAT rate, cost and warning text go into shared m-prefixed form fields, and the
' ecotax value is refined from the PCFECO table. Discounts and totals are then recalculated
' through XDescon, xCalcItem and xCalcDescontos. Activating a Grid1 row separately lists that
' product's PCFBOB bobine records in Grid2. Each table is opened, read through the sx_ calls and
' closed before the next one is opened.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keys are tested as Windows virtual-key codes, one at a time, and each handled key exits
    ''' early. Only Enter and Tab run the actual product lookup.
    ''' </summary>
    Private Sub sProduct_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sProduct.KeyDownEvent

        If e.keyCode = 113 Then
            If System.Windows.Forms.Clipboard.GetDataObject().GetDataPresent(DataFormats.Text) = True Then
                sProduct.Text = ""
                sProduct.Paste()
                SendKeys.Send(vbTab)
                Exit Sub
            End If
        End If


        If e.keyCode = 114 Then
            MsgBox("F3 detected ...")
            Exit Sub
        End If
        ' The F10, F11 and F12 searches need some text in sProduct to search on. mFilter tells
        ' xOpenProds which kind of list to open.
        If e.keyCode = 121 Then 'F10 - Family 
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Product Code")
                Exit Sub
            End If
            mFilter = "Fam"
            Call xOpenProds(mFilter)
            Exit Sub
        End If

        If e.keyCode = 122 Then 'F11 - Name
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre parte do Nome")
                Exit Sub
            End If

            mFilter = "Nom"
            Call xOpenProds(mFilter)
            Exit Sub

        End If
        If e.keyCode = 123 Then 'F12 - Generic
            If Trim(sProduct.Text) = "" Then
                MsgBox("Entre o Código Genérico")
                Exit Sub
            End If
            mFilter = "Gen"
            Call xOpenProds(mFilter)
            Exit Sub
        End If

        If e.keyCode = 13 Or e.keyCode = 9 Then
            ' A blank code is accepted as an item without a product. The fields are unlocked and
            ' the cursor moves to the description so it can be typed by hand.
            If Trim(sProduct.Text) = "" Then
                MsgBox("Item sem Product Code")
                Call xUnProtect()
                sDesc1.Focus()
                Exit Sub
            End If
            Call XUSE(fPCFPRO, "SHARE")
            ' A code must have exactly mProdlen characters after trimming. For example, if
            ' mProdlen were 13, a 12-character entry is rejected. The table is closed before the
            ' message so it is not left open.
            If Len(Trim(sProduct.Text)) <> mProdlen Then
                sx_Close()
                MsgBox("Product Code must be " & mProdlen & " characters", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(Trim((sProduct.Text)))
            ' A seek on the PCFPRO1 order counts as found when sx_Eof is 0. Otherwise the else
            ' branch closes the table and reports the code as unknown.
            If sx_Eof = 0 Then
                ' Products with status X are refused before any form field is changed.
                If sx_GetString("P_STATUS") = "X" Then
                    sx_Close()
                    MsgBox("Produto na situação X - Não pode ser usado")
                    Exit Sub
                End If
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
                Dim mCabo = sx_GetString("P_CABO")
                Dim mWarn = sx_GetString("P_WARN")
                mDesctCd = sx_GetString("P_DESCT_CD")
                ' The product's own ecotax is the default. The PCFECO walk below may overwrite it.
                mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
                sx_Close()

                Call XUSE(fPCFECO, "SHARE")
                sx_SetOrder(sx_TagArea("PCFECO1"))
                sx_Seek(Mid(mProduct, 1, 12))
                ' The walk starts at the first 12 characters of the code and keeps moving while
                ' records match that prefix and the order date mEncDt is later than E_FROM,
                ' compared through DTOS. Each matching record overwrites mEcovalorUnit, so the
                ' last one visited wins. If the first record already fails the test, P_ECOVALOR
                ' stays.
                While ((sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mEncDt) > DTOS(xx_GetDateString("E_FROM"))) And sx_Eof = 0)
                    mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                    sx_Skip(1)
                End While
                sx_Close()
                ' A zero ecotax leaves sDesc2 untouched. Any other value replaces what was there.
                If mEcovalorUnit > 0 Then
                    sDesc2.Text = "Ecotax: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
                End If
                P1.Text = mUnit
                P2.Text = mUnit2
                P3.Text = mUnit3
                P4.Text = mUnit4
                P5.Text = mUnit5
                P6.Text = mUnit6

                Call XDescon("C", mCliCode, mProduct)

                sProduct.Text = mProduct
                sDesc1.Text = mName
                sUnit.Text = mUnit
                sDesct1.Text = mDesct1
                sDesct2.Text = mDesct2
                sDesct3.Text = mDesct3
                sDesct4.Text = mDesct4
                sCusto.Text = mPmc
                sTaxaIva.EditText() = mTaxaIva
                mLiq = sQuant.Text * mUnit

                ' xCalcItem takes its inputs from the form boxes just filled, not from the
                ' m-fields. Its result mUnitAfterDiscount is shown with five decimals when mDec is
                ' 5, otherwise with two.
                xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText(), mMoeda, mCambio)
                If mDec = 5 Then
                    sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
                Else
                    sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
                End If

                Call xCalcDescontos()

                If mContrib = "502884347" Then
                    sKm.Checked = True
                End If

                ' Keeps the unit price as it came from the product table, before any edit in
                ' sUnit.
                xOriginalUnit = mUnit

                ' Any per-product warning text is shown only after all fields are filled.
                If Trim(mWarn) <> "" Then
                    MsgBox(mWarn)
                End If


                ' sProduct is locked from here, so a second code cannot be entered over a line
                ' that has already been looked up.
                Call xUnProtect()
                sQuant.Focus()

            Else
                sx_Close()
                MsgBox("Produto does not exist")
                sProduct.Focus()
                Exit Sub
            End If
        End If


    End Sub

    ''' <summary>
    ''' Repeats the typed lookup, but finds the record through the grid's Recno column instead of a
    ''' seek. It also fills the with-discount, without-discount, discount and profit boxes.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Grid1.DoubleClick
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mRow = Grid1.ActiveRow.Index

        sProduct.Text = Grid1.Rows(mRow).Cells("Product").Text
        Dim mRecno As String = Grid1.Rows(mRow).Cells("Recno").Text

        Call XUSE(fPCFPRO, "SHARE")


        ' The record is reached by its number alone, so the length check and the not-found branch
        ' of the typed path do not apply here.
        sx_Go(CInt(mRecno))
        If sx_GetString("P_STATUS") = "X" Then
            sx_Close()
            MsgBox("Produto na situação X - Não pode ser usado")
            Exit Sub
        End If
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
        Dim mCabo = sx_GetString("P_CABO")
        Dim mWarn = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
        sx_Close()

        ' This is the same ecotax walk as in the typed path, with the same stopping rule.
        Call XUSE(fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        sx_Seek(Mid(mProduct, 1, 12))
        While ((sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mEncDt) > DTOS(xx_GetDateString("E_FROM"))) And sx_Eof = 0)
            mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
            sx_Skip(1)
        End While
        sx_Close()
        If mEcovalorUnit > 0 Then
            sDesc2.Text = "Ecotax: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
        End If
        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6

        Call XDescon("C", mCliCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = mName
        sUnit.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText() = mTaxaIva
        mLiq = sQuant.Text * mUnit

        If mContrib = "502884347" Then
            sKm.Checked = True
        End If

        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText(), mMoeda, mCambio)
        Dim mValor
        mValor = mValComIva
        ' Example: quantity 10, unit 2.5 and cost 1.8 give sSemDesc 25.00. sDesconto is then 25.00
        ' minus sComDesc, and sLucro is sComDesc minus 18.00. The later lines parse the earlier
        ' boxes' formatted text back with CDbl, so they depend on this order.
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text() = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        Call xCalcDescontos()

        xOriginalUnit = mUnit

        If Trim(mWarn) <> "" Then
            MsgBox(mWarn)
        End If


        Call xUnProtect()
        sQuant.Focus()

    End Sub

    ''' <summary>
    ''' Used after a lookup and for uncoded items. Only sProduct is disabled, and every other item
    ''' field listed is enabled.
    ''' </summary>
    Public Function xUnProtect()

        sProduct.Enabled = False

        sDesc1.Enabled = True
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sPack.Enabled = True
        sCorte.Enabled = True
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


    ''' <summary>
    ''' Builds the Portuguese help texts and attaches each one to its control. Call it once the
    ''' controls exist.
    ''' </summary>
    Public Function xSetTooltips()
        Dim TextProduct = "Entre o Product Code ou deixe em branco" & vbCrLf _
            & "para um produto sem código. No futuro este campo irá" & vbCrLf _
            & "aceitar um código de barras ou uma referência" & vbCrLf _
            & "de fornecedor"

        Dim TextFam = "Entre a parte inicial de um Product Code" & vbCrLf _
            & "e depois use este botão para visuslizar uma" & vbCrLf _
            & "lista de produtos para essa família"
        Dim TextNom = "Entre a parte inicial do nome de um produto" & vbCrLf _
            & "e depois use este botão para visuslizar uma" & vbCrLf _
            & "lista de produtos que começam com esse" & vbCrLf _
            & "conjunto de characters"
        Dim TextGen = "Entre a referência genérica de um produto" & vbCrLf _
           & "e depois use este botão para visuslizar uma" & vbCrLf _
           & "lista de produtos dessa Genéric Reference"
        Dim TextName = "O Product Name"
        Dim TextCabo = "Continuação do nome ou o código da bobine" & vbCrLf _
            & "de onde se pretende fazer o corte (no" & vbCrLf _
            & "caso de um produto tipo cabo)"
        Dim TextDesc2 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf _
           & "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf _
            & "caso de um produto tipo cabo)"
        Dim TextDesc3 = "Mais informação sobre o produto"
        Dim TextQuant = "Quantidade. Tem de ser maior ou igual a zero"
        Dim TextPRU = "O preço por unidade, sem descontos"
        Dim TextD1 = "% de desconto 1"
        Dim TextD2 = "% de desconto 2"
        Dim TextD3 = "% de desconto 3"
        Dim TextD4 = "% de desconto 4"
        Dim TextIva = "Taxa de IVA a adicionar ao preço do produto"
        Dim TextData = "Data prevista para entrega deste produto"
        Dim TextTp = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim TextCusto = "Price unitário de custo (se for conhecido)"
        Dim TextNotes = "Anotações sobre este item da encomenda"
        Dim TextSave = "Valida, Recalcula e faz Save deste item"
        Dim TextCalc = "Use este botão para recalcular o item sem fazer Save"
        Dim TextCancel = "Abandona sem guardar"
        Dim TextGrid1 = "Faça duplo clique no selector de Produtos (coluna à" & vbCrLf _
            & "esquerda dos códigos de produto), para seleccionar" & vbCrLf _
            & "um dos produtos da lista. Faça duplo clique num" & vbCrLf _
            & "dos titulos para ordenar noutra sequência"

        ToolTip1.SetToolTip(sProduct, TextProduct)
        ToolTip1.SetToolTip(btnFam, TextFam)
        ToolTip1.SetToolTip(btnNom, TextNom)
        ToolTip1.SetToolTip(btnGen, TextGen)
        ToolTip1.SetToolTip(sDesc1, TextName)
        ' The texts are matched by control, not by variable name. TextCabo goes to sDesc2, and
        ' TextDesc2 goes to sDesc3.
        ToolTip1.SetToolTip(sDesc2, TextCabo)
        ToolTip1.SetToolTip(sDesc3, TextDesc2)
        ToolTip1.SetToolTip(sDesc4, TextDesc3)
        ToolTip1.SetToolTip(sQuant, TextQuant)
        ToolTip1.SetToolTip(sUnit, TextPRU)
        ToolTip1.SetToolTip(sDesct1, TextD1)
        ToolTip1.SetToolTip(sDesct2, TextD2)
        ToolTip1.SetToolTip(sDesct3, TextD3)
        ToolTip1.SetToolTip(sDesct4, TextD4)
        ToolTip1.SetToolTip(sTaxaIva, TextIva)
        ToolTip1.SetToolTip(sPrevista, TextData)
        ToolTip1.SetToolTip(sUn, TextTp)
        ToolTip1.SetToolTip(sCusto, TextCusto)
        ToolTip1.SetToolTip(sNotes, TextNotes)
        ToolTip1.SetToolTip(btnSave, TextSave)
        ToolTip1.SetToolTip(btnCalc, TextCalc)
        ToolTip1.SetToolTip(btnCancel, TextCancel)
        ToolTip1.SetToolTip(Grid1, TextGrid1)

    End Function

    ''' <summary>
    ''' Refills Grid2 with the bobine records of the product in the newly active Grid1 row. It also
    ''' sets mMatricula to the first listed record, or to an empty string when none are listed.
    ''' </summary>
    Private Sub Grid1_AfterRowActivate(sender As Object, e As EventArgs) Handles Grid1.AfterRowActivate

        Dim mQty_Ini, mCortes, mQty_Act

        mSelectedProduct = Grid1.ActiveRow.Cells("Product").Value
        ' Clearing first stops the rows of the previously selected product from piling up in DT2.
        DT2.Clear()

        Call XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Seek(mSelectedProduct)

        ' The PCFBOB3 seek starts at the product, and the loop stops at the first record for
        ' another product or at end of file.
        While (sx_GetString("B_PRODUCT") = mSelectedProduct) And (Not sx_Eof())

            ' InStr returns a position above zero when B_BOBINE contains an asterisk, and those
            ' records are skipped.
            If InStr(sx_GetString("B_BOBINE"), "*") Then
            Else
                mQty_Ini = sx_GetDouble("B_QTY_INI")
                mCortes = sx_GetDouble("B_CORTES")
                ' The current quantity is the initial quantity minus cuts. For example, 500
                ' initial and 120 cut gives 380.
                mQty_Act = mQty_Ini - mCortes
                Dim row As DataRow = DT2.NewRow()
                row("Res") = sx_GetString("B_RES")
                row("Matricula") = sx_GetString("B_BOBINE")
                row("Local") = sx_GetString("B_LOCAL")
                row("Inicial") = mQty_Ini
                row("Cuts") = mCortes
                row("Actual") = mQty_Act
                row("Date") = xx_GetDateString("B_DATE")
                row("Supplier") = sx_GetString("B_FORN")
                row("Pas") = sx_GetString("B_PASSAGEM")
                row("Typ") = sx_GetString("B_TYPE")
                ' Stores the record number so the row can be tied back to its table record.
                row("Recno") = sx_RecNo()

                DT2.Rows.Add(row)
            End If


            sx_Skip(1)


        End While

        sx_Close()

        Grid2.DataSource = DT2

        ' With no listed records, mMatricula is reset, so an earlier product's value does not
        ' carry over.
        If Grid2.Rows.Count > 0 Then
            mMatricula = Grid2.Rows(0).Cells("Matricula").Value
        Else
            mMatricula = ""
        End If

        ' Focus goes back to Grid1 so the user can keep moving through products.
        Grid1.Focus()

    End Sub


End Class
