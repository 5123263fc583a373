' Fills in the add-item form for a product picked from Grid1. A double-click reads the product
' record, replaces its eco-tax with the dated eco-tax entry for the order date, calls xDescon for
' the customer's discounts and fills the editable item fields. Activating a Grid1 row can also
' list that product's bobbins in Grid2. Double-clicking Grid2, or dragging from Grid1 onto
' NicePanel1, stores a record number in mRecNo before xCopyRecord runs. Each table is opened with
' XUSE and closed with sx_Close before the next one is opened, and results pass through form-level
' fields shared with the rest of the class.
Imports Apollo
Imports Apollo.ApolloAPI

Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        ' The hit-test element under the mouse must be inside a data row, so double-clicks on
        ' headers, scrollbars or empty grid space leave the form unchanged.
        Dim xEl = Grid1.DisplayLayout.UIElement.LastElementEntered
        If xEl Is Nothing OrElse xEl.GetContext(GetType(Infragistics.Win.UltraWinGrid.UltraGridRow)) Is Nothing OrElse Grid1.ActiveRow Is Nothing Then Exit Sub

        Dim xRow = Grid1.ActiveRow.Index

        sProduct.Text = Grid1.Rows(xRow).Cells("Product").Text
        ' The Recno column holds the record number, so the product is read by position rather than
        ' by a keyed search.
        mRecNo = Grid1.Rows(xRow).Cells("Recno").Text

        XUSE(fPCFPRO, "SHARE")
        sx_Go(CInt(mRecNo))

        ' Most of these values go into form-level fields used by the rest of the class, while
        ' mName, mCabo and mAviso are only needed inside this handler.
        mProduct = ApolloAPI.sx_GetString("P_PRODUCT") ' mProduct
        Dim mName = ApolloAPI.sx_GetString("P_NAME")
        mPmc = ApolloAPI.sx_GetDouble("P_EPMC")
        mTaxaIva = ApolloAPI.sx_GetDouble("P_IVA") 'mTaxa_Iva
        mUnit = ApolloAPI.sx_GetDouble("P_VEN1E")
        mUnit2 = ApolloAPI.sx_GetDouble("P_VEN2E")
        mUnit3 = ApolloAPI.sx_GetDouble("P_VEN3E")
        mUnit4 = ApolloAPI.sx_GetDouble("P_VEN4E")
        mUnit5 = ApolloAPI.sx_GetDouble("P_VEN5E")
        mUnit6 = ApolloAPI.sx_GetDouble("P_VEN6E")
        Dim mCabo = ApolloAPI.sx_GetString("P_CABO")
        Dim mAviso = ApolloAPI.sx_GetString("P_WARN")
        mDesctCd = ApolloAPI.sx_GetString("P_DESCT_CD")
        mEcovalorUnit = ApolloAPI.sx_GetDouble("P_ECOVALOR")
        ' The product table must be closed before the eco-tax table is opened below.
        ApolloAPI.sx_Close()

        'Garantir que tem preço de ecovalor correcto e não apenas o do catalogo atual
        XUSE(fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        ' Eco-tax entries are matched on the first 12 characters of the product code only.
        sx_Seek(Mid(mProduct, 1, 12))
        ' The loop overwrites mEcovalorUnit with each entry whose E_FROM is earlier than mOrcDt,
        ' and it stops at the first entry that is not, so the value from the last entry passed
        ' wins. For example, with entries dated before, before and after the order date, the
        ' second entry's value is kept. If no entry matches, the catalogue P_ECOVALOR stays in
        ' use.
        Do While ApolloAPI.sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) _
            And DTOS(mOrcDt) > DTOS(xx_GetDateString("E_FROM")) _
            And sx_Eof() = 0
            mEcovalorUnit = ApolloAPI.sx_GetDouble("E_ECOVALOR")
            sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()

        'Desconto normal para este Cliente
        xDescon("C", mCliCode, mProduct)
        ' The eco-tax note only appears when the amount is positive, and it overwrites sDesc2.
        If mEcovalorUnit > 0 Then
            sDesc2.Text = "Ecotax: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
        End If

        ' sProduct is rewritten with the code from the record, which replaces the grid cell text
        ' set at the start of the handler.
        sProduct.Text = mProduct
        sDesc1.Text = mName
        sUnit.Text = mUnit
        sQuant.Text = 1

        ' The discount fields are read after the xDescon call for this customer and product.
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4

        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva
        ' The quantity has just been set to 1, so the initial net value equals the unit price, for
        ' example 1 × 12.5 = 12.5.
        mLiq = sQuant.Text * mUnit

        ' The packing and km fields are only shown for products flagged "S" in P_CABO. They are
        ' never hidden again here.
        If mCabo = "S" Then
            lblPack.Visible = True
            sPack.Visible = True
            sKm.Visible = True
        End If

        ' Keeps the unit price as loaded, before the user can edit sUnit.
        xOriginalUnit = mUnit

        ' Any warning stored on the product is shown in a blocking message box before the fields
        ' are unlocked.
        If Trim(mAviso) <> "" Then
            MsgBox(mAviso)
        End If

        xUnProtect()

        ' The panel takes focus first, then the quantity box, so the user can type the quantity
        ' straight away.
        NicePanel1.Focus()
        sQuant.Focus()

    End Sub

    ''' <summary>
    ''' Locks the product code once a product is chosen and enables every item field for editing. It
    ''' has no return value.
    ''' </summary>
    Function xUnProtect()

        sProduct.Enabled = False

        sDesc1.Enabled = True
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sLinha.Enabled = True
        sAlter.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sPack.Enabled = True
        sUnit.Enabled = True
        sCusto.Enabled = True
        sPrazoEnt.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
        sObsInt.Enabled = True
        sObsExt.Enabled = True

    End Function


    ''' <summary>
    ''' Collects validation messages in mErrosTexto, starting empty and putting a line break before
    ''' each message, so an empty result means both checks passed.
    ''' </summary>
    Function xEditAddIcl()

        mErrosTexto = ""

        Dim cPreco = sUnit.Text
        Dim cPreco6 = mUnit6
        ' The minimum-price check only applies when mContrib equals this one value. The price
        ' typed in sUnit is compared with the sixth price level loaded from the product.
        If mContrib = "501744720" AndAlso cPreco < cPreco6 Then mErrosTexto = mErrosTexto & vbCrLf & "Price de Sale ‚ menor que Preço 6"

        Dim cPacking = sPack.EditText
        ' The packing code must be exactly three spaces, BOB, PEC or ROL. Any other text,
        ' including an empty string, adds the packing message.
        If cPacking <> Space(3) And cPacking <> "BOB" And cPacking <> "PEC" And cPacking <> "ROL" Then mErrosTexto = mErrosTexto & vbCrLf & "Packing tem de ser BOB, PEC, ROL ou espaço"

    End Function

    ''' <summary>
    ''' Builds the Portuguese help texts and attaches them to the controls. The tip numbers do not
    ''' follow control order; mTip10 goes to sAlter and mTip11 goes to sUnit.
    ''' </summary>
    Function xSetTooltips()

        Dim mTip1 As String = "Entre o Product Code ou deixe em branco" & vbCrLf & _
                              "para um produto sem código. No futuro este campo irá" & vbCrLf & _
                              "aceitar um código de barras ou uma referência" & vbCrLf & _
                              "de fornecedor"

        Dim mTip2 As String = "Entre a parte inicial de um Product Code" & vbCrLf & _
                              "e depois use este botão para visuslizar uma" & vbCrLf & _
                              "lista de produtos para essa família"

        Dim mTip3 As String = "Entre a parte inicial do nome de um produto" & vbCrLf & _
                              "e depois use este botão para visuslizar uma" & vbCrLf & _
                              "lista de produtos que começam com esse" & vbCrLf & _
                              "conjunto de characters"

        Dim mTip4 As String = "Entre a referência genérica de um produto" & vbCrLf & _
                              "e depois use este botão para visuslizar uma" & vbCrLf & _
                              "lista de produtos dessa Genéric Reference"

        Dim mTip5 As String = "O Product Name"

        Dim mTip6 As String = "Continuação do nome ou o código da bobine" & vbCrLf & _
                              "de onde se pretende fazer o corte (no" & vbCrLf & _
                              "caso de um produto tipo cabo)"

        Dim mTip7 As String = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf & _
                              "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf & _
                              "caso de um produto tipo cabo)"

        Dim mTip8 As String = "Mais informação sobre o produto"

        Dim mTip9 As String = "Quantidade. Tem de ser maior ou igual a zero"

        Dim mTip10 As String = "Num conjunto de vários produtos alternativos," & vbCrLf & _
                               "um deve ser o Item principal, sendo os outros" & vbCrLf & _
                               "produtos ALTERNATIVOS (que não contam para" & vbCrLf & _
                               "o total do Orçamento"

        Dim mTip11 As String = "O preço por unidade, sem descontos"

        Dim mTip12 As String = "% de desconto 1"
        Dim mTip13 As String = "% de desconto 2"
        Dim mTip14 As String = "% de desconto 3"
        Dim mTip15 As String = "% de desconto 4"

        Dim mTip16 As String = "Taxa de IVA a adicionar ao preço do produto"

        Dim mTip17 As String = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."

        Dim mTip18 As String = "Price unitário de custo (se for conhecido)"

        Dim mTip19 As String = "Prazo de entrega deste item"

        Dim mTip20 As String = "Anotações para uso INTERNO sobre este item do Orçamento"

        Dim mTip21 As String = "Anotações para serem impressas no Orçamento (Word) sobre este item"

        Dim mTip22 As String = "Valida, Recalcula e faz Save deste item"

        Dim mTip23 As String = "Use este botão para recalcular o item sem fazer Save"

        Dim mTip24 As String = "Abandona sem guardar"

        Dim mTip25 As String = "Faça duplo clique no selector de Produtos (coluna à" & vbCrLf & _
                               "esquerda dos códigos de produto), para seleccionar" & vbCrLf & _
                               "um dos produtos da lista. Faça duplo clique num" & vbCrLf & _
                               "dos titulos para ordenar noutra sequência"

        Dim mTip26 As String = "Adiciona um novo produto à base de dados"

        ToolTip1.SetToolTip(sProduct, mTip1)
        ToolTip1.SetToolTip(btnFam, mTip2)
        ToolTip1.SetToolTip(btnNom, mTip3)
        ToolTip1.SetToolTip(btnGen, mTip4)
        ToolTip1.SetToolTip(sDesc1, mTip5)
        ToolTip1.SetToolTip(sDesc2, mTip6)
        ToolTip1.SetToolTip(sDesc3, mTip7)
        ToolTip1.SetToolTip(sDesc4, mTip8)
        ToolTip1.SetToolTip(sQuant, mTip9)
        ToolTip1.SetToolTip(sUnit, mTip11)
        ToolTip1.SetToolTip(sAlter, mTip10)
        ToolTip1.SetToolTip(sDesct1, mTip12)
        ToolTip1.SetToolTip(sDesct2, mTip13)
        ToolTip1.SetToolTip(sDesct3, mTip14)
        ToolTip1.SetToolTip(sDesct4, mTip15)
        ToolTip1.SetToolTip(sTaxaIva, mTip16)
        ToolTip1.SetToolTip(sUn, mTip17)
        ToolTip1.SetToolTip(sCusto, mTip18)
        ToolTip1.SetToolTip(sPrazoEnt, mTip19)
        ToolTip1.SetToolTip(sObsInt, mTip20)
        ToolTip1.SetToolTip(sObsExt, mTip21)
        ToolTip1.SetToolTip(btnSave, mTip22)
        ToolTip1.SetToolTip(btnCalc, mTip23)
        ToolTip1.SetToolTip(btnCancel, mTip24)
        ToolTip1.SetToolTip(Grid1, mTip25)
        ToolTip1.SetToolTip(btnNewProd, mTip26)


    End Function


    Private Sub Grid1_AfterRowActivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.AfterRowActivate
        ' The selected product code is kept in mSelectedProduct and used as the seek key for the
        ' bobbin lookup.
        mSelectedProduct = Grid1.ActiveRow.Cells("Product").Value

        If Trim(mBobId <> "") Then
            ' DT2 is cleared first so Grid2 only lists bobbins for the row just activated.
            DT2.Clear()
            XUSE(fPCFBOB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFBOB3"))
            sx_Seek(mSelectedProduct)

            Do While ApolloAPI.sx_GetString("B_PRODUCT") = mSelectedProduct And Not sx_Eof()
                ' Bobbins whose B_BOBINE contains "*" are skipped and never reach Grid2.
                If InStr(ApolloAPI.sx_GetString("B_BOBINE"), "*") <= 0 Then
                    Dim mQty_ini = ApolloAPI.sx_GetDouble("B_QTY_INI")
                    Dim mCort = ApolloAPI.sx_GetDouble("B_CORTES")
                    ' Remaining quantity is the initial quantity minus cuts, for example 500 − 120
                    ' = 380.
                    Dim actual1 = mQty_ini - mCort

                    Dim dr As DataRow = DT2.NewRow
                    dr("Typ") = ApolloAPI.sx_GetString("B_TYPE")
                    dr("Matricula") = ApolloAPI.sx_GetString("B_BOBINE")
                    dr("Date") = xx_GetDateString("B_DATE")
                    dr("Local") = ApolloAPI.sx_GetString("B_LOCAL")
                    dr("Supplier") = ApolloAPI.sx_GetString("B_FORN")
                    dr("Pas") = ApolloAPI.sx_GetString("B_PASSAGEM")
                    dr("Res") = ApolloAPI.sx_GetString("B_RES")
                    dr("Inicial") = mQty_ini
                    dr("Cuts") = mCort
                    dr("Actual") = actual1
                    ' The record number is stored so that a later double-click on Grid2 can set
                    ' mRecNo from the Recno column.
                    dr("Recno") = ApolloAPI.sx_RecNo()
                    DT2.Rows.Add(dr)

                End If
                sx_Skip(1)
            Loop
            ApolloAPI.sx_Close()

            Grid2.DataSource = DT2

            ' mMatricula defaults to the first listed bobbin, or to an empty string when the
            ' product has none.
            If Grid2.Rows.Count > 0 Then
                mMatricula = Grid2.Rows(0).Cells("Matricula").Value
            Else
                mMatricula = ""
            End If
            ' Focus goes back to Grid1 so the user can keep moving through products after Grid2
            ' has been filled.
            Grid1.Focus()
        End If
    End Sub


    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick

        Dim xEl = Grid2.DisplayLayout.UIElement.LastElementEntered
        ' Uses the same row hit-test as Grid1, so only double-clicks on a bobbin row go on.
        If xEl Is Nothing OrElse xEl.GetContext(GetType(Infragistics.Win.UltraWinGrid.UltraGridRow)) Is Nothing OrElse Grid2.ActiveRow Is Nothing Then Exit Sub

        Dim xRow = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(xRow).Cells("Recno").Text

        ' mRecNo must be set before xCopyRecord is called.
        xCopyRecord()

    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout

        ' Column names must match the columns in Grid1's data source. A missing name would fail
        ' here when the layout is set up.
        Me.Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Me.Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Me.Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70

        Me.Grid1.DisplayLayout.Bands(0).Columns("Stock").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price1").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price2").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price3").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price4").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price5").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price6").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' Extended selection with auto-drag is what raises SelectionDrag when selected rows are
        ' dragged.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag

    End Sub

    Private Sub sPrazoEnt_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPrazoEnt.Change
        ' An empty prazo box is ignored, so clearing it leaves the last computed date in place.
        If Trim(sPrazoEnt.Text) = "" Then Exit Sub
        ' The delivery date is the order date plus the whole number of days typed. Int truncates,
        ' so "7.9" becomes 7 days.
        sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(mOrcDt))
    End Sub

    Private Sub Grid1_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid1.SelectionDrag

        '/// Do drag and drop here
        NicePanel1.DoDragDrop(Grid1.Selected.Cells, System.Windows.Forms.DragDropEffects.Copy)

        Dim xRow = Grid1.ActiveRow.Index
        mRecNo = Grid1.Rows(xRow).Cells("Recno").Text

    End Sub

    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop
        ' mRecNo has already been set from Grid1's active row by the DragOver handler.
        xCopyRecord()
    End Sub

    Private Sub nicepanel1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        '/// Set copy effect
        e.Effect = DragDropEffects.Copy

        ' Sets mRecNo again on every drag-over event, so the record number is ready before the
        ' drop.
        Dim xRow = Grid1.ActiveRow.Index
        mRecNo = Grid1.Rows(xRow).Cells("Recno").Text


    End Sub


End Class
