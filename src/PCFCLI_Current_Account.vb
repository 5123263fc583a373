''' <summary>
''' Shows one client's current account: the client is the PCFCLI record at RobotNet.mPointerP2, and
''' its entries are read from PCFCUR through the PCFCUR1 order starting at the client code.
''' xShowAccount walks those entries, converts each value by its C_CAMBIO rate, keeps a running
''' balance that it writes back to C_BALANCE, and adds to the grid only rows matching the sTypes
''' filter, while the totals cover every entry. Activating a grid row reopens PCFCUR at that row's
''' Recno to fill the detail panel. Prev and Next move mPointerP2 through PCFCLI in the order chosen
''' by RobotNet.mSeqP and redraw. Print copies the same entries into a temporary DBF table for the
''' report CR_PCFCCC.rpt, and deletion is limited to adjustment entries.
''' </summary>
Public Class PCFCLI_Current_Account

    ''' <summary>
    ''' Grid source, cleared and refilled by every xShowAccount call; its columns are added once on
    ''' Load without a type, so they hold formatted text rather than numbers.
    ''' </summary>
    Dim dataTable1 As New DataTable("Account")
    ''' <summary>
    ''' Code and name of the client being shown, set on Load and by Prev/Next; the code is the seek
    ''' key into PCFCUR and the value each entry loop compares C_CLIENT against.
    ''' </summary>
    Dim zCliCode, zCliName As String
    ''' <summary>
    ''' Path of the temporary report table without extension, set by xPrintContaCorrenteCli before
    ''' xCriaTempFile and xExtraiDados use it.
    ''' </summary>
    Dim w_file As String


    Private Sub PCFCLI_Conta_Corrente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Columns must exist before xShowAccount adds rows, and these names are the ones
        ' InitializeLayout, the detail handler and the delete handler look up.
        dataTable1.Columns.Add("Date")
        dataTable1.Columns.Add("Type")
        dataTable1.Columns.Add("Document")
        dataTable1.Columns.Add("Ref")
        dataTable1.Columns.Add("Amount")
        dataTable1.Columns.Add("Currency")
        dataTable1.Columns.Add("Cambio")
        dataTable1.Columns.Add("Deb")
        dataTable1.Columns.Add("Cred")
        dataTable1.Columns.Add("Balance")
        dataTable1.Columns.Add("Recno")


        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")

        ' Reads the client at the record pointer left by the calling screen; the area is closed
        ' right away because every later method opens its own.
        Apollo.ApolloAPI.sx_Go(RobotNet.mPointerP2)
        zCliCode = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
        zCliName = Apollo.ApolloAPI.sx_GetString("C_NAME")
        Apollo.ApolloAPI.sx_Close()

        Label8.Text = "This screen shows the Current Account for a Client" & _
        vbCrLf & vbCrLf & "Possible entries are Invoices, Credit Notes, Debit Notes," & _
        " Manual Adjustments (credits or debits) and Payments"

        ' Filter index 0 shows every entry type.
        sTypes.CheckedIndex = 0

        If RobotNet.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If


        Call xShowAccount()


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Disabled first so a second click cannot act while the form is being disposed.
        btnReturn.Enabled = False
        Me.Dispose()

    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click

        btnFicha.Enabled = False
        ' This form is disposed before the client card opens modally, so closing the card does not
        ' return here.
        Me.Dispose()
        Dim frmficha As New PCFCLI_Ficha
        frmficha.ShowDialog()


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Call xPrintContaCorrenteCli()


    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        ' The button is re-enabled only when a previous client was found; at the beginning of file
        ' it stays disabled.
        btnPrev.Enabled = False

        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")

        ' Uses the PCFCLI index given by mSeqP (1 to 3) so Prev reaches the neighbouring client in
        ' that order; any other value keeps the order XUSE opened with.
        Select Case RobotNet.mSeqP
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI1"))

            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI2"))

            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI3"))

        End Select

        Apollo.ApolloAPI.sx_Go(RobotNet.mPointerP2)
        ' One step back from the current client; BOF means it was already first, and mPointerP2
        ' and the shown client stay unchanged.
        Apollo.ApolloAPI.sx_Skip(-1)
        If Apollo.ApolloAPI.sx_Bof <> 0 Then
            Apollo.ApolloAPI.sx_Close()
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Storing the new record number makes the next Prev or Next step start from this client.
        RobotNet.mPointerP2 = Apollo.ApolloAPI.sx_RecNo()

        zCliCode = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
        zCliName = Apollo.ApolloAPI.sx_GetString("C_NAME")

        Apollo.ApolloAPI.sx_Close()


        ' The detail panel still shows an entry of the previous client, so it is blanked before
        ' the account is rebuilt.
        xClearData()
        xShowAccount()

        btnPrev.Enabled = True


    End Sub


    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Mirrors btnPrev_Click stepping forward; at end of file the pointer and shown client stay
        ' as they were and the button stays disabled.
        btnNext.Enabled = False

        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")

        Select Case RobotNet.mSeqP
            Case 1
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI1"))

            Case 2
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI2"))

            Case 3
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI3"))

        End Select

        Apollo.ApolloAPI.sx_Go(RobotNet.mPointerP2)
        Apollo.ApolloAPI.sx_Skip(1)
        If Apollo.ApolloAPI.sx_Eof <> 0 Then
            Apollo.ApolloAPI.sx_Close()
            MsgBox("End of File", MsgBoxStyle.Information)
            Exit Sub
        End If
        RobotNet.mPointerP2 = Apollo.ApolloAPI.sx_RecNo()

        zCliCode = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
        zCliName = Apollo.ApolloAPI.sx_GetString("C_NAME")

        Apollo.ApolloAPI.sx_Close()


        xClearData()
        xShowAccount()

        btnNext.Enabled = True


    End Sub

    ''' <summary>
    ''' Debit types (F D X V B M) add to the running balance and credit types (P R C Y L N) subtract
    ''' from it, using value times C_CAMBIO; e.g. C_VALUE 100 at C_CAMBIO 1.25 shows Amount 100.00
    ''' and Deb 125.00, and raises the balance by 125. The balance is written to every entry, shown
    ''' or filtered out, so stored balances and totals describe the whole account.
    ''' </summary>
    Function xShowAccount()

        NicePanel4.HeaderText = Trim(zCliCode) & " - " & Trim(zCliName)


        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        dataTable1.Clear()

        ' Opened read-write because the loop stores C_BALANCE into each entry.
        RobotNetX.XUSE(RobotNet.fPCFCUR, "RW")

        Dim m_tipo_doc As String

        ' The seek on PCFCUR1 lands on the client's first entry; the loop relies on that order
        ' keeping the client's entries together and stops at the first record of another client or
        ' at end of file.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCUR1"))
        Apollo.ApolloAPI.sx_Seek(zCliCode)

        Dim w_total_dr As Double = 0
        Dim w_total_cr As Double = 0
        Dim w_saldo As Double = 0
        Dim w_deb As Double
        Dim w_cred As Double
        Dim i As Integer = 0

        Do While Apollo.ApolloAPI.sx_GetString("C_CLIENT") = zCliCode And Not Apollo.ApolloAPI.sx_Eof


            RobotNet2.zType = Apollo.ApolloAPI.sx_GetString("C_TYPE")

            Dim w_Value As Double = Apollo.ApolloAPI.sx_GetDouble("C_VALUE")
            Dim w_valor_whiout_cambio As Double = w_Value

            RobotNet.mCambio = Apollo.ApolloAPI.sx_GetDouble("C_CAMBIO")

            w_Value = w_Value * RobotNet.mCambio

            Dim w_moeda_au As String = Apollo.ApolloAPI.sx_GetString("C_MODO")

            ' An unknown code warns once per entry and adds neither debit nor credit, but the
            ' current balance is still written to it below.
            If InStr("FDXVBM", RobotNet2.zType) > 0 Then        'Debit Documents
                w_deb = w_Value
                w_cred = 0
                w_saldo = w_saldo + w_deb
            ElseIf InStr("PRCYLN", RobotNet2.zType) > 0 Then        'Credit Documents and Pending
                w_deb = 0
                w_cred = w_Value
                w_saldo = w_saldo - w_cred
            Else
                MsgBox("Entry Type unknown:" & RobotNet2.zType, MsgBoxStyle.Exclamation)
                w_deb = 0
                w_cred = 0
            End If

            ' Locks the current record before C_BALANCE is overwritten with the balance after this
            ' entry.
            Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
            Apollo.ApolloAPI.sx_PutDouble("C_BALANCE", w_saldo)

            ' Totals grow for every entry, before the filter decides whether a row is shown.
            w_total_cr = w_total_cr + w_cred
            w_total_dr = w_total_dr + w_deb

            Dim w_apply As Boolean
            w_apply = False

            ' Each Is test compares the index with N And (type test): a matching type gives True
            ' (-1), so N And -1 is N and the case matches; otherwise it gives 0, which index 0
            ' never reaches because Case 0 comes first. E.g. index 3 with type C gives 3 And -1 =
            ' 3.
            Select Case sTypes.CheckedIndex

                Case 0      'All
                    w_apply = True

                Case Is = 1 And RobotNet2.zType = "F"       'Invoices
                    w_apply = True

                Case Is = 2 And RobotNet2.zType = "D"       'Debits
                    w_apply = True

                Case Is = 3 And RobotNet2.zType = "C"       'Credits
                    w_apply = True

                Case Is = 4 And RobotNet2.zType = "R"       'Receipts
                    w_apply = True

                Case Is = 5 And (RobotNet2.zType = "X" Or RobotNet2.zType = "Y")       'Adjustments
                    w_apply = True

                Case Is = 6 And RobotNet2.zType = "L"       'Delayed Adjustments
                    w_apply = True

            End Select



            If w_apply = True Then

                Dim row As DataRow = dataTable1.NewRow()


                m_tipo_doc = xTipoDoc(RobotNet2.zType)


                row("Date") = RobotNetX.xx_GetDateString("C_ENTRY_DT")
                row("Type") = m_tipo_doc
                row("Document") = Apollo.ApolloAPI.sx_GetString("C_DOCUM")
                row("Ref") = Apollo.ApolloAPI.sx_GetString("C_REF")
                ' Amount is in the entry's own currency; Deb, Cred and Balance are converted by
                ' C_CAMBIO.
                row("Amount") = Format((w_valor_whiout_cambio), "###,###,##0.00")
                row("Currency") = Apollo.ApolloAPI.sx_GetString("C_MODO")
                row("Cambio") = Format((RobotNet.mCambio), "##0.000")
                row("Deb") = Format((w_deb), "###,###,##0.00")
                row("Cred") = Format((w_cred), "###,###,##0.00")
                ' Read back from the record just written, so it equals w_saldo at this entry.
                row("Balance") = Format(Apollo.ApolloAPI.sx_GetDouble("C_BALANCE"), "###,###,##0.00")
                ' Links the grid row to its PCFCUR record for the detail and delete handlers.
                row("Recno") = Apollo.ApolloAPI.sx_RecNo()

                dataTable1.Rows.Add(row)

                i = i + 1

            End If

            Apollo.ApolloAPI.sx_Skip(1)


        Loop


        ' Every open work area is closed before the grid is rebound.
        Apollo.ApolloAPI.sx_CloseAll()


        sTotDeb.Text = Format(w_total_dr, "##,###,##0.00")
        sTotCred.Text = Format(w_total_cr, "##,###,##0.00")
        sSaldo.Text = Format(w_saldo, "##,###,##0.00")

        UltraGrid1.DataSource = dataTable1

        ' With no rows the detail panel is blanked; otherwise a row is activated, which fires
        ' AfterRowActivate and fills the panel.
        If i = 0 Then
            Call xClearData()
        Else

            ' For more than 10 rows the row nine from the end is activated, e.g. 25 rows gives
            ' index 16, the first of the last nine; otherwise the first row.
            If UltraGrid1.Rows.Count > 10 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 9)

            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            End If
            UltraGrid1.ActiveRow.Activate()
        End If

        Windows.Forms.Cursor.Current = Cursors.Default


    End Function

    ''' <summary>
    ''' Blanks the detail panel filled by UltraGrid1_AfterRowActivate; the grid and totals are left
    ''' as they are.
    ''' </summary>
    Function xClearData()

        NicePanel1.HeaderText = ""
        sAmount.Text = ""
        sMoeda.Text = ""
        sDate.Text = ""
        sDocum.Text = ""
        sRef.Text = ""
        sCambio.Text = ""
        sAmountGBP.Text = ""
        sObs.Text = ""

    End Function

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click

        btnGen.Enabled = False
        ' Same pattern as btnFicha_Click: this form is disposed before the generic info form opens
        ' modally.
        Me.Dispose()
        Dim frmGenInfo As New PCFCLI_Generic_Info
        frmGenInfo.ShowDialog()

    End Sub

    Private Sub sTypes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTypes.ValueChanged

        ' Each filter change rebuilds the grid and rewrites C_BALANCE for the whole account.
        Call xShowAccount()

    End Sub

    Private Sub PCFCLI_Conta_Corrente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If

    End Sub

    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate

        ' Guards the empty grid; the Recno cell gives the PCFCUR record whose details are shown.
        If UltraGrid1.Rows.Count > 0 Then

            Dim w_recno As Object = UltraGrid1.ActiveRow.Cells("Recno").Value

            RobotNetX.XUSE(RobotNet.fPCFCUR, "SHARE")
            ' Goes straight to the record number, so the active order does not matter here.
            Apollo.ApolloAPI.sx_Go(w_recno)

            RobotNet2.zType = Apollo.ApolloAPI.sx_GetString("C_TYPE")

            NicePanel1.HeaderText = xTipoDoc(RobotNet2.zType)

            sDocum.Text = Apollo.ApolloAPI.sx_GetString("C_DOCUM")

            sDate.Text = RobotNetX.xx_GetDateString("C_ENTRY_DT")
            sRef.Text = Apollo.ApolloAPI.sx_GetString("C_REF")
            sAmount.Text = Format((Apollo.ApolloAPI.sx_GetDouble("C_VALUE")), "###,###,##0.00")
            sMoeda.Text = Apollo.ApolloAPI.sx_GetString("C_MODO")
            sCambio.Text = Format((Apollo.ApolloAPI.sx_GetDouble("C_CAMBIO")), "##0.000")

            ' Recomputed from the record as C_VALUE times C_CAMBIO, the same product the grid puts
            ' in Deb or Cred.
            sAmountGBP.Text = Format((Apollo.ApolloAPI.sx_GetDouble("C_VALUE") * Apollo.ApolloAPI.sx_GetDouble("C_CAMBIO")), "###,###,##0.00")

            sObs.Text = Trim(Apollo.ApolloAPI.sx_GetString("C_OBS_1")) & " " & Trim(Apollo.ApolloAPI.sx_GetString("C_OBS_2"))

            Dim w_recno2 As Integer = Apollo.ApolloAPI.sx_RecNo()

            Apollo.ApolloAPI.sx_Close()

        End If
    End Sub

    ''' <summary>
    ''' Maps a one-letter entry type to the label used in the grid and detail header; V, M and N
    ''' return their own letter and any other code returns "Unknown: " followed by it. xExtraiDados
    ''' keeps its own labels, so R prints as Payment and V, M and N as ???.
    ''' </summary>
    Function xTipoDoc(ByVal zType)
        Select Case zType
            Case "F" : Return ("Invoice")
            Case "D" : Return ("Debit")
            Case "X" : Return ("Adjustment")
            Case "V" : Return ("V")
            Case "B" : Return ("Initial")
            Case "M" : Return ("M")
            Case "P" : Return ("Post Dated")
            Case "R" : Return ("Receipt")
            Case "C" : Return ("Credit")
            Case "Y" : Return ("Adjustment")
            Case "L" : Return ("Promisory")
            Case "N" : Return ("N")
            Case Else : Return ("Unknown: " & zType)
        End Select
    End Function

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

        ' Column names must match those created on Load; the amounts are right-aligned because the
        ' columns hold strings.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Deb").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Cred").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Balance").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Date").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGrid1.DisplayLayout.Bands(0).Columns("Date").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled

    End Sub

    Function xPrintContaCorrenteCli()


        'Criar um File T0000CCF.DBF - Conta Corrente Cliente com os dados para mandar para o Report
        w_file = RobotNet.mTempFolder & "T0000CCF"
        ' Order matters: the table structure is created, then filled, and only then are the shared
        ' RobotNet report settings set and CRPrint shown.
        Call xCriaTempFile(w_file)
        Call xExtraiDados()

        RobotNet.mReport = RobotNet.mPath8 & "CR_PCFCCC.rpt"

        ' Sub-report, filter and sort settings are reset here for this report.
        RobotNet.mSubRep = ""
        RobotNet.mSubRep2 = ""
        RobotNet.mPrtFilter = ""
        RobotNet.mSubFilter = ""
        RobotNet.mChangeSeq = False
        RobotNet.mSelectedSort = ""
        RobotNet.mRepName = "Client Current Account"


        ' When the report file is missing the temp table is still built but nothing is printed.
        If System.IO.File.Exists(RobotNet.mReport) = False Then
            MsgBox("Report " & RobotNet.mReport & " does not exist", MsgBoxStyle.Critical)
        Else
            Dim frmCRPrintExtra As New CRPrint
            Dim frmcrprint As New CRPrint
            frmcrprint.ShowDialog()
        End If


    End Function

    Function xCriaTempFile(ByRef w_file As String)

        ' Recreates the temporary table from scratch; File.Delete does nothing when a file is
        ' absent, so the first run works too. w_bytes matches the twelve fields declared below,
        ' and sx_CreateExec writes the file.
        Dim w_buffer
        Dim w_bytes As Integer = 12

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        w_buffer = Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", RobotNet.SDEFOX, w_bytes)

        Apollo.ApolloAPI.sx_CreateField("CONTA", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 50, 0)
        Apollo.ApolloAPI.sx_CreateField("TIPO", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("DESCR", "C", 20, 0)
        Apollo.ApolloAPI.sx_CreateField("DOCUM", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("MODO", "C", 3, 0)
        ' CAMBIO keeps six decimals, while the screen shows three.
        Apollo.ApolloAPI.sx_CreateField("CAMBIO", "N", 15, 6)
        Apollo.ApolloAPI.sx_CreateField("DEB", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("CRE", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("BALANCO", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("REF", "C", 35, 0)

        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()

    End Function

    Function xExtraiDados()

        ' Copies the client's entries into the temp table with the same debit/credit rules and
        ' running balance as xShowAccount, then indexes it. Two work areas are open at once and
        ' every read or write goes to the selected one, so sx_Select must switch to the temp table
        ' before writing and back to PCFCUR before skipping.
        Dim w_area_cur As Object
        Dim w_tipo_doc As String
        Dim w_saldo As Double = 0
        Dim w_Value As Double
        Dim w_tmp As Integer
        Dim w_index_name As String
        Dim w_cliente As String
        Dim w_document As String
        Dim w_moeda As String
        Dim w_ref As String
        Dim w_data As Date

        w_area_cur = RobotNetX.XUSE(RobotNet.fPCFCUR, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCUR1"))

        ' Opened exclusively after PCFCUR, whose area is kept in w_area_cur for switching back.
        RobotNet.mTmp = Apollo.ApolloAPI.sx_Use(w_file, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)

        Apollo.ApolloAPI.sx_Select(w_area_cur)
        Apollo.ApolloAPI.sx_Seek(zCliCode)
        Dim i = 0
        Do While Apollo.ApolloAPI.sx_GetString("C_CLIENT") = zCliCode And Apollo.ApolloAPI.sx_Eof = 0

            w_cliente = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
            RobotNet.mType = Apollo.ApolloAPI.sx_GetString("C_TYPE")
            w_document = Apollo.ApolloAPI.sx_GetString("C_DOCUM")
            w_moeda = Apollo.ApolloAPI.sx_GetString("C_MODO")
            RobotNet.mCambio = Apollo.ApolloAPI.sx_GetDouble("C_CAMBIO")
            ' Amounts go to the report converted by C_CAMBIO, as the screen shows them, so the
            ' printed debits, credits and balance match the screen's.
            w_Value = Apollo.ApolloAPI.sx_GetDouble("C_VALUE") * RobotNet.mCambio
            w_ref = Apollo.ApolloAPI.sx_GetString("C_REF")


            ' A blank first character marks an entry without a date; it is stored as
            ' RobotNet.xNodate instead of being converted.
            If Mid(Apollo.ApolloAPI.sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                w_data = RobotNet.xNodate
            Else
                w_data = RobotNetX.xx_GetDateString("C_ENTRY_DT")

            End If

            'Criar TEMP
            Apollo.ApolloAPI.sx_Select(RobotNet.mTmp)
            ' Each source entry gives exactly one appended row, even for an unknown type.
            Apollo.ApolloAPI.sx_AppendBlank()
            Apollo.ApolloAPI.sx_PutString("CONTA", w_cliente)
            Apollo.ApolloAPI.sx_PutString("NOME", zCliName)
            Apollo.ApolloAPI.sx_PutString("TIPO", RobotNet.mType)


            ' Debit types fill DEB and credit types CRE, each also storing the balance after this
            ' entry; e.g. an invoice of 200 then a receipt of 50 give BALANCO 200 then 150.
            Select Case RobotNet.mType

                Case "F"        'Invoice - Debit

                    w_tipo_doc = "Invoice"
                    Apollo.ApolloAPI.sx_PutDouble("DEB", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo + w_Value))
                    w_saldo = w_saldo + w_Value

                Case "D"        'Debit - Debit

                    w_tipo_doc = "Debit"
                    Apollo.ApolloAPI.sx_PutDouble("DEB", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo + w_Value))
                    w_saldo = w_saldo + w_Value

                Case "X"        'Ajustamento + Debito

                    w_tipo_doc = "Adjustment"
                    Apollo.ApolloAPI.sx_PutDouble("DEB", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo + w_Value))
                    w_saldo = w_saldo + w_Value

                Case "V"    'Verba sur factures - Debit

                    w_tipo_doc = "???"
                    Apollo.ApolloAPI.sx_PutDouble("DEB", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo + w_Value))
                    w_saldo = w_saldo + w_Value

                Case "B"     'Initial balance - Debit

                    w_tipo_doc = "Initial"
                    Apollo.ApolloAPI.sx_PutDouble("DEB", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo + w_Value))
                    w_saldo = w_saldo + w_Value


                Case "M"        'Avoir a Imputer - Debit

                    w_tipo_doc = "???"
                    Apollo.ApolloAPI.sx_PutDouble("DEB", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo + w_Value))
                    w_saldo = w_saldo + w_Value

                Case "P"    'Post Dated Cheques Payments - Credit

                    w_tipo_doc = "Post Dated"
                    Apollo.ApolloAPI.sx_PutDouble("CRE", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo - w_Value))
                    w_saldo = w_saldo - w_Value

                Case "R"        'Receipt - Credit

                    w_tipo_doc = "Payment"
                    Apollo.ApolloAPI.sx_PutDouble("CRE", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo - w_Value))
                    w_saldo = w_saldo - w_Value


                Case "C"        'Credit Note - Credit

                    w_tipo_doc = "Credit"
                    Apollo.ApolloAPI.sx_PutDouble("CRE", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo - w_Value))
                    w_saldo = w_saldo - w_Value

                Case "Y"        'Ajustamento + Credit

                    w_tipo_doc = "Adjustment"
                    Apollo.ApolloAPI.sx_PutDouble("CRE", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo - w_Value))
                    w_saldo = w_saldo - w_Value


                Case "L"    'Extra Receipt Promisory Cheques - Credit

                    w_tipo_doc = "Promisory"
                    Apollo.ApolloAPI.sx_PutDouble("CRE", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo - w_Value))
                    w_saldo = w_saldo - w_Value

                Case "N"

                    w_tipo_doc = "???"
                    Apollo.ApolloAPI.sx_PutDouble("CRE", w_Value)
                    Apollo.ApolloAPI.sx_PutDouble("BALANCO", (w_saldo - w_Value))
                    w_saldo = w_saldo - w_Value

                ' Unknown types get no amount or balance and leave the running balance unchanged.
                Case Else
                    w_tipo_doc = "Unknown:" & RobotNet2.zType

            End Select

            Apollo.ApolloAPI.sx_PutString("DESCR", w_tipo_doc)
            Apollo.ApolloAPI.sx_PutString("DOCUM", w_document)
            Apollo.ApolloAPI.sx_PutDateString("DATA", w_data)
            Apollo.ApolloAPI.sx_PutString("MODO", w_moeda)
            Apollo.ApolloAPI.sx_PutDouble("CAMBIO", RobotNet.mCambio)
            Apollo.ApolloAPI.sx_PutString("REF", w_ref)

            i = i + 1

            ' Back to PCFCUR before skipping, otherwise the skip and the next loop test would act
            ' on the temp table.
            Apollo.ApolloAPI.sx_Select(w_area_cur)
            Apollo.ApolloAPI.sx_Skip(1)


        Loop


        Apollo.ApolloAPI.sx_CloseAll()

        ' After all areas close, the temp table is reopened to build the TmpCdx1 tag on client,
        ' date as DTOS text and type, so it can be read in that order.
        w_tmp = Apollo.ApolloAPI.sx_Use(w_file, "Tmp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)

        w_index_name = Apollo.ApolloAPI.sx_IndexTag(w_index_name, "TmpCdx1", "CONTA+DTOS(DATA)+TIPO", 0, 0, "")

        Apollo.ApolloAPI.sx_Close()

    End Function

    Private Sub AdicionaUmAjustamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaUmAjustamentoToolStripMenuItem.Click

        MsgBox("Add an Adjustment not yet implemented", MsgBoxStyle.Critical)

    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MsgBox("Modify an Adjustment not yet implemented", MsgBoxStyle.Critical)

    End Sub


    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click

        ' With no active row the record number is 0, which is treated as an empty account.
        Dim w_recno = If(UltraGrid1.ActiveRow Is Nothing, 0, UltraGrid1.ActiveRow.Cells("Recno").Value)
        If w_recno > 0 Then

            RobotNetX.XUSE(RobotNet.fPCFCUR, "SHARE")
            Apollo.ApolloAPI.sx_Go(w_recno)
            ' Only X and Y adjustments may be deleted; any other type is refused before the
            ' confirmation.
            If Apollo.ApolloAPI.sx_GetString("C_TYPE") = "X" Or Apollo.ApolloAPI.sx_GetString("C_TYPE") = "Y" Then
                Apollo.ApolloAPI.sx_Close()
            Else
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Only Adjustments (X or Y) can be deleted", MsgBoxStyle.YesNo, RobotNet.mSystemName)
                Exit Sub
            End If

        Else
            MsgBox("Current Account for this client is empty.", MsgBoxStyle.Critical, RobotNet.mSystemName)
            Exit Sub
        End If

        If MsgBox("Are you sure you want to delete this Adjustment?", MsgBoxStyle.YesNo, RobotNet.mSystemName) = MsgBoxResult.Yes Then

            ' The record is opened again after the confirmation because the area was closed while
            ' the dialog was up; the grid is rebuilt afterwards, which also recomputes the stored
            ' balances.
            RobotNetX.XUSE(RobotNet.fPCFCUR, "SHARE")
            Apollo.ApolloAPI.sx_Go(w_recno)
            If Not Apollo.ApolloAPI.sx_Eof Then
                Apollo.ApolloAPI.sx_Delete()
            End If
            Apollo.ApolloAPI.sx_Close()

            Call xShowAccount()

        End If

    End Sub

    Private Sub DataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem.Click

        MsgBox("Find date not yet implemented", MsgBoxStyle.Critical)

    End Sub

    Private Sub DocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentoToolStripMenuItem.Click

        MsgBox("Find document not yet implemented", MsgBoxStyle.Critical)

    End Sub

    Private Sub ConfirmaBalançosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MsgBox("Compute Balance not yet implemented", MsgBoxStyle.Critical)

    End Sub

End Class
