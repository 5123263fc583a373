' Collects criteria for a list of invoices and related documents, copies the matching document
' rows into a temporary table and then opens the report preview. Load fills the client and vendor
' pick lists and the type and department grids. The client and vendor buttons switch each list
' between a narrow code view and a wide name view, and xPosCli and xPosVend turn a chosen name
' back into a code. Printing first resolves any widened list, then runs xCriaTempFile before
' xExtraiDados, which writes into the table just created. The lCancel field carries a stop signal
' from the extraction and the Cancel button back to btnPrint.
Imports Apollo.ApolloAPI

Public Class PCFMAP_153_Invoices
    ''' <summary>
    ''' Width of a pick list in code mode; a list's width is also the test for which mode it is in,
    ''' compared against mWid2 for name mode.
    ''' </summary>
    Private mWid1 As Integer = 100
    Private mWid2 As Integer = 300
    ''' <summary>
    ''' Vertical positions of the client and vendor toggle buttons; mLef and mRig are their
    ''' horizontal positions beside a narrow or a wide list.
    ''' </summary>
    Private mTop1 As Integer = 60
    Private mTop2 As Integer = 84
    Private mLef As Integer = 460
    Private mRig As Integer = 660
    ''' <summary>
    ''' Base path of the temporary table, without extension; set in btnPrint and read by
    ''' xExtraiDados when it opens the table.
    ''' </summary>
    Private w_file As String
    ''' <summary>
    ''' Set by the Cancel button, by an empty date range or by an interrupted extraction; btnPrint
    ''' reads it to stop before the report, then resets it.
    ''' </summary>
    Private lCancel As Boolean = False

    ''' <summary>
    ''' Each pick list is filled by opening its table, walking it from the top and closing it again,
    ''' so no table is left open by the load.
    ''' </summary>
    Private Sub PCFMAP_153_Invoices_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Type"
        ' MaxVisible is set to the record count of the type table, which is one row per record
        ' added below.
        Dim Num = sx_RecCount()
        sType.MaxVisible = Num
        sx_GoTop()
        Dim j = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(j, 0) = sx_GetString("T_CODE")
            sType.ItemText(j, 1) = sx_GetString("T_NAME")
            j = j + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        Num = sx_RecCount()
        sDept.MaxVisible = Num
        sx_GoTop()
        j = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(j, 0) = sx_GetString("A_CODE")
            sDept.ItemText(j, 1) = sx_GetString("A_NAME")
            j = j + 1
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = False
        sGT.Checked = False
        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sCancelled.Checked = False
        ' The default range runs from the first day of the current month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Disabled while the extraction runs; each early exit below re-enables it.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        btnPrint.Enabled = False
        ' A client list left in name mode is resolved to a code here, since the extraction
        ' compares codes.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        sVendCode.Width = mWid1

        ' The table is rebuilt for each print; xCriaTempFile deletes the previous DBF and CDX
        ' first.
        w_file = RobotNet.mTempFolder & "T0000153"
        xCriaTempFile(w_file)
        xExtraiDados()
        ' True when no document falls in the range or the operator interrupted, so no report is
        ' opened.
        If lCancel = True Then
            lCancel = False
            btnPrint.Enabled = True
            Exit Sub
        End If

        ' The report file, title and options are placed in RobotNet fields before the preview
        ' dialog is created.
        RobotNet.mReport = RobotNet.mPath8 & "CR_PCF153.rpt"
        RobotNet.mRepName = "List of Invoices between " & sDateFrom.Text & " and " & sDateTo.Text
        RobotNet.mSubRep = ""
        RobotNet.mPrtFilter = ""
        RobotNet.mChangeSeq = True
        RobotNet.mSelectedSort = ""
        Me.Cursor = Cursors.Default
        If System.IO.File.Exists(RobotNet.mReport) = False Then
            MsgBox("Report " & RobotNet.mReport & " does not exist", MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            Exit Sub
        End If
        Me.Dispose()

        Dim CR_Preview As New CRPrint
        CR_Preview.ShowDialog()
        CR_Preview.Dispose()

    End Sub


    ''' <summary>
    ''' Setting lCancel lets a running extraction loop see the request on its next DoEvents pass.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Resolves the client list text, picked or typed as a name, to a client code and returns the
    ''' list to code mode. The text is padded or cut to 35 characters to fit the PCFCLI2 key, the
    ''' order also used to list names. On a miss, a non-blank entry is reported and kept as typed.
    ''' The result is left in RobotNet.mCliCode as well as in the list.
    ''' </summary>
    Public Function xPosCli()
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim w_cli As String = sCliCode.Text
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        sx_Seek(Mid(w_cli & Space(35), 1, 35))
        If sx_Found() <> 0 Then
            RobotNet.mCliCode = sx_GetString("C_CLIENT")
        Else
            If Trim(w_cli) <> "" Then MsgBox("Client " & Trim(w_cli) & " not found", MsgBoxStyle.Exclamation)
            RobotNet.mCliCode = w_cli
        End If
        sx_Close()
        sCliCode.Text = RobotNet.mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Looks up the vendor whose A_NAME equals the trimmed list text and puts its A_CODE in the
    ''' list, or clears the list when none matches; unlike xPosCli, an unmatched entry is not kept.
    ''' </summary>
    Public Function xPosVend()
        VendControl.Location = New System.Drawing.Point(mLef, mTop2)

        Dim w_guib As String = Trim(sVendCode.Text)
        XUSE(fPCFVEN, "SHARE")
        Dim w_case
        ' The name is wrapped in double quotes when it contains an apostrophe, otherwise in single
        ' quotes, so the locate expression stays well formed; a name such as Smith's Ltd becomes
        ' "Smith's Ltd".
        Dim w_quote As String = If(InStr(w_guib, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & w_quote & w_guib & w_quote, 0, 0) Then
            w_case = sx_GetString("A_CODE")
        Else
            w_case = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = w_case
        sVendCode.Refresh()
    End Function
    ''' <summary>
    ''' Builds an empty 29-field table at w_file.DBF and indexes it on client, then invoice date.
    ''' Old copies of the table and its index are deleted first, so sx_CreateNew starts from
    ''' nothing. The table is closed on return, and xExtraiDados reopens it exclusively.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_fileCDX As String = w_file & ".CDX"
        System.IO.File.Delete(CType(w_fileCDX, String))

        Dim x As Object
        ' Must match the number of sx_CreateField calls below.
        Dim w_num_campos As Integer = 29

        x = sx_CreateNew(w_file & ".DBF", "Tmp", RobotNet.SDEFOX, w_num_campos)

        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("CREDYCAU", "C", 10, 0)
        sx_CreateField("CONTRIB", "C", 14, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("PREV_DT", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("DEPTNM", "C", 40, 0)
        sx_CreateField("OBRA", "C", 8, 0)
        sx_CreateField("OBRA_NAME", "C", 40, 0)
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

        x = sx_Use(w_file, "Tmp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        ' The tag key joins the 8-character client code with the date as yyyyMMdd, so rows sort by
        ' client, then by date within each client.
        x = sx_IndexTag(CType(w_fileCDX, String), "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()

    End Function
    ''' <summary>
    ''' Walks the document table in date order from the From date and filters each document against
    ''' the form's criteria. It appends each match, with its vendor name and client details, to the
    ''' temporary table. Work areas are switched with sx_Select, so the document table must be
    ''' reselected before any read or skip on it.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_From As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_To As String = Format(sDateTo.Value, "yyyyMMdd")

        ' Each checked status box adds its letter, and a document passes when its F_STATUS is
        ' found in this string. With no box checked, the string is empty, InStr returns 0 and
        ' every document is dropped.
        Dim w_status = ""
        If sOpen.Checked Then w_status = "A"
        If sPend.Checked Then w_status = w_status & "B"
        If sClosed.Checked Then w_status = w_status & "C"
        If sStatusX.Checked Then w_status = w_status & "X"
        If sCancelled.Checked Then w_status = w_status & "D"

        ' Same scheme for document types. Both credit-note boxes add C, so C passes when either is
        ' checked; the split between them is made further down by client code.
        Dim w_DocTp = ""
        If sInv.Checked Then w_DocTp = "F"
        If sGR.Checked Then w_DocTp = w_DocTp & "G"
        If sNC.Checked Then w_DocTp = w_DocTp & "C"
        If sND.Checked Then w_DocTp = w_DocTp & "D"
        If sVD.Checked Then w_DocTp = w_DocTp & "$"
        If sGT.Checked Then w_DocTp = w_DocTp & "T"
        If sNC_VD.Checked Then w_DocTp = w_DocTp & "C"

        Dim DB_FCT = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim w_Date As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' This counts the whole table, not just the date range, so the progress bar can stop short
        ' of its maximum when the loop ends.
        Dim w_qtd = sx_RecCount()
        ' Soft seek lands on the first key at or after the From date, so Eof here, or a first
        ' document dated after the To date, means no document in the range. The seek on a
        ' yyyyMMdd string and the stop test at the bottom of the loop both rely on PCFFCT3 being
        ' in date order.
        sx_SetSoftSeek(-1)
        sx_Seek(w_Date)
        sx_SetSoftSeek(0)
        If sx_Eof() = True OrElse xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value) Then
            MsgBox("No transactions for the selected dates", MsgBoxStyle.Information)
            sx_Close()
            lCancel = True
            Exit Function
        End If

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()
        Dim DB_PCFVEN = XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Dim DB_PCFCLI = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        ' Opened after the lookup tables; its handle is kept so rows can be appended while the
        ' document table drives the loop.
        Dim utochmp = sx_Use(w_file, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)  'Alias Temp do Cursor
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(CType(DB_FCT, Short))
        Dim NEXTREC As Object
        NEXTREC = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar advances once per 50 documents read; with 12,000 records the maximum is 240, and
        ' the 50th document sets the value to 1.
        UltraProgressBar1.Maximum = w_qtd / 50


        Do While sx_Eof() = 0
            ' Lets the form handle clicks mid-loop, which is how the Cancel button's lCancel
            ' reaches the check below.
            Application.DoEvents()
            ' lCancel is left True, so btnPrint also stops after this returns.
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            NEXTREC += 1
            If NEXTREC Mod 50 = 0 Then
                UltraProgressBar1.Value = NEXTREC / 50
                UltraProgressBar1.Refresh()
            End If
            Dim w_Invd As Date
            Dim w_PrevDt
            Dim w_voucher, w_oper, w_curr, w_dept, w_class, w_oper_no, w_client, w_obra
            Dim w_VatId, w_stock_tp, w_Tipo, w_MesAno
            Dim w_IVA, w_Custo, w_TotPaid

            '-- Load Variables
            RobotNet.mDocTp = sx_GetString("F_TYPE")
            w_client = sx_GetString("F_CLIENT")
            RobotNet.mCliName = sx_GetString("F_NAME")
            RobotNet.mNumber = sx_GetString("F_NUMBER")
            ' A blank first character marks an empty date, which is replaced by RobotNet.xNodate
            ' instead of being converted.
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                w_Invd = RobotNet.xNodate
            Else
                w_Invd = xx_GetDateString("F_INV_DT")
            End If
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                w_PrevDt = RobotNet.xNodate
            Else
                w_PrevDt = CDate(xx_GetDateString("F_PREV_DT"))
            End If
            RobotNet.mStatus = sx_GetString("F_STATUS")
            RobotNet.mVend = sx_GetString("F_VEND")
            w_voucher = sx_GetString("F_SIN")
            w_oper = sx_GetString("F_OPER")
            RobotNet.mTermId = sx_GetString("F_TERMID")
            w_curr = sx_GetString("F_MOEDA")
            w_dept = sx_GetString("F_DEPT")
            w_class = sx_GetString("F_CLASS")
            w_obra = sx_GetString("F_OBRA")
            w_stock_tp = sx_GetString("F_STOCK_TP")
            w_oper_no = sx_GetString("F_RECNUM")
            w_TotPaid = sx_GetDouble("F_TOTLIQ")
            ' Only the total is converted with the exchange rate; IVA, cost and received amounts
            ' are written as stored. For example, a total of 200.00 at a rate of 1.15 becomes
            ' 230.00.
            If w_curr <> "GBP" Then
                RobotNet.mCambio = sx_GetDouble("F_CAMBIO")         ' Exchange Rate 
                w_TotPaid = RobotNet.Round(w_TotPaid * RobotNet.mCambio, 2)
            End If
            w_IVA = sx_GetDouble("F_IVA")
            w_Custo = sx_GetDouble("F_TOTCUS")
            Dim w_RecVd = sx_GetDouble("F_RECVD")
            ' Credit notes have their total, IVA and cost made negative here so they offset
            ' invoices in the report; RECVD keeps its sign.
            If RobotNet.mDocTp = "C" Then
                w_TotPaid = w_TotPaid * -1
                w_IVA = w_IVA * -1
                w_Custo = w_Custo * -1
            End If
            '-- Check Parameters Sent by Operator
            Dim lOk As Boolean = True
            If sCliCode.Text <> "" Then
                ' The entry is padded to the 8-character client field before comparing, so an
                ' entry of 123 matches only a stored code of 123 followed by five spaces.
                If w_client <> Mid(sCliCode.Text & Space(8), 1, 8) Then
                    lOk = False
                End If
            End If
            If sVendCode.Text <> "" Then
                ' The vendor field is 4 characters, so the entry is padded and cut to 4.
                If RobotNet.mVend <> Mid(sVendCode.Text & Space(8), 1, 4) Then
                    lOk = False
                End If
            End If

            If InStr(w_DocTp, RobotNet.mDocTp) <= 0 Then
                lOk = False
            ElseIf InStr(w_status, RobotNet.mStatus) <= 0 Then
                lOk = False
            End If

            ' Client 99999999 splits credit notes in two. With sNC alone, credits for other
            ' clients are kept; with sNC_VD alone, only credits for 99999999 are kept; with both,
            ' all are kept; with neither, all are dropped.
            If RobotNet.mDocTp = "C" Then
                If sNC.Checked And sNC_VD.Checked Then
                ElseIf sNC.Checked = True And sNC_VD.Checked = False Then
                    If w_client = "99999999" Then
                        lOk = False
                    End If
                ElseIf sNC.Checked = False And sNC_VD.Checked = True Then
                    If w_client <> "99999999" Then
                        lOk = False
                    End If
                ElseIf sNC.Checked = False And sNC_VD.Checked = False Then
                    lOk = False
                End If
            End If

            If sContrib.Text <> "" Then
                ' The Contrib entry is compared with F_SIN after padding it to 14 characters.
                If w_voucher <> Mid(sContrib.Text & Space(14), 1, 14) Then
                    lOk = False
                End If
            End If

            ' The client record supplies the client type and the value written to CREDYCAU. Eof
            ' after the seek is treated as not found, which gives type ? and an empty id.
            sx_Select(CType(DB_PCFCLI, Short))
            sx_Seek(CType(w_client, String))
            If sx_Eof() = 0 Then
                w_Tipo = Trim(sx_GetString("C_TYPE"))
                w_VatId = Trim(sx_GetString("C_CCNUM"))
            Else
                w_Tipo = "?"
                w_VatId = ""
            End If

            sx_Select(CType(DB_FCT, Short))
            If Trim(sType.EditText) <> "" Then
                ' Compared with the trimmed client type, so a document whose client was not found
                ' passes only when ? is entered.
                If Trim(sType.EditText) <> w_Tipo Then
                    lOk = False
                End If
            End If

            If sDept.EditText <> "" Then
                ' A one-character department entry is padded with a space to match the 2-character
                ' field; for example, entry 5 is compared as "5 ".
                If w_dept <> Mid(sDept.EditText & Space(1), 1, 2) Then
                    lOk = False
                End If
            End If

            If lOk = True Then
                Dim w_VendName As String
                ' The vendor name is looked up only for documents that pass, since only the
                ' appended row uses it.
                sx_Select(CType(DB_PCFVEN, Short))
                sx_Seek(RobotNet.mVend)
                If sx_Eof() = 0 Then
                    w_VendName = sx_GetString("A_NAME")
                Else
                    w_VendName = ""
                End If
                sx_Select(CType(utochmp, Short))
                sx_AppendBlank()
                sx_PutString("TIPO", RobotNet.mDocTp)
                sx_PutString("CLIENTE", w_client)
                sx_PutString("NOME", RobotNet.mCliName)
                sx_PutString("NUMERO", RobotNet.mNumber)
                sx_PutString("CREDYCAU", w_VatId)
                sx_PutString("CONTRIB", w_voucher)
                sx_PutDateString("DATA", CType(w_Invd, String))
                ' MES holds the year and a two-digit month, so month 3 gives a suffix of /03 and
                ' the text sorts in month order.
                If w_Invd.Month < 10 Then
                    w_MesAno = w_Invd.Year & "/0" & w_Invd.Month
                Else
                    w_MesAno = w_Invd.Year & "/" & w_Invd.Month
                End If
                sx_PutDateString("PREV_DT", w_PrevDt)
                sx_PutString("MES", w_MesAno)
                sx_PutString("SIT", RobotNet.mStatus)
                sx_PutString("VEND", RobotNet.mVend)
                sx_PutString("OBRA", w_obra)    ' CONTRACT PUT TO OBRA NUMBER
                sx_PutString("VENDNM", w_VendName)
                sx_PutString("OPER", w_oper)
                sx_PutString("TERMID", RobotNet.mTermId)
                sx_PutString("MOEDA", w_curr)
                sx_PutString("DEPT", w_dept)
                sx_PutString("CLASSE", w_class)
                sx_PutString("TIPOCLI", w_Tipo)
                sx_PutString("STOCK_TP", w_stock_tp)
                sx_PutString("CONTRIB", w_voucher)
                sx_PutString("RECNUM", w_oper_no)
                sx_PutDouble("VALOR", w_TotPaid)
                sx_PutDouble("IVA", w_IVA)
                sx_PutDouble("CUSTO", w_Custo)
                sx_PutDouble("RECVD", w_RecVd)

            End If

            ' The document table must be reselected before skipping, since the last lookup or
            ' append left another area current.
            sx_Select(CType(DB_FCT, Short))
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    w_Invd = RobotNet.xNodate
                Else
                    w_Invd = xx_GetDateString("F_INV_DT")
                End If
                ' A next document dated after the To date ends the loop. Going to the bottom and
                ' skipping once more puts the table at Eof, which the Do While test then sees.
                If w_Invd > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        ' Closes every open table, including the temporary one, and fills the bar for the case
        ' where the range ended before the end of the table.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    ''' <summary>
    ''' Toggles the vendor list. From code mode it widens the list and moves its button to mRig;
    ''' from name mode, xPosVend resolves the name and narrows the list. The items are then reloaded
    ''' to match the new width: codes in PCFVEN1 order, or names in the table's current order.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")

        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Same toggle for clients, with names listed in PCFCLI2 order; after a name is resolved, focus
    ''' moves on to the vendor list.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' When focus moves to the vendor list while the client list is in name mode, the name is
    ''' resolved to a code first.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' A vendor name left in name mode is resolved as soon as focus reaches the print button.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    ''' <summary>
    ''' Escape closes the form as Cancel does, but without setting lCancel.
    ''' </summary>
    Private Sub PCFL32S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
End Class
