' Shows a read-only summary of one product held in Apollo database tables. The product is the
' record at RobotNet.mPointerP2 in the product table, and its code goes into RobotNet.mProduct,
' which every loader uses as its search key. On load, and again after each Previous/Next move, the
' form fills its header fields and four grids: client orders, supplier orders, recent quotation
' lines and recent stock movements. Each loader opens its tables in shared mode, seeks the
' product, copies matching records into one of the form's DataTables, closes all areas and binds
' the table to a grid.
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class PCFPRO_Generic_Info 

    ''' <summary>
    ''' Each DataTable gets its columns only once, in Form1_Load, and the loaders only clear and
    ''' refill its rows, so the column layout stays the same across product changes.
    ''' </summary>
    Dim dataTable1 As New DataTable("EncForn")
    Dim dataTable2 As New DataTable("EncClientes")
    Dim dataTable3 As New DataTable("OrcProduto")
    Dim dataTable4 As New DataTable("Transactions")

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The current product code is set here before the columns are built, because xLoadEncCli
        ' and xLoadEncFor run before xLoadProductData and seek by RobotNet.mProduct.
        XUSE(RobotNet.fPCFPRO, "SHARE")
        sx_Go(RobotNet.mPointerP2)
        RobotNet.mProduct = Trim(sx_GetString("P_PRODUCT"))
        RobotNet.mProdName = Trim(sx_GetString("P_NAME"))
        sx_Close()

        ' The client combo is filled once, in PCFCLI1 order, with entries such as code, a space,
        ' then name; Previous/Next do not refill it.
        sCli2.Items.Clear()
        XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        While sx_Eof = 0
            Me.sCli2.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        Me.sCli2.MaxDropDownItems = 25

        Me.Text = "Product " & Trim(RobotNet.mProduct) & " - " & Trim(RobotNet.mProdName)

        '----- Create DataSources -------
        '----- Enc. Fornec ----
        dataTable1.Columns.Add("Date")
        ' Adding a column name that already exists throws, so this setup must run only once per
        ' form instance.
        dataTable1.Columns.Add("Order")
        dataTable1.Columns.Add("Supplier")
        dataTable1.Columns.Add("Name")
        dataTable1.Columns.Add("Entrega")
        dataTable1.Columns.Add("Pack")
        dataTable1.Columns.Add("Quantity")
        dataTable1.Columns.Add("Delivered")
        dataTable1.Columns.Add("Missing")

        '----- Enc. Cliente ----
        dataTable2.Columns.Add("Date")
        dataTable2.Columns.Add("Order")
        dataTable2.Columns.Add("Client")
        dataTable2.Columns.Add("Name")
        dataTable2.Columns.Add("Entrega")
        dataTable2.Columns.Add("Pack")
        dataTable2.Columns.Add("Quantity")
        dataTable2.Columns.Add("Delivered")
        dataTable2.Columns.Add("Missing")

        '----- Orcam. Prod ----
        dataTable3.Columns.Add("Date")
        dataTable3.Columns.Add("Quotation")
        dataTable3.Columns.Add("Client")
        dataTable3.Columns.Add("Name")
        dataTable3.Columns.Add("Stat")
        dataTable3.Columns.Add("Quantity")
        dataTable3.Columns.Add("Price")
        dataTable3.Columns.Add("Cost")
        dataTable3.Columns.Add("Source")
        dataTable3.Columns.Add("Discount")

        '---- MovStk -----
        dataTable4.Columns.Add("Date")
        dataTable4.Columns.Add("Doc")
        dataTable4.Columns.Add("Client/Supplier")
        dataTable4.Columns.Add("Name")
        dataTable4.Columns.Add("Document")
        dataTable4.Columns.Add("Quant")
        dataTable4.Columns.Add("Unit")
        dataTable4.Columns.Add("Desc1")
        dataTable4.Columns.Add("Desc2")
        dataTable4.Columns.Add("Desc3")
        dataTable4.Columns.Add("Desc4")
        dataTable4.Columns.Add("Value")

        ' The product was already read above, so running the order loaders before xLoadProductData
        ' still uses the right product code.
        xLoadEncCli()
        xLoadEncFor()
        xLoadProductData()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes the form by disposing it, which releases the grids and their data bindings.
        Me.Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(RobotNet.fPCFPRO, "SHARE")
        ' mSeqP picks one of four product indexes so that Previous walks the same order the user
        ' browsed in; any other value sets no order.
        Select Case RobotNet.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        sx_Go(RobotNet.mPointerP2)
        ' Moves one record back from the saved pointer in the chosen order.
        sx_Skip(-1)
        ' At the beginning of the file the area is closed and RobotNet.mPointerP2 is left
        ' unchanged, so the form keeps showing the same product.
        If sx_Bof <> 0 Then
            sx_Close()
            MsgBox(xLang("Beginning of File", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The new record number becomes the shared pointer, which xLoadProductData reads to
        ' refresh RobotNet.mProduct before the other loaders run.
        RobotNet.mPointerP2 = sx_RecNo
        sx_Close()
        xLoadProductData()
        xLoadEncCli()
        xLoadEncFor()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(RobotNet.fPCFPRO, "SHARE")
        ' Uses the same index choice as btnPrev_Click, so Previous and Next are symmetric in the
        ' current browse order.
        Select Case RobotNet.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select
        sx_Go(RobotNet.mPointerP2)
        sx_Skip(1)
        ' Past the last record the pointer stays as it was and nothing is reloaded.
        If sx_Eof <> 0 Then
            sx_Close()
            MsgBox(xLang("End of File", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        RobotNet.mPointerP2 = sx_RecNo
        sx_Close()
        xLoadProductData()
        xLoadEncCli()
        xLoadEncFor()
        xLoadOrcProd()
        xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Reads the product record at RobotNet.mPointerP2, refreshes RobotNet.mProduct and mProdName,
    ''' and fills the header text boxes; numeric fields are shown through implicit conversion of
    ''' Double to text.
    ''' </summary>
    Function xLoadProductData()
        XUSE(RobotNet.fPCFPRO, "SHARE")
        sx_Go(RobotNet.mPointerP2)
        Dim mEpmc As Double = sx_GetDouble("P_EPMC")
        RobotNet.mProduct = Trim(sx_GetString("P_PRODUCT"))
        RobotNet.mProdName = Trim(sx_GetString("P_NAME"))
        Me.sProduct.Text = RobotNet.mProduct
        Me.sName.Text = RobotNet.mProdName
        Me.sRef.Text = sx_GetString("P_REF")
        Me.sBarras.Text = sx_GetString("P_BARRAS")
        Me.sRefGen.Text = sx_GetString("P_REF_GEN")
        Dim mStkIni As Double = sx_GetDouble("P_STK_INI")
        Dim mStkIn As Double = sx_GetDouble("P_STK_IN")
        Dim mStkOut As Double = sx_GetDouble("P_STK_OUT")
        ' Current stock is initial stock plus stock in minus stock out, for example 100 + 40 - 30
        ' = 110.
        Dim mQST2 As Double = mStkIni + mStkIn - mStkOut
        Me.sStkAct2.Text = mQST2
        Me.sEPmc.Text = mEpmc
        Me.sVen1E.Text = sx_GetDouble("P_VEN1E")
        Me.sVen2E.Text = sx_GetDouble("P_VEN2E")
        Me.sVen3E.Text = sx_GetDouble("P_VEN3E")
        Me.sVen4E.Text = sx_GetDouble("P_VEN4E")
        Me.sVen5E.Text = sx_GetDouble("P_VEN5E")
        Me.sVen6E.Text = sx_GetDouble("P_VEN6E")
        sx_GetString("P_KM")
        Dim mEncCli As Double = sx_GetDouble("P_ENC_CLI")
        Dim mEncFor As Double = sx_GetDouble("P_ENC_FOR")
        Me.sEncCli.Text = mEncCli
        Me.sEncFor.Text = mEncFor
        Me.sWarn.Text = sx_GetString("P_WARN")
        sx_Close()
        ' Notes come back through RobotNet.mNotesText; a trimmed copy is also kept in
        ' RobotNet.mOrigNotes.
        xGetNotes("P", RobotNet.mProduct)
        Me.sNotes.Text = RobotNet.mNotesText
        RobotNet.mOrigNotes = Trim(RobotNet.mNotesText)
        Dim mVirtual
        ' Virtual stock adds quantities on supplier orders and subtracts those on client orders,
        ' for example 110 + 50 - 20 = 140.
        mVirtual = mQST2 + mEncFor - mEncCli
        Me.sStkVirtual.Text = mVirtual
    End Function

    ''' <summary>
    ''' Lists this product's client order lines from PCFICL, with the client name looked up in
    ''' PCFCLI for each line.
    ''' </summary>
    Function xLoadEncCli()
        Dim mMissing As Double = 0
        dataTable2.Clear()
        ' Both tables stay open at the same time, and the returned handles are used to switch work
        ' areas inside the loop.
        RobotNet.mIcl = XUSE(RobotNet.fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        Dim mFCli As Double = XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Select(RobotNet.mIcl)
        sx_SetDeleted(True)
        ' The search key is the letter A followed by the product code, and the loop stops at the
        ' first record whose I_PRODUCT differs.
        sx_Seek("A" & RobotNet.mProduct)
        Dim mDelivered, mMiss, mDel
        While sx_Eof = 0 And Trim(sx_GetString("I_PRODUCT")) = RobotNet.mProduct
            Dim tableRow As DataRow
            tableRow = dataTable2.NewRow
            RobotNet.mQuant = sx_GetDouble("I_QUANT")
            mDelivered = sx_GetDouble("I_Delivered")
            ' Missing quantity is ordered minus delivered, for example 12 - 5 = 7; an
            ' over-delivered line gives a negative value.
            mMiss = RobotNet.mQuant - mDelivered
            If mDel = True And mMiss <= 0 Then
            Else
                RobotNet.mUnit = sx_GetDouble("I_UNIT")
                Dim mValue As Double = RobotNet.mQuant * RobotNet.mUnit
                Dim mCliI As String
                mCliI = sx_GetString("I_CLIENT")
                Dim mCliN
                sx_Select(mFCli)
                ' The client lookup moves the cursor only in the client area; an unknown client is
                ' shown as ???.
                sx_Seek(mCliI)
                If sx_Eof <> 0 Then
                    mCliN = "???"
                Else
                    mCliN = sx_GetString("C_NAME")
                End If
                ' Switching back to the order-line area is required before the remaining I_ fields
                ' are read, or they would be read from the client table.
                sx_Select(RobotNet.mIcl)
                tableRow.Item("Date") = xx_GetDateString("I_DATE")
                tableRow.Item("Name") = mCliN
                tableRow.Item("Order") = sx_GetString("I_NUMBER")
                tableRow.Item("Client") = sx_GetString("I_CLIENT")
                tableRow.Item("Entrega") = xx_GetDateString("I_PREVISTA")
                tableRow.Item("Pack") = sx_GetString("I_Pack")
                ' With the format ###,###,### a value of zero is shown as an empty cell, not 0.
                tableRow.Item("Quantity") = Format(RobotNet.mQuant, "###,###,###")
                tableRow.Item("Delivered") = Format(mDelivered, "###,###,###")
                tableRow.Item("Missing") = Format(mMiss, "###,###,###")
                dataTable2.Rows.Add(tableRow)
                mMissing = mMissing + mMiss
            End If
            sx_Skip(1)
        End While
        ' Closes every open area, including the client table opened here.
        sx_CloseAll()
        Me.GridEncCli.DataSource = dataTable2
    End Function

    ''' <summary>
    ''' Mirrors xLoadEncCli for supplier order lines (PCFEIT), with supplier names taken from F_NAME
    ''' in PCFFOR.
    ''' </summary>
    Function xLoadEncFor()
        dataTable1.Clear()
        Dim mMissing As Double = 0
        Dim mFor As Double = XUSE(RobotNet.fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))
        Dim mFFor As Double = XUSE(RobotNet.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Select(mFor)
        sx_SetDeleted(True)
        ' Uses the same key as the client orders: the letter A followed by the product code.
        sx_Seek("A" & RobotNet.mProduct)
        Dim mDelivered, mMiss, mDel
        While sx_Eof = 0 And Trim(sx_GetString("I_PRODUCT")) = RobotNet.mProduct
            Dim tableRow As DataRow
            tableRow = dataTable1.NewRow
            RobotNet.mQuant = sx_GetDouble("I_QUANT")
            mDelivered = sx_GetDouble("I_Delivered")
            mMiss = RobotNet.mQuant - mDelivered
            If mDel = True And mMiss <= 0 Then
            Else
                RobotNet.mUnit = sx_GetDouble("I_UNIT")
                Dim mValue As Double = RobotNet.mQuant * RobotNet.mUnit
                Dim mForI As String
                mForI = sx_GetString("I_SUPPLIER")
                Dim mForN
                sx_Select(mFFor)
                sx_Seek(mForI)
                ' A supplier that is not found is shown as ???.
                If sx_Eof <> 0 Then
                    mForN = "???"
                Else
                    mForN = sx_GetString("F_NAME")
                End If
                ' Returns to the order-line area before reading the remaining I_ fields.
                sx_Select(mFor)
                tableRow.Item("Date") = xx_GetDateString("I_DATE")
                tableRow.Item("Name") = mForN
                tableRow.Item("Order") = sx_GetString("I_NUMBER")
                tableRow.Item("Supplier") = sx_GetString("I_SUPPLIER")
                tableRow.Item("Entrega") = xx_GetDateString("I_PREVISTA")
                tableRow.Item("Pack") = sx_GetString("I_Pack")
                tableRow.Item("Quantity") = Format(RobotNet.mQuant, "###,###,###")
                tableRow.Item("Delivered") = Format(mDelivered, "###,###,###")
                tableRow.Item("Missing") = Format(mMiss, "###,###,###")
                dataTable1.Rows.Add(tableRow)
                mMissing = mMissing + mMiss
            End If
            sx_Skip(1)
        End While
        sx_CloseAll()
        Me.GridEncFor.DataSource = dataTable1
    End Function

    ''' <summary>
    ''' Lists quotation lines for this product from about the last 180 days, with client names and
    ''' discounts.
    ''' </summary>
    Function xLoadOrcProd()
        dataTable3.Clear()
        Dim mItem As Double = XUSE(RobotNet.fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE2"))
        Dim mDTOS = DTOS(DateAdd(DateInterval.Day, -180, Today))
        ' The filter is strictly greater than, so a line dated exactly 180 days ago is left out.
        sx_SetFilter("DTOS(I_DATE) > '" & mDTOS & "'")
        Dim mFCli As Double = XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Select(mItem)
        sx_SetDeleted(True)
        ' Unlike the order loaders, the seek key here is the bare product code with no prefix.
        sx_Seek(RobotNet.mProduct)
        While sx_Eof = 0 And Trim(sx_GetString("I_PRODUCT")) = RobotNet.mProduct
            Dim mDesct1 As Double = sx_GetDouble("I_DESCT")
            Dim mDesct2 As Double = sx_GetDouble("I_DESCT2")
            Dim mDesct3 As Double = sx_GetDouble("I_DESCT3")
            Dim mDesct4 As Double = sx_GetDouble("I_DESCT4")
            Dim mDesct = ""
            ' Only non-zero discounts are joined with "+", e.g. 10, 0, 5, 0 gives "10.0+5.0", and
            ' 0, 5 gives "5.0".
            If mDesct1 <> 0 Then mDesct = Trim(Format(mDesct1, "#0.0"))
            If mDesct2 <> 0 Then mDesct = mDesct & IIf(mDesct = "", "", "+") & Trim(Format(mDesct2, "#0.0"))
            If mDesct3 <> 0 Then mDesct = mDesct & IIf(mDesct = "", "", "+") & Trim(Format(mDesct3, "#0.0"))
            If mDesct4 <> 0 Then mDesct = mDesct & IIf(mDesct = "", "", "+") & Trim(Format(mDesct4, "#0.0"))
            Dim mCliI As String
            mCliI = sx_GetString("I_CLIENT")
            sx_Select(mFCli)
            sx_Seek(mCliI)
            Dim mCliN
            If sx_Eof <> 0 Then
                mCliN = "???"
            Else
                mCliN = sx_GetString("C_NAME")
            End If
            ' Returns to the quotation area before the row is built from its I_ fields.
            sx_Select(mItem)
            Dim tableRow As DataRow
            tableRow = dataTable3.NewRow
            tableRow.Item("Date") = xx_GetDateString("I_DATE")
            tableRow.Item("Quotation") = sx_GetString("I_ORCAM")
            tableRow.Item("Client") = sx_GetString("I_CLIENT")
            tableRow.Item("Name") = mCliN
            tableRow.Item("Stat") = sx_GetString("I_STATUS")
            tableRow.Item("Quantity") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            ' Price and cost use a 0.00 format, so zero shows as 0.00, while a zero quantity shows
            ' as an empty cell.
            tableRow.Item("Price") = Format(sx_GetDouble("I_UNIT"), "###,###,##0.00")
            tableRow.Item("Cost") = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
            tableRow.Item("Source") = sx_GetString("I_OBS")
            tableRow.Item("Discount") = mDesct
            dataTable3.Rows.Add(tableRow)
            sx_Skip(1)
        End While
        sx_CloseAll()
        Me.GridOrc.DataSource = dataTable3
    End Function

    ''' <summary>
    ''' Lists this product's stock movements from about the last 180 days that pass the type filter,
    ''' then picks the grid's active row according to xPos.
    ''' </summary>
    Function xShowTrans(ByVal xPos As String) As Object
        Cursor.Current = Cursors.WaitCursor

        dataTable4.Clear()

        Dim rowOfData As DataRow

        RobotNet.mMov = XUSE(RobotNet.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        Dim mDTOS = DTOS(DateAdd(DateInterval.Day, -180, Today))
        ' Keeps only records newer than 180 days, with A_TYPE equal to 2 and a document type that
        ' the xBase $ operator finds inside the string FCD$.
        sx_SetFilter("DTOS(A_DATE) > '" & mDTOS & "' .AND. A_TYPE = '2' .AND. A_DOC_TP $ 'FCD$'")
        sx_GoTop()
        Dim mCli As Double = XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Select(RobotNet.mMov)
        sx_Seek(RobotNet.mProduct)
        While Trim(sx_GetString("A_PRODUCT")) = RobotNet.mProduct And Not (sx_Eof)
            RobotNet.mStatus = sx_GetString("A_STSTUS")
            ' Records with status D are skipped, but the cursor still advances past them.
            If RobotNet.mStatus <> "D" Then
                RobotNet.mType = sx_GetString("A_TYPE")
                RobotNet.mDocTp = sx_GetString("A_DOC_TP")
                Dim mCliI As String
                mCliI = sx_GetString("A_CLIENT")
                RobotNet.mQuant = sx_GetDouble("A_QUANT")
                RobotNet.mUnit = sx_GetDouble("A_UNIT")
                RobotNet.mDesct1 = sx_GetDouble("A_DESCT")
                RobotNet.mDesct2 = sx_GetDouble("A_DESCT2")
                RobotNet.mDesct3 = sx_GetDouble("A_DESCT3")
                RobotNet.mDesct4 = sx_GetDouble("A_DESCT4")
                Dim mBonus As Double = sx_GetDouble("A_BONUS1")
                Dim mIvaTipo As String = sx_GetString("A_IVA_TP")
                RobotNet.mTaxaIva = sx_GetInteger("A_IVA")
                RobotNet.mMoeda = sx_GetString("A_MOEDA")
                RobotNet.mCambio = sx_GetDouble("A_CAMBIO")
                ' The line's figures go into shared RobotNet fields, and the Value column then
                ' shows RobotNet.mLiq as it stands after this call.
                xCalcItem(RobotNet.mQuant, RobotNet.mUnit, RobotNet.mDesct1, RobotNet.mDesct2, RobotNet.mDesct3, RobotNet.mDesct4, mIvaTipo, RobotNet.mTaxaIva, RobotNet.mMoeda, RobotNet.mCambio)
                sx_Select(mCli)
                sx_Seek(mCliI)
                Dim mCliN
                If Not (sx_Eof) Then
                    mCliN = sx_GetString("C_NAME")
                Else
                    ' An unknown client gives an empty name here, where the other grids show ???.
                    mCliN = ""
                End If
                ' Returns to the movement area before the A_ fields for the row are read.
                sx_Select(RobotNet.mMov)
                rowOfData = dataTable4.NewRow
                rowOfData.Item("Date") = xx_GetDateString("A_DATE")
                rowOfData.Item("Doc") = RobotNet.mDocTp
                rowOfData.Item("Client/Supplier") = mCliI
                rowOfData.Item("Name") = mCliN
                rowOfData.Item("Document") = sx_GetString("A_NUMBER")
                rowOfData.Item("Quant") = Format(RobotNet.mQuant, "###,###,##0")
                rowOfData.Item("Unit") = Format(RobotNet.mUnit, "###,##0.00000")
                rowOfData.Item("Desc1") = Format(RobotNet.mDesct1, "##0.0")
                rowOfData.Item("Desc2") = Format(RobotNet.mDesct2, "##0.0")
                rowOfData.Item("Desc3") = Format(RobotNet.mDesct3, "##0.0")
                rowOfData.Item("Desc4") = Format(RobotNet.mDesct4, "##0.0")
                rowOfData.Item("Value") = Format(RobotNet.mLiq, "###,###,##0.00")
                dataTable4.Rows.Add(rowOfData)
            End If
            sx_Skip(1)
        End While
        sx_CloseAll()
        Me.GridMov.DataSource = dataTable4

        ' For the final position with more than 20 rows, the row 15 from the end becomes active,
        ' for example row index 15 of 30.
        If xPos = "final" Then
            Dim mTot = Me.GridMov.Rows.Count
            If mTot > 20 Then
                Dim activerow As UltraGridRow
                activerow = GridMov.Rows(mTot - 15)
                GridMov.ActiveRow = activerow
            End If
        End If
        ' Otherwise, if there are any rows, the first row becomes active; this check keeps it from
        ' overriding the choice made above.
        If Me.GridMov.Rows.Count > 0 And Not (xPos = "final" And Me.GridMov.Rows.Count > 20) Then
            Me.GridMov.ActiveRow = Me.GridMov.Rows(0)
        End If
        Cursor.Current = Cursors.Default
        ' The result is always True; callers here ignore it.
        Return True
    End Function

    Private Sub npMov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles npMov.Click
        ' Switches the movements grid between the normal table layout and a card view.
        If GridMov.DisplayLayout.Bands(0).CardView = True Then
            Me.GridMov.DisplayLayout.Bands(0).CardView = False
        Else
            Me.GridMov.DisplayLayout.Bands(0).CardView = True
            Me.GridMov.DisplayLayout.Bands(0).CardSettings.Style = CardStyle.StandardLabels
            ' In card view each card is captioned by its Doc value and cards are shown in one
            ' column, with 120-pixel labels on a card 400 pixels wide.
            Me.GridMov.DisplayLayout.Bands(0).CardSettings.CaptionField = "Doc"
            Me.GridMov.DisplayLayout.Bands(0).CardSettings.ShowCaption = True
            Me.GridMov.DisplayLayout.Bands(0).CardSettings.LabelWidth = 120
            Me.GridMov.DisplayLayout.Bands(0).CardSettings.Width = 400
            Me.GridMov.DisplayLayout.Bands(0).CardSettings.MaxCardAreaCols = 1
        End If
    End Sub

    Private Sub NicePanel00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel00.Click

    End Sub
End Class
