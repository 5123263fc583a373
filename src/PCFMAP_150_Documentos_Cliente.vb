' Builds a client document report. On load the form fills pick lists from the client, salesperson,
' operator, terminal, type and department tables. On Print it recreates a temporary table, copies
' the matching document rows into it and opens the report viewer. Tables are reached through sx_
' work-area calls: XUSE or sx_Use opens a table and makes it current, and each later sx_ call acts
' on the current area, so sx_Select must come before any access to another open table. The client
' and salesperson combos switch between a narrow code mode and a wide name mode, and xPosCli and
' xPosVend turn a chosen name back into a code. Report parameters reach the viewer through
' RobotNet fields.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports System.IO
Imports System.Object

Partial Public Class PCFMAP_150_Documentos_Cliente
    ''' <summary>
    ''' Combo widths that also serve as mode flags: the handlers compare Width with mWid1 (code
    ''' mode) and mWid2 (name mode), so the two values must stay different.
    ''' </summary>
    Private mWid1 As Int32 = 100
    Private mWid2 As Int32 = 300
    ''' <summary>
    ''' mTop1 and mTop2 are the rows of the client and vendor toggle buttons; mLef places a button
    ''' in code mode and mRig places it past the widened combo.
    ''' </summary>
    Private mTop1 As Int32 = 24
    Private mTop2 As Int32 = 48
    Private mLef As Int32 = 240
    Private mRig As Int32 = 480
    ''' <summary>
    ''' Temporary table path without extension; btnPrint_Click sets it before xExtraiDados opens the
    ''' table for writing.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set when extraction finds nothing or is stopped, and by btnCancel_Click; btnPrint_Click
    ''' reads it after extraction and clears it before returning.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_150_Invoices_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Labels are set first; the lists below are then filled, one table at a time, each opened
        ' shared and closed before the next.
        set_prompts(RobotNet.mLang)
        sCliCode.items.Clear()
        XUSE(RobotNet.fPCFCLI, "SHARE")
        ' PCFCLI1 is the order used for client codes, so the list appears in that index order; the
        ' wide name list uses PCFCLI2 instead.
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()
        sVendCode.items.Clear()
        XUSE(RobotNet.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(RobotNet.fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE1"))
        ' The operator and terminal grids get two columns, code and name; the row counter must
        ' match the AddRow count so ItemText writes into the row just added.
        sOper.MaxVisible = 6
        sx_GoTop()
        Dim w_linha = 0
        Do While sx_Eof() = 0
            sOper.AddRow()
            sOper.ItemText(w_linha, 0) = sx_GetString("O_OPER")
            sOper.ItemText(w_linha, 1) = sx_GetString("O_NAME")
            w_linha += 1
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(RobotNet.fPCFTER, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTER1"))
        sTermid.MaxVisible = 6
        sx_GoTop()
        w_linha = 0
        Do While sx_Eof() = 0
            sTermid.AddRow()
            sTermid.ItemText(w_linha, 0) = sx_GetString("T_TERMID")
            sTermid.ItemText(w_linha, 1) = sx_GetString("T_LOCAL")
            w_linha += 1
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(RobotNet.fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        ' For type and department, MaxVisible equals the record count, so every row shows without
        ' scrolling; these two tables are read without setting an order.
        Dim w_maxRows = sx_RecCount()
        sType.MaxVisible = w_maxRows
        sx_GoTop()
        w_linha = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(w_linha, 0) = sx_GetString("T_CODE")
            sType.ItemText(w_linha, 1) = sx_GetString("T_NAME")
            w_linha += 1
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(RobotNet.fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        w_maxRows = sx_RecCount()
        sDept.MaxVisible = w_maxRows
        sx_GoTop()
        w_linha = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(w_linha, 0) = sx_GetString("A_CODE")
            sDept.ItemText(w_linha, 1) = sx_GetString("A_NAME")
            w_linha += 1
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' Default selection: every document type except the one behind sGR, and statuses B and C
        ' only (see the letter mapping in xExtraiDados).
        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = True
        sNC_VD.Checked = True

        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sStatusD.Checked = False
        Label8.Text = "This option is used to print a list of Client documents." & vbCrLf & vbCrLf & _
                "The Operator can specify a selection criteria to define the data he/she wants on the report."
        ' The default period runs from the first day of the current month to today.
        sDateFrom.Value = DateSerial(Year(Today), Month(Today), 1)
        sDateTo.Value = Today
        lExtract.Visible = False
        UltraProgressBar1.Visible = False

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The button is disabled so a second click cannot start another extraction; every early
        ' exit enables it again.
        btnPrint.Enabled = False

        ' A client name left in the wide combo is resolved to its code before extraction. The
        ' vendor combo is only narrowed here, because btnPrint_GotFocus resolves a vendor name
        ' when focus reaches the button.
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
        sVendCode.Width = mWid1
        w_file = RobotNet.mTempFolder & "T0000150"
        Call xCriaTempFile(w_file)
        ' xExtraiDados sets lCancel when the period is empty or the run is cancelled, so nothing
        ' is printed in those cases.
        Call xExtraiDados()
        If lCancel Then
            lCancel = False
            btnPrint.Enabled = True
            Exit Sub
        End If

        RobotNet.mReport = RobotNet.mPath8 & "CR_PCF150.rpt"
        RobotNet.mRepName = "Client Documents between " & sDateFrom.Text & " and " & sDateTo.Text
        RobotNet.mSubRep = ""
        RobotNet.mPrtFilter = ""
        RobotNet.mChangeSeq = True
        RobotNet.mSelectedSort = ""
        ' mSummary is only set to True here, never cleared.
        If sSumario.Checked Then
            RobotNet.mSummary = True
        End If

        Me.Cursor = Cursors.Default
        If System.IO.File.Exists(RobotNet.mReport) = False Then
            MsgBox("Report " & RobotNet.mReport & " does not exist!", MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            Exit Sub
        End If

        ' The form is disposed before the viewer opens; CRPrint gets everything it needs from the
        ' RobotNet fields set above.
        Me.Dispose()
        Dim W As New CRPrint
        W.ShowDialog()
        W.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Resolves the client combo text to a code. The text is padded or cut to 35 characters and
    ''' sought in the PCFCLI2 order, the same order that fills the name list. For example, "ACME" is
    ''' sought as ACME followed by 31 spaces. On a match, mCliCode takes the record's C_CLIENT.
    ''' Otherwise the typed text is kept as the code, with a warning unless it is blank. The combo
    ''' is narrowed and shows the result.
    ''' </summary>
    Public Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim w_key1 As String = sCliCode.Text
        XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        sx_Seek(Mid(w_key1 & Space(35), 1, 35))
        If sx_Found() <> 0 Then
            RobotNet.mCliCode = sx_GetString("C_CLIENT")
        Else
            If Trim(w_key1) <> "" Then MsgBox("Client " & Trim(w_key1) & " not found", MsgBoxStyle.Exclamation)
            RobotNet.mCliCode = w_key1
        End If
        sx_Close()
        sCliCode.Text = RobotNet.mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Resolves the vendor combo text, taken as a name, to a code by locating A_NAME with a filter
    ''' expression. The quote is a double quote when the name holds an apostrophe, so a name like
    ''' O'Neil becomes A_NAME = "O'Neil". When nothing matches, the combo is left blank, which the
    ''' extraction treats as no vendor filter.
    ''' </summary>
    Public Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)
        Dim w_key1, w_code As String
        w_key1 = Trim(sVendCode.Text)
        XUSE(RobotNet.fPCFVEN, "SHARE")
        Dim w_quote As String = If(InStr(w_key1, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & w_quote & w_key1 & w_quote, 0) Then
            w_code = sx_GetString("A_CODE")
        Else
            w_code = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = w_code
        sVendCode.Refresh()
    End Function

    ''' <summary>
    ''' Deletes any previous DBF and CDX at the path, then creates a fresh table with the layout the
    ''' report reads.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        File.Delete(w_file & ".DBF")
        Dim w_file2 As String = w_file & ".CDX"
        File.Delete(w_file2)

        Dim w_record As Int32
        ' Equals the number of sx_CreateField calls that follow.
        w_record = 28
        Dim w_error = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_record)

        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("PREV_DT", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("OBRA", "C", 8, 0)
        sx_CreateField("OBRANM", "C", 40, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("DEPTNM", "C", 40, 0)
        sx_CreateField("CONTRIB", "C", 14, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("TERMID", "C", 2, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("TIPOCLI", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        sx_CreateField("RECNUM", "C", 135, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("RECVD", "N", 12, 2)
        sx_CreateField("LOGO", "C", 30, 0)
        sx_CreateExec()
        sx_Close()
        ' The table is reopened exclusively to build tag TmpCdx1 on CLIENTE+DTOS(DATA), which
        ' keeps rows ordered by client and then by document date.
        w_error = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        w_error = sx_IndexTag(w_file2, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0)
        sx_Close()
    End Function

    ''' <summary>
    ''' Copies the documents dated within the chosen period that pass every filter into the
    ''' temporary table. It walks the document table in its PCFFCT3 order from the start date. The
    ''' client, vendor and department tables stay open in separate areas for lookups. Before it
    ''' returns, every area is closed.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_dtde As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_dtate As String = Format(sDateTo.Value, "yyyyMMdd")

        ' Checked boxes build a string of status letters; a record is kept when its F_STATUS is
        ' found in it. For example, Pend and Closed give "BC", so status C matches at position 2.
        Dim w_status = ""
        If sOpen.Checked Then w_status = "A"
        If sPend.Checked Then w_status &= "B"
        If sClosed.Checked Then w_status &= "C"
        If sStatusX.Checked Then w_status &= "X"
        If sStatusD.Checked Then w_status &= "D"

        ' Document types are kept the same way. Either credit-note box adds C; the block further
        ' down then splits credit notes by client.
        Dim w_DocTypes = ""
        If sInv.Checked Then w_DocTypes = "F"
        If sGR.Checked Then w_DocTypes &= "G"
        If sNC.Checked Then w_DocTypes &= "C"
        If sNC_VD.Checked Then w_DocTypes &= "C"
        If sND.Checked Then w_DocTypes &= "D"
        If sVD.Checked Then w_DocTypes &= "$"
        If sGT.Checked Then w_DocTypes &= "T"

        ' The document table is opened first, and its area number is kept so later steps can
        ' return to it with sx_Select.
        Dim w_tab_ordem = XUSE(RobotNet.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim w_key1 As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' This count covers the whole table, not just the period; it only scales the progress bar.
        Dim w_RecCount = sx_RecCount()
        ' The seek key is the start date as yyyyMMdd, so with soft seek on, the cursor lands on
        ' the first key at or after that date. Eof here, or a first key past the end date, means
        ' no document in the period.
        sx_SetSoftSeek(-1)
        sx_Seek(w_key1)
        sx_SetSoftSeek(0)
        If sx_Eof() = -1 OrElse (Mid(sx_GetString("F_INV_DT"), 1, 1) <> Space(1) AndAlso xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value)) Then
            MsgBox("No documents found for the specified period.", vbInformation)
            sx_Close()
            lCancel = True
            Exit Function
        End If
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()
        ' Each XUSE makes the new table current, so the sx_SetOrder right after it sets that
        ' table's lookup order: code order for vendor, department and client.
        Dim w_tab_vend = XUSE(RobotNet.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Dim w_tab_dept = XUSE(RobotNet.fPCFDPT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDPT1"))
        Dim w_tab_cli = XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        ' The temporary table is opened under the path kept in w_file, with its client-and-date
        ' tag, and rows are appended to it.
        Dim w_tab_resu = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' Opening the lookup tables changed the current area, so the document table is selected
        ' again before the loop reads it.
        sx_Select(w_tab_ordem)

        Dim w_conta = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar counts in steps of 50 records. For example, 1000 records give a maximum of 20,
        ' and the value goes up by one each 50th record.
        UltraProgressBar1.Maximum = w_RecCount / 50
        Do While sx_Eof() = 0
            ' DoEvents lets a Cancel click run during the loop. It sets lCancel, and the next pass
            ' closes every table and stops.
            System.Windows.Forms.Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Extraction cancelled by the operator", vbExclamation)
                Exit Function
            End If
            w_conta += 1
            If w_conta Mod 50 = 0 Then
                UltraProgressBar1.Value = w_conta / 50
                UltraProgressBar1.Refresh()
            End If

            RobotNet.mDocTp = sx_GetString("F_TYPE")
            Dim w_cli As Object = sx_GetString("F_CLIENT")
            RobotNet.mCliName = sx_GetString("F_NAME")
            RobotNet.mNumber = sx_GetString("F_NUMBER")
            Dim t_dt1 As DateTime
            Dim t_dt2 As DateTime
            ' A blank first character means an empty date field; mNodate is used instead, so the
            ' month and age logic still gets a value.
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                t_dt1 = RobotNet.mNodate
            Else
                t_dt1 = xx_GetDateString("F_INV_DT")
            End If
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                t_dt2 = RobotNet.mNodate
            Else
                t_dt2 = xx_GetDateString("F_PREV_DT")
            End If
            RobotNet.mStatus = sx_GetString("F_STATUS")
            RobotNet.mVend = sx_GetString("F_VEND")
            Dim w_sin As String = sx_GetString("F_SIN")
            Dim w_oper As String = sx_GetString("F_OPER")
            RobotNet.mTermId = sx_GetString("F_TERMID")
            Dim w_Moeda As String = sx_GetString("F_MOEDA")
            Dim w_class As String = sx_GetString("F_CLASS")
            Dim w_brd As String = sx_GetString("F_OBRA")
            Dim w_dept As String = sx_GetString("F_DEPT")
            Dim w_stk As String = sx_GetString("F_STOCK_TP")
            Dim w_rec As String = sx_GetString("F_RECNUM")
            Dim w_val_B As Double = sx_GetDouble("F_TOTLIQ")
            Dim w_iva As Double = sx_GetDouble("F_IVA")
            Dim w_custo As Double = sx_GetDouble("F_TOTCUS")
            Dim w_recvd As Double = sx_GetDouble("F_RECVD")
            ' Credit note amounts are negated so report totals net them off. For example, F_TOTLIQ
            ' 100 is written as VALOR -100.
            If RobotNet.mDocTp = "C" Then
                w_val_B = w_val_B * (-1)
                w_iva = w_iva * (-1)
                w_custo = w_custo * (-1)
                w_recvd = w_recvd * (-1)
            End If
            Dim w_ok As Boolean = True
            ' Each filter applies only when its control is not empty. Typed values are padded with
            ' spaces and cut to the stored width before comparing, so client "123" is compared as
            ' 123 followed by five spaces.
            If sCliCode.Text <> "" AndAlso w_cli <> Mid(sCliCode.Text & Space(8), 1, 8) Then w_ok = False
            If sVendCode.Text <> "" AndAlso RobotNet.mVend <> Mid(sVendCode.Text & Space(8), 1, 4) Then w_ok = False
            If sOper.EditText <> "" AndAlso w_oper <> Mid(sOper.EditText & Space(8), 1, 4) Then w_ok = False
            If sTermid.EditText <> "" AndAlso RobotNet.mTermId <> Mid(sTermid.EditText & Space(8), 1, 2) Then w_ok = False
            If sDept.EditText <> "" AndAlso w_dept <> Mid(sDept.EditText & Space(1), 1, 2) Then w_ok = False
            ' Status is checked only for types that are selected, since an unselected type already
            ' rejects the record.
            If InStr(w_DocTypes, RobotNet.mDocTp) <= 0 Then
                w_ok = False
            Else
                If InStr(w_status, RobotNet.mStatus) <= 0 Then w_ok = False
            End If
            ' Credit notes are split by client 99999999. With both boxes checked, all pass. With
            ' only sNC, that client is excluded. With only sNC_VD, only that client passes. With
            ' neither, none pass.
            If RobotNet.mDocTp = "C" Then
                If Not (sNC.Checked And sNC_VD.Checked) Then
                    If sNC.Checked And Not sNC_VD.Checked Then
                        If w_cli = "99999999" Then w_ok = False
                    Else
                        If Not sNC.Checked And sNC_VD.Checked Then
                            If w_cli <> "99999999" Then w_ok = False
                        Else
                            If Not sNC.Checked And Not sNC_VD.Checked Then
                                w_ok = False
                            End If
                        End If
                    End If
                End If
            End If

            ' Age filter: a positive day count keeps only documents at least that old. For
            ' example, with 30 days, a document dated 10 days ago gives a difference of 10, which
            ' is less than 30, so it is dropped.
            If Int(sDias.Text) > 0 Then
                If DateDiff(DateInterval.Day, t_dt1, Today) < Int(sDias.Text) Then w_ok = False
            End If

            If sContrib.Text <> "" AndAlso w_sin <> Mid(sContrib.Text & Space(14), 1, 14) Then w_ok = False

            Dim w_cli_type As String
            ' The client type is looked up for every record because the type filter needs it. When
            ' the seek leaves the client table at end of file, "?" is stored, so any non-blank
            ' type filter rejects that record.
            sx_Select(w_tab_cli)
            sx_Seek(w_cli)
            If sx_Eof() = 0 Then
                w_cli_type = Trim(sx_GetString("C_TYPE"))
            Else
                w_cli_type = "?"
            End If

            ' The document area is selected again here so the rest of the pass starts from it.
            sx_Select(w_tab_ordem)
            If Trim(sType.EditText) <> "" AndAlso Trim(sType.EditText) <> w_cli_type Then
                w_ok = False
            End If

            If w_ok = True Then
                Dim w_name_val As String

                ' Vendor and department names are looked up only for kept records; a missing code
                ' gives an empty name.
                sx_Select(w_tab_vend)
                sx_Seek(RobotNet.mVend)
                If sx_Eof() = 0 Then
                    w_name_val = sx_GetString("A_NAME")
                Else
                    w_name_val = ""
                End If

                Dim w_name_dept As String
                sx_Select(w_tab_dept)
                sx_Seek(w_dept)
                If sx_Eof() = 0 Then
                    w_name_dept = sx_GetString("A_NAME")
                Else
                    w_name_dept = ""
                End If

                sx_Select(w_tab_resu)
                sx_AppendBlank()
                sx_PutString("TIPO", RobotNet.mDocTp)
                ' Client 99999999 is written to the report as CASH, after all filters and lookups
                ' have used the real code.
                If w_cli = "99999999" Then w_cli = "CASH"
                sx_PutString("CLIENTE", w_cli)
                sx_PutString("NOME", RobotNet.mCliName)
                sx_PutString("NUMERO", RobotNet.mNumber)
                sx_PutDateString("DATA", t_dt1)
                Dim w_mes As String
                ' MES is the year, a slash and a two-digit month; month 3 gives the year followed
                ' by /03, month 11 by /11.
                If Month(t_dt1) < 10 Then
                    w_mes = Year(t_dt1) & "/0" & Month(t_dt1)
                Else
                    w_mes = Year(t_dt1) & "/" & Month(t_dt1)
                End If
                sx_PutDateString("PREV_DT", t_dt2)
                sx_PutString("MES", w_mes)
                sx_PutString("SIT", RobotNet.mStatus)
                sx_PutString("VEND", RobotNet.mVend)
                sx_PutString("OBRA", w_brd)
                sx_PutString("VENDNM", w_name_val)
                sx_PutString("OPER", w_oper)
                sx_PutString("TERMID", RobotNet.mTermId)
                sx_PutString("MOEDA", w_Moeda)
                sx_PutString("DEPT", w_dept)
                sx_PutString("DEPTNM", w_name_dept)
                sx_PutString("CLASSE", w_class)
                sx_PutString("TIPOCLI", w_cli_type)
                sx_PutString("STOCK_TP", w_stk)
                sx_PutString("CONTRIB", w_sin)
                sx_PutString("RECNUM", w_rec)
                sx_PutDouble("VALOR", w_val_B)
                sx_PutDouble("IVA", w_iva)
                sx_PutDouble("CUSTO", w_custo)
                sx_PutDouble("RECVD", w_recvd)
            End If

            ' After moving to the next document, its date is checked. Once it passes the end date,
            ' GoBottom and one more Skip force end of file, and the loop stops. This works because
            ' the order walks documents by date.
            sx_Select(w_tab_ordem)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    t_dt1 = xNodate
                Else
                    t_dt1 = xx_GetDateString("F_INV_DT")
                End If
                If t_dt1 > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        sx_CloseAll()
        ' The bar is filled at the end, since the loop may stop well before the whole table's
        ' count is reached.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    ''' <summary>
    ''' The first click widens the vendor combo, moves the button beside it and lists names. The
    ''' next click resolves the chosen name with xPosVend, which narrows the combo, and then lists
    ''' codes again. Width decides which list is loaded.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            Call xPosVend()
        End If
        sVendCode.items.Clear()
        XUSE(RobotNet.fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Same toggle for clients. Name mode lists C_NAME in PCFCLI2 order, which is the order xPosCli
    ''' seeks in. Resolving the name moves focus to the vendor combo.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            Call xPosCli()
            sVendCode.Focus()
        End If
        sCliCode.items.Clear()
        XUSE(RobotNet.fPCFCLI, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Leaving a client name unresolved is not allowed past this point; entering the vendor combo
    ''' resolves it first.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' Resolves a vendor name still in the wide combo when focus reaches the button, before a click
    ''' can start extraction.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sVendCode.Width = mWid2 Then
            Call xPosVend()
        End If
    End Sub

    Private Sub PCFL32S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sets the caption, title, buttons and two labels for language "e" or "s"; any other value
    ''' leaves the designer texts unchanged.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Me.Text = "RobotNet - Selection Criteria"
            Ultralabel1.Text = "Client Documents"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Criterio de Seleccion"
            Ultralabel1.Text = "Documentos de Clientes"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        End If
    End Function

End Class
