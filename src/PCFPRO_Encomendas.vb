' Shows one product's open supplier orders and client orders in two grids, plus a projected stock
' figure. The product record at mPointerP2 supplies on-hand stock. xLoadEncFor and xLoadEncCli
' then refill their DataTables and total the Missing quantities. Those totals must be ready before
' the virtual stock is computed as on-hand plus supplier totals minus client totals. Load, Next,
' Prev and the pending checkbox all repeat that same read, reload and recompute sequence. Each
' step opens its tables with XUSE and closes them before the next step opens its own.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Infragistics.Win.UltraWinGrid
Imports Apollo.ApolloAPI

Public Class PCFPRO_Encomendas
    ''' <summary>
    ''' Rows for GridEncFor; its column names must match the keys used in
    ''' GridEncForn_InitializeLayout.
    ''' </summary>
    Dim dataTable1 As New DataTable("EncForn")
    Dim dataTable2 As New DataTable("EncClientes")
    ''' <summary>
    ''' Stock on hand for the current product: P_STK_INI plus P_STK_QUA.
    ''' </summary>
    Private mActual As Double
    ''' <summary>
    ''' Sums of the Missing values of the rows added to each grid; each loader resets its own total
    ''' to zero first.
    ''' </summary>
    Private mTotEncFor, mTotEncCli As Double
    ''' <summary>
    ''' Example: on hand 100, supplier Missing 50, client Missing 30 gives 100 + 50 - 30 = 120.
    ''' </summary>
    Private mVirtual As Double
    ''' <summary>
    ''' When True, the loaders skip lines whose Missing is zero or less; it starts False, so the
    ''' first load lists every line.
    ''' </summary>
    Private mSoPending As Boolean

    Private Sub PCFPRO_Encomendas_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Columns added by name only are String columns, so every value is stored as a
        ' preformatted string.
        dataTable1.Columns.Add("Order")
        dataTable1.Columns.Add("Supplier")
        dataTable1.Columns.Add("Name")
        dataTable1.Columns.Add("Date")
        dataTable1.Columns.Add("Entrega")
        dataTable1.Columns.Add("Pack")
        dataTable1.Columns.Add("Quantity")
        dataTable1.Columns.Add("Delivered")
        dataTable1.Columns.Add("Missing")

        dataTable2.Columns.Add("Order")
        dataTable2.Columns.Add("Client")
        dataTable2.Columns.Add("Name")
        dataTable2.Columns.Add("Date")
        dataTable2.Columns.Add("Entrega")
        dataTable2.Columns.Add("Pack")
        dataTable2.Columns.Add("Quantity")
        dataTable2.Columns.Add("Delivered")
        dataTable2.Columns.Add("Missing")

        ' The product table is closed before the loaders run because each loader opens its own
        ' tables and ends with sx_CloseAll.
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)

        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mActual = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
        sx_Close()

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' Both loaders must finish before mVirtual is computed, since they set mTotEncCli and
        ' mTotEncFor. Their relative order does not matter.
        xLoadEncCli()
        xLoadEncFor()

        mVirtual = mActual + mTotEncFor - mTotEncCli
        ' "##0" prints 0 for a zero total, whereas the grids' "###,###,###" leaves a zero cell
        ' empty.
        sActual.Text = Format(mActual, "###,###,##0")
        sTotEncCli.Text = Format(mTotEncCli, "###,###,##0")
        sTotEncFor.Text = Format(mTotEncFor, "###,###,##0")
        sVirtual.Text = Format(mVirtual, "###,###,##0")

    End Sub
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Disposing closes this form without opening another.
        Me.Dispose()
    End Sub

    Private Sub btnFicha_Click(sender As Object, e As EventArgs)
        Me.Dispose()
        Dim vFicha As New PCFPRO_Ficha_Produto
        vFicha.ShowDialog()
    End Sub

    Private Sub btnTrans_Click(sender As Object, e As EventArgs) Handles btnTrans.Click
        ' This form is disposed first, so only the transactions form is shown, modally.
        Me.Dispose()
        Dim vTrans As New PCFPRO_Transacções
        vTrans.ShowDialog()

    End Sub

    Private Sub btnBob_Click(sender As Object, e As EventArgs) Handles btnBob.Click
        Me.Dispose()
        Dim vBob As New PCFPRO_Bobines
        vBob.ShowDialog()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        XUSE(fPCFPRO, "SHARE")

        ' mSeqP picks the index tag, so Next walks records in the same order used elsewhere. A
        ' value outside 1 to 3 leaves the table's current order in place.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        ' Going back to the stored record and skipping one finds its successor. Eof means the
        ' stored record was the last, so the form keeps its current product.
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox(xLang("End of File", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mActual = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
        ' The new record number is kept so the next Next or Prev starts from here.
        mPointerP2 = sx_RecNo()
        sx_Close()

        xLoadEncFor()
        xLoadEncCli()

        mVirtual = mActual + mTotEncFor - mTotEncCli
        sActual.Text = Format(mActual, "###,###,##0")
        sTotEncCli.Text = Format(mTotEncCli, "###,###,##0")
        sTotEncFor.Text = Format(mTotEncFor, "###,###,##0")
        sVirtual.Text = Format(mVirtual, "###,###,##0")

    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        XUSE(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mPointerP2)
        ' Mirror of Next: Bof after skipping back means the stored record was the first.
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox(xLang("Beginning of File", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If

        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mActual = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
        mPointerP2 = sx_RecNo()
        sx_Close()

        xLoadEncFor()
        xLoadEncCli()

        mVirtual = mActual + mTotEncFor - mTotEncCli
        sActual.Text = Format(mActual, "###,###,##0")
        sTotEncCli.Text = Format(mTotEncCli, "###,###,##0")
        sTotEncFor.Text = Format(mTotEncFor, "###,###,##0")
        sVirtual.Text = Format(mVirtual, "###,###,##0")

    End Sub
    ''' <summary>
    ''' Fills dataTable2 with client order lines for mProduct and sums their Missing into
    ''' mTotEncCli; the return value is not set.
    ''' </summary>
    Function xLoadEncCli()

        Dim mEncomendas As Object
        Dim mClientes As Object
        Dim mCLIENTE As Object
        Dim mDelivered As Object
        Dim mMissing As Object
        Dim mPrice As Object

        mTotEncCli = 0
        Rem PCFICL
        dataTable2.Clear()
        ' The handle returned by XUSE is kept so sx_Select can switch between the order-line and
        ' client work areas inside the loop.
        mEncomendas = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        Rem PCFCLI
        mClientes = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        sx_Select(mEncomendas)
        sx_SetDeleted(-1)
        ' The seek key "A" & mProduct and the loop's stop test rely on tag PCFICL8 grouping lines
        ' by status and then product. The loop ends at the first line outside that group.
        sx_Seek("A" & mProduct)
        While sx_Eof() = 0 And sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct


            Dim row As DataRow

            row = dataTable2.NewRow()

            mQuant = sx_GetDouble("I_QUANT")
            mDelivered = sx_GetDouble("I_Delivered")

            'MISSING
            mMissing = mQuant - mDelivered
            ' The skip must happen before Continue While, or the loop would reread the same record
            ' forever. Example: quantity 10, delivered 10 gives Missing 0, which is skipped.
            If (mSoPending = True) And (mMissing <= 0) Then
                sx_Skip(1)
                Continue While
            End If

            mUnit = sx_GetDouble("I_UNIT")

            mPrice = mQuant * mUnit

            row("Order") = sx_GetString("I_NUMBER")

            row("Client") = sx_GetString("I_CLIENT")
            mCLIENTE = sx_GetString("I_CLIENT")
            ' Client names come from PCFCLI through tag PCFCLI1. An unmatched code leaves Eof set
            ' and the name shown as "???".
            sx_Select(mClientes)
            sx_Seek(mCLIENTE)
            If (sx_Eof() <> 0) Then
                row("Name") = "???"
            Else
                row("Name") = sx_GetString("C_NAME")
            End If

            ' Reselecting the order-line area is required before reading the I_ fields that
            ' follow.
            sx_Select(mEncomendas)

            row("Date") = xx_GetDateString("I_DATE")
            row("Entrega") = xx_GetDateString("I_PREVISTA")
            row("Pack") = sx_GetString("I_Pack")
            row("Quantity") = Format(mQuant, "###,###,###")
            row("Delivered") = Format(mDelivered, "###,###,###")
            row("Missing") = Format(mMissing, "###,###,###")

            dataTable2.Rows.Add(row)

            ' Missing can be negative when more was delivered than ordered, which lowers the
            ' total. Example: 10 ordered, 12 delivered adds -2 when the pending filter is off.
            mTotEncCli = mTotEncCli + mMissing

            sx_Skip(1)

        End While

        ' Closing every table here means no table stays open between reloads.
        sx_CloseAll()
        ' Rebinding after the refill makes the grid show the rebuilt rows.
        GridEncCli.DataSource = dataTable2
        NicePanel1.HeaderText = Trim(mProduct) + " - " + Trim(mProdName)
    End Function

    ''' <summary>
    ''' Same walk as xLoadEncCli over PCFEIT through tag PCFEIT8. It looks up names in PCFFOR and
    ''' sums into mTotEncFor.
    ''' </summary>
    Function xLoadEncFor()
        Rem Variable initialization
        Dim mEncomendas As Object
        Dim mFornec As Object
        Dim mSUPPLIER As Object
        Dim mDelivered As Object
        Dim mMissing As Object
        Dim mPrice As Object
        Dim mNumber As Object
        Dim sDate As Object
        Dim sEntrega As Object
        Dim sPack As Object
        Dim sQuant As Object
        Dim sDelivered As Object
        Dim sMissing As Object


        dataTable1.Clear()
        mTotEncFor = 0
        mEncomendas = XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))
        Rem PCFFOR
        mFornec = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(mEncomendas)
        sx_SetDeleted(-1)
        ' Lines must be grouped by status "A" and then product, as in the client loader, for the
        ' loop's stop test to catch every line.
        sx_Seek("A" & mProduct)
        While sx_Eof() = 0 And sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct
            Dim row As DataRow
            row = dataTable1.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            mDelivered = sx_GetDouble("I_Delivered")

            'MISSING
            mMissing = mQuant - mDelivered
            ' As in the client loader, advance the record before Continue While to avoid rereading
            ' the same line.
            If (mSoPending = True) And (mMissing <= 0) Then
                sx_Skip(1)
                Continue While
            End If

            mUnit = sx_GetDouble("I_UNIT")
            mPrice = mQuant * mUnit

            mNumber = sx_GetString("I_NUMBER")
            mSUPPLIER = sx_GetString("I_SUPPLIER")
            sDate = xx_GetDateString("I_DATE")
            sEntrega = xx_GetDateString("I_PREVISTA")
            sPack = sx_GetString("I_Pack")

            sQuant = Format(mQuant, "###,###,###")
            sDelivered = Format(mDelivered, "###,###,###")
            sMissing = Format(mMissing, "###,###,###")

            row("Order") = sx_GetString("I_NUMBER")

            row("Supplier") = sx_GetString("I_SUPPLIER")
            mSUPPLIER = sx_GetString("I_SUPPLIER")
            ' Supplier names are read from F_NAME; a code not found in PCFFOR shows "???".
            sx_Select(mFornec)
            sx_Seek(mSUPPLIER)
            If (sx_Eof() <> 0) Then
                row("Name") = "???"
            Else
                row("Name") = sx_GetString("F_NAME")
            End If

            ' Return to the order lines before reading the remaining I_ fields.
            sx_Select(mEncomendas)

            row("Date") = xx_GetDateString("I_DATE")
            row("Entrega") = xx_GetDateString("I_PREVISTA")
            row("Pack") = sx_GetString("I_Pack")
            row("Quantity") = Format(mQuant, "###,###,###")
            row("Delivered") = Format(mDelivered, "###,###,###")
            row("Missing") = Format(mMissing, "###,###,###")


            dataTable1.Rows.Add(row)


            ' Only rows actually added count toward the total, so with the pending filter on,
            ' fully delivered lines add nothing.
            mTotEncFor = mTotEncFor + mMissing




            sx_Skip(1)
        End While

        sx_CloseAll()
        GridEncFor.DataSource = dataTable1
    End Function

    Private Sub GridEncForn_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles GridEncFor.InitializeLayout

        ' Column keys must match dataTable1's column names, or the lookup by name fails.
        GridEncFor.DisplayLayout.Bands(0).Columns("Order").Width = 90
        GridEncFor.DisplayLayout.Bands(0).Columns("Supplier").Width = 70
        GridEncFor.DisplayLayout.Bands(0).Columns("Name").Width = 200
        GridEncFor.DisplayLayout.Bands(0).Columns("Date").Width = 80
        GridEncFor.DisplayLayout.Bands(0).Columns("Entrega").Width = 80
        GridEncFor.DisplayLayout.Bands(0).Columns("Pack").Width = 50
        GridEncFor.DisplayLayout.Bands(0).Columns("Quantity").Width = 76
        GridEncFor.DisplayLayout.Bands(0).Columns("Delivered").Width = 70
        GridEncFor.DisplayLayout.Bands(0).Columns("Missing").Width = 70

        ' The numeric columns are right-aligned even though they hold strings.
        GridEncFor.DisplayLayout.Bands(0).Columns("Quantity").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridEncFor.DisplayLayout.Bands(0).Columns("Delivered").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridEncFor.DisplayLayout.Bands(0).Columns("Missing").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right


    End Sub

    Private Sub GridEncCli_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles GridEncCli.InitializeLayout

        ' Column keys must match dataTable2's column names.
        GridEncCli.DisplayLayout.Bands(0).Columns("Order").Width = 90
        GridEncCli.DisplayLayout.Bands(0).Columns("Client").Width = 70
        GridEncCli.DisplayLayout.Bands(0).Columns("Name").Width = 200
        GridEncCli.DisplayLayout.Bands(0).Columns("Date").Width = 80
        GridEncCli.DisplayLayout.Bands(0).Columns("Entrega").Width = 80
        GridEncCli.DisplayLayout.Bands(0).Columns("Pack").Width = 50
        GridEncCli.DisplayLayout.Bands(0).Columns("Quantity").Width = 76
        GridEncCli.DisplayLayout.Bands(0).Columns("Delivered").Width = 70
        GridEncCli.DisplayLayout.Bands(0).Columns("Missing").Width = 70


        GridEncCli.DisplayLayout.Bands(0).Columns("Quantity").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridEncCli.DisplayLayout.Bands(0).Columns("Delivered").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridEncCli.DisplayLayout.Bands(0).Columns("Missing").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right


    End Sub

    Private Sub miOrcam_Click(sender As Object, e As EventArgs) Handles miOrcam.Click
        Me.Dispose()
        Dim vOrcam As New PCFPRO_Orçamentos
        vOrcam.ShowDialog()
    End Sub

    ''' <summary>
    ''' Changing the filter rebuilds both grids and recomputes every total, so the virtual stock
    ''' reflects only the lines now shown.
    ''' </summary>
    Private Sub cbPend_CheckedChanged(sender As Object, e As EventArgs) Handles cbPend.CheckedChanged
        If cbPend.Checked = True Then
            mSoPending = True
        Else
            mSoPending = False
        End If
        xLoadEncFor()
        xLoadEncCli()

        mVirtual = mActual + mTotEncFor - mTotEncCli
        sActual.Text = Format(mActual, "###,###,##0")
        sTotEncCli.Text = Format(mTotEncCli, "###,###,##0")
        sTotEncFor.Text = Format(mTotEncFor, "###,###,##0")
        sVirtual.Text = Format(mVirtual, "###,###,##0")

    End Sub
End Class
