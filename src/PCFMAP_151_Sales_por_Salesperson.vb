' Builds a sales-by-salesperson report from the invoice table. On load the form fills the
' salesperson picker and sets default filters. On Print, xCriaTempFile recreates an empty
' temporary DBF, xExtraiDados walks the invoice table over the chosen date range and appends each
' record that passes every filter, and then the report viewer opens. The file name in w_file is
' shared by both steps. lCancel, set by the Cancel button, is checked inside the scan loop after
' DoEvents and again before the report opens. The client picker is filled only once, on its first
' drop-down.
Imports Microsoft.VisualBasic.Compatibility
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid
Imports System.IO
Imports Dundas.Gauges
Imports Apollo.ApolloAPI

Imports System.Threading

Public Class PCFMAP_151_Sales_por_Salesperson

    ''' <summary>
    ''' Base path of the temporary table, without an extension. btnPrint_Click sets it before
    ''' xCriaTempFile adds ".DBF" and ".CDX" and before xExtraiDados opens the table by this name.
    ''' </summary>
    Private w_file As String
    ''' <summary>
    ''' Becomes True after the client drop-down has been filled, so later drop-downs do not read the
    ''' client table again.
    ''' </summary>
    Private mLoaded As Boolean = False
    ''' <summary>
    ''' Seconds from Timer, taken when the scan starts. TotalTime is measured from this value for
    ''' the closing message.
    ''' </summary>
    Private Start As Double
    Private Finish As Double
    Private TotalTime As Double
    Private t As Thread
    ''' <summary>
    ''' Set by btnCancel_Click. The scan loop checks it after each DoEvents, so a click during the
    ''' scan stops the loop. btnPrint_Click checks it before opening the report.
    ''' </summary>
    Private lCancel As Boolean = False

    Private Sub PCFMAP_151_Sales_por_Salesperson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xUse(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        Dim wRec As Object = sx_RecCount()
        ' Setting MaxVisible to the record count lets the whole salesperson list show without
        ' scrolling.
        sVend.MaxVisible = wRec

        sx_GoTop()
        ' Row index for ItemText. It goes up in step with AddRow, so each code and name lands on
        ' the row just added.
        Dim wpos = 0
        While Not sx_Eof()
            sVend.AddRow()
            sVend.ItemText(wpos, 0) = sx_GetString("A_CODE")
            sVend.ItemText(wpos, 1) = sx_GetString("A_NAME")

            wpos += 1
            sx_Skip(1)
        End While
        sx_Close()


        ' Default document types are invoices, credit notes, cash sales and cash-sale credits.
        ' Debit notes start unchecked.
        sInv.Checked = True
        sNC.Checked = True
        sND.Checked = False
        sVD.Checked = True
        sNC_VD.Checked = True

        sMapType.CheckedIndex = 0
        sCancelled.Checked = False

        sReportNm.Text = "Sales by Salesperson"

        ' The default range runs from day 1 of the current month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        Gauge1.Visible = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Gauge2.Visible = True
        lCancel = False
        mPrtFilter = ""
        mRepName = Trim(sReportNm.Text)

        ' The temporary table name is the temp folder followed by "T0000151".
        w_file = mTempFolder & "T0000" & "151"

        ' Stays disabled during the scan so a second click cannot start another run on the same
        ' temporary table.
        btnPrint.Enabled = False
        xCriaTempFile(w_file)

        ' xExtraiDados returns True only after a full scan. It returns False when the period is
        ' empty. On an interrupt it exits with no value, and the If treats that as False.
        If xExtraiDados() Then 'Generates a temporary selection DBF Table in TEMPFOLDER
            btnPrint.Enabled = False
            If Not lCancel Then

                ' The report path and its settings go into module-level variables before CRPrint
                ' is shown.
                mReport = mPath8 & "CR_PCF151.rpt"

                mSubRep = ""
                mPrtFilter = ""
                mChangeSeq = True
                mSelectedSort = ""

                Me.Cursor = Cursors.Default
                If Not File.Exists(mReport) Then
                    MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
                    btnPrint.Enabled = True
                    Exit Sub
                End If

                ' The selection form is disposed before the report dialog opens, so it closes as
                ' the viewer appears.
                Me.Dispose()
                Dim frm As CRPrint
                frm = New CRPrint()
                frm.ShowDialog()
                frm.Dispose()
            End If

        Else
            ' Cancel or Escape, handled during the scan's DoEvents, may already have disposed the
            ' form, so the button is touched only if the form still exists.
            If Not Me.IsDisposed Then btnPrint.Enabled = True
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Deletes any old DBF and CDX and creates the table with 18 fields. It then reopens the table
    ''' exclusively and builds the TmpCdx1 tag, so rows sort by client and then by date.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        Dim w_result As Object
        Dim Cx As Integer
        Dim w_ind As Object


        File.Delete(w_file & ".DBF")
        w_ind = w_file & ".CDX"
        File.Delete(w_ind)

        ' Field count passed to sx_CreateNew. It must match the number of sx_CreateField calls
        ' below, which is 18.
        Cx = 18


        w_result = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, Cx)

        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREV_DT", "D", 8, 0)
        sx_CreateField("DATA_PAG", "D", 8, 0)
        sx_CreateField("MES_PAG", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("RECNUM", "C", 135, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("RECVD", "N", 12, 2)

        sx_CreateExec()
        sx_Close()

        w_result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' The key is the client code followed by DTOS(DATA), a yyyymmdd string, so the dates in
        ' each client sort in time order.
        w_result = sx_IndexTag(w_ind, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")

        sx_Close()

    End Function
    'Generates a temporary selection DBF Table in TEMPFOLDER
    Function xExtraiDados()
        ' it reads Invoices and CNs from a certain range of dates

        Dim wDateMin As String
        Dim wDateMax As String
        Dim wStatus As Object
        Dim wType As Object


        '-------------------
        ' Read Input Data
        '-------------------

        wDateMin = Format(sDateFrom.Value, "yyyyMMdd")
        wDateMax = Format(sDateTo.Value, "yyyyMMdd")

        ' A record passes only if its F_STATUS letter appears in this string. For example, Open
        ' plus Closed gives "AC".
        wStatus = ""
        If sOpen.Checked = True Then wStatus = "A"
        If sPend.Checked = True Then wStatus = wStatus & "B"
        If sClosed.Checked = True Then wStatus = wStatus & "C"
        If sStatusX.Checked = True Then wStatus = wStatus & "X"
        If sCancelled.Checked = True Then wStatus = wStatus & "D"

        ' A record passes only if its F_TYPE letter appears in this string. The defaults give
        ' "FC$C".
        wType = ""
        If sInv.Checked = True Then wType = "F"
        If sNC.Checked = True Then wType = wType & "C"
        If sND.Checked = True Then wType = wType & "D"
        If sVD.Checked = True Then wType = wType & "$"
        If sNC_VD.Checked = True Then wType = wType & "C"

        '-------------------

        ' Generates on "Temp" the record selection from the input
        ' Parameters.
        ' ---------------------------------------------

        Start = Microsoft.VisualBasic.DateAndTime.Timer
        Dim wRead As Object
        wRead = xUse(fPCFFCT, "SHARE")
        ' Map type 0 uses the invoice-date index and type 1 the received-date index. The seeks and
        ' the stop test below work on that same date.
        If sMapType.CheckedIndex = 0 Then
            sx_SetOrder(sx_TagArea("PCFFCT3")) 'FCT_DATE, 0, FCT_DUE_DT, 7, FCT_OVERDUE, 0
        Else
            sx_SetOrder(sx_TagArea("PCFFCT7")) ' FCT_RECVD_DT, 0, FCT_OVERDUE, 0
        End If


        Dim mRecCount
        Dim wPos_to
        mRecCount = sx_RecCount()
        ' using Softseek to speed up the file pointer position

        sx_SetSoftSeek(True)

        ' With soft seek, the seek lands on the first key at or after the end date. If no key
        ' qualifies, the end position is the record count.
        sx_Seek(Format(sDateTo.Value, "yyyyMMdd"))

        If sx_Eof() = True Then
            wPos_to = sx_RecCount()
        Else
            wPos_to = sx_RecNo()
        End If

        ' The scan starts at the first key at or after the start date. Eof here means no record
        ' falls on or after the start date, so nothing is selected.
        sx_Seek(Format(sDateFrom.Value, "yyyyMMdd"))
        If sx_Eof() = True Then
            sx_SetSoftSeek(0)

            MsgBox("No transactions for the selected period.", MsgBoxStyle.OkOnly)
            sx_Close()
            lCancel = True
            Return False
        End If
        sx_SetSoftSeek(0)


        mRecCount = CInt((mRecCount - wPos_to) / 4)
        '
        ' Open the related files Cust and Sup to retrieve the Due amount per customer
        ' ----------------------------------------------------------------------------
        Dim wVenFct, wVenGer, wRet
        ' Opens the salesperson table for name lookups and the client table for client lookups, in
        ' shared mode. Each lookup must select its own area and then select wRead again.
        wVenFct = xUse(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1")) 'Vend, 0

        wVenGer = xUse(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        ' Create and index temporary DBF

        wRet = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_SetOrder(sx_TagArea("TmpCdx1")) '0CLIENTE 0, DATA 0
        ' ----------------------------------------------------------------------------
        sx_Select(wRead)

        Dim CountRefresh = 0

        Dim Cont = 0
        Dim SelCont = 0

        ' The linear gauge runs from 0 to 200, and the pointer moves one step for every 10
        ' records.
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0.0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = 200.0


        Do While sx_Eof() = False
            ' DoEvents lets the Cancel and Escape handlers run in the middle of the scan.
            System.Windows.Forms.Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            CountRefresh += 1

            Cont += 1
            ' Every 10th record moves the pointer to CountRefresh/10, so record 1500 shows 150.
            ' Past 200 the counter resets and the pointer starts again from the left.
            If CountRefresh Mod 10 = 0 Then
                Gauge2.LinearGauges("Default").Pointers("Default").Value = CInt(CountRefresh / 10)
                Gauge2.Refresh()
                If CInt(CountRefresh / 10) > 200 Then CountRefresh = 0
            End If


            mDocTp = sx_GetString("F_TYPE")
            Dim wClient = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            mNumber = sx_GetString("F_NUMBER")
            Dim wInvDate, wPrevDt, wRecvdDt As Date
            Dim wInvMonth, wPrevMonth,
                wMoeda, wRecNum, wValor, wIva,
                wCusto, wRecvd As Object

            ' A blank first character in F_INV_DT means no date, so mNodate is used in its place.
            wInvDate = IIf(Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1), mNodate, CDate(xx_GetDateString("F_INV_DT")))
            ' Builds a "year/month" text with a two-digit month. Month 3 gives "<year>/03" and
            ' month 11 gives "<year>/11".
            wInvMonth = IIf(
                          wInvDate.Month < 10,
                          wInvDate.Year & "/" & "0" & wInvDate.Month,
                          wInvDate.Year & "/" & wInvDate.Month
                      )
            If Trim(sx_GetString("F_PREV_DT")) = "" Then
                wPrevDt = mNodate
            Else
                wPrevDt = xx_GetDateString("F_PREV_DT")
            End If
            wPrevMonth = IIf(
                           wPrevDt.Month < 10,
                           wPrevDt.Year & "/" & "0" & wPrevDt.Month,
                           wPrevDt.Year & "/" & wPrevDt.Month
                           )
            If Trim(sx_GetString("F_RECVD_DT")) = "" Then
                wRecvdDt = mNodate
            Else
                wRecvdDt = xx_GetDateString("F_RECVD_DT")
            End If
            wPrevMonth = IIf(
                           wRecvdDt.Month < 10,
                           wRecvdDt.Year & "/" & "0" & wRecvdDt.Month,
                           wRecvdDt.Year & "/" & wRecvdDt.Month
                           )

            mStatus = sx_GetString("F_STATUS")
            mVend = sx_GetString("F_VEND")

            wMoeda = sx_GetString("F_MOEDA")
            wRecNum = sx_GetString("F_RECNUM")
            wValor = sx_GetDouble("F_TOTLIQ")

            ' Only the net total is converted to GBP, using F_CAMBIO and rounding to 2 places. For
            ' example, 100.00 at 1.1675 becomes 116.75. IVA, cost and received are stored as read.
            If wMoeda <> "GBP" Then

                mCambio = sx_GetDouble("F_CAMBIO")

                wValor = Round(wValor * mCambio, 2)
            End If

            wIva = sx_GetDouble("F_IVA")
            wCusto = sx_GetDouble("F_TOTCUS")
            wRecvd = sx_GetDouble("F_RECVD")

            ' Credit notes store negative amounts for value, IVA and cost, so they subtract in the
            ' report totals. The received amount is not negated.
            If mDocTp = "C" Then
                wValor = wValor * -1
                wIva = wIva * -1
                wCusto = wCusto * -1
            End If

            Dim wOk
            wOk = True

            If sCliCode.EditText <> "" Then
                ' The typed code is trimmed, padded and cut to 8 characters to match the
                ' fixed-width field. For example, "123" becomes "123" followed by five spaces.
                If wClient <> Mid((Trim(sCliCode.EditText)) & Space(8), 1, 8) Then
                    wOk = False
                End If
            End If

            If sVend.EditText <> "" Then
                ' The salesperson code is padded to the 4-character width of F_VEND in the same
                ' way.
                If mVend <> Mid((Trim(sVend.EditText)) & Space(4), 1, 4) Then
                    wOk = False
                End If
            End If

            ' The type test comes first. The status test runs only when the type already matches.
            If InStr(wType, mDocTp) <= 0 Then
                wOk = False
            ElseIf InStr(wStatus, mStatus) <= 0 Then
                wOk = False
            End If

            ' With both credit boxes checked, every credit note is kept. With only sNC checked,
            ' client 99999999 is excluded. With only sNC_VD checked, only that client is kept.
            ' With neither checked, all credit notes are dropped.
            If mDocTp = "C" Then
                If Not (sNC.Checked And sNC_VD.Checked) Then
                    If sNC.Checked = True And sNC_VD.Checked = False Then  ' CREDIT NOTES ONLY
                        If wClient = "99999999" Then   ' this is for Cash Sales Credit Notes
                            wOk = False
                        End If
                    ElseIf sNC.Checked = False And sNC_VD.Checked = True Then ' CASH SALES CREDITS ONLY (CLIENT 99999999)
                        If wClient <> "99999999" Then
                            wOk = False
                        End If
                    ElseIf sNC.Checked = False And sNC_VD.Checked = False Then ' DO NOT SELECT ANY CREDIT NOTES
                        wOk = False
                    End If
                End If
            End If


            ' check if the due limit days condition is met
            If sMapType.CheckedIndex = 1 Then ' received
                Dim wDueDays
                ' Counts the days from invoice to receipt. A gap of 100 days fails option 1 (up to
                ' 90), passes option 2 (up to 120) and fails option 3 (over 120). Option 0 sets no
                ' limit.
                wDueDays = DateDiff(DateInterval.Day, wInvDate, wRecvdDt)

                If sLimiteDias.CheckedIndex = 1 And wDueDays > 90 Then ' up to 90 days
                    wOk = False
                End If

                If sLimiteDias.CheckedIndex = 2 And wDueDays > 120 Then ' up to 120 days
                    wOk = False
                End If

                If sLimiteDias.CheckedIndex = 3 And wDueDays <= 120 Then ' over 120 days
                    wOk = False
                End If

            End If

            ' Clients

            sx_Select(wVenGer)
            sx_Seek(wClient)
            Dim wClientType
            If sx_Eof() = False Then
                wClientType = Trim(sx_GetString("C_TYPE"))
            End If
            ' The invoice table is selected again so the next reads and the skip act on it and not
            ' on the client table.
            sx_Select(wRead)

            If wOk = True Then

                SelCont += 1

                sx_Select(wVenFct)

                ' Finds the salesperson's name for the record. An unknown code leaves the name
                ' blank.
                sx_Seek(mVend)
                Dim vendName
                If sx_Eof() = False Then
                    vendName = sx_GetString("A_NAME")
                Else
                    vendName = ""
                End If

                sx_Select(wRet)
                ' Adds an empty record to the temporary table and fills it from the values read
                ' above.
                sx_AppendBlank()
                sx_PutString("TIPO", mDocTp)
                sx_PutString("CLIENTE", wClient)
                sx_PutString("NOME", mCliName)

                sx_PutString("NUMERO", mNumber)
                ' Dates with year 1900 count as empty, so those date fields are left blank.
                If wInvDate.Year <> 1900 Then
                    sx_PutDateString("DATA", wInvDate.ToShortDateString)
                End If
                sx_PutString("MES", wInvMonth)
                If wPrevDt.Year <> 1900 Then
                    sx_PutDateString("PREV_DT", wPrevDt.ToShortDateString)
                End If

                If wRecvdDt.Year <> 1900 Then
                    sx_PutDateString("DATA_PAG", wRecvdDt.ToShortDateString)
                End If
                If wRecvdDt.Year <> 1900 Then
                    sx_PutString("MES_PAG", wPrevMonth)
                End If
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutString("VENDNM", vendName)
                sx_PutString("MOEDA", wMoeda)
                sx_PutString("RECNUM", wRecNum)
                sx_PutDouble("VALOR", wValor)
                sx_PutDouble("IVA", wIva)
                sx_PutDouble("CUSTO", wCusto)
                sx_PutDouble("RECVD", wRecvd)

            End If


            ' Moves back to the invoice table and on to the next record in the current index
            ' order.
            sx_Select(wRead)
            sx_Skip(1)
            Dim wRefDate As Date
            ' to avoid reading the entire file sx_Eof is only true when the
            ' end of the file was read. Therefore we must read the next record
            If sx_Eof() = False Then
                If sMapType.CheckedIndex = 0 Then ' invoiced
                    If Trim(sx_GetString("F_INV_DT")) = "" Then
                        wRefDate = mNodate
                    Else
                        wRefDate = xx_GetDateString("F_INV_DT")
                    End If
                Else
                    If Trim(sx_GetString("F_RECVD_DT")) = "" Then
                        wRefDate = mNodate
                    Else
                        wRefDate = xx_GetDateString("F_RECVD_DT")
                    End If
                End If
            End If

            ' Once the next record's date is past the end of the range, the cursor moves to the
            ' last record and one beyond it. This forces Eof and ends the loop without reading the
            ' rest of the file.
            If wRefDate > CDate(sDateTo.Value) Then
                sx_GoBottom()
                sx_Skip(1)
            End If

        Loop

        ' Closes every open work area, including the temporary table, so it can be opened for the
        ' report.
        sx_CloseAll()

        Gauge2.Visible = False

        TotalTime = Microsoft.VisualBasic.DateAndTime.Timer - Start
        MsgBox("Analysed " & Cont & " entries, selected " & SelCont & " entries in " & Round(TotalTime, 2) & " seconds")
        ' Returning True tells btnPrint_Click to open the report.
        xExtraiDados = True

    End Function



    ''' <summary>
    ''' Escape closes the form. During a scan this happens inside DoEvents.
    ''' </summary>
    Private Sub PCFL32S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Switching map type resets the status boxes. Invoice-date mode selects Pending and Closed.
    ''' Received mode selects only Closed and shows the day-limit choice set to no limit.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If sMapType.CheckedIndex = 0 Then ' Invoices by Issuing Date
            Label2.Text = "Invoices sent between "
            sOpen.Checked = False
            sPend.Checked = True
            sClosed.Checked = True
            sStatusX.Checked = False
            sCancelled.Checked = False
            sLimiteDias.Visible = False
            sReportNm.Text = "Sales by Salesperson (by Invoice Date)"
        Else
            Label2.Text = "Invoices Received between "
            sOpen.Checked = False
            sPend.Checked = False
            sClosed.Checked = True
            sStatusX.Checked = False
            sCancelled.Checked = False
            sLimiteDias.Visible = True
            sLimiteDias.CheckedIndex = 0
            sReportNm.Text = "Sales by Salesperson (by Received Date)"
        End If
    End Sub


    ''' <summary>
    ''' Fills the client list on the first drop-down only, and mLoaded stops later reloads.
    ''' </summary>
    Private Sub sCliCode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCliCode.DropDown


        If mLoaded Then Exit Sub

        Dim wRead As Object
        wRead = xUse(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        sCliCode.AllHeaderCaptions = "Cod;Client"

        Dim wRec = sx_RecCount()
        sx_SetTurboRead(True)

        Dim wSpeed As Double
        ' With more than 60 clients, the gauge updates every wRec\20 rows. For example, 1000
        ' clients update every 50 rows on a scale up to 20. Smaller lists update on every row.
        If wRec > 60 Then
            wSpeed = wRec \ 20
        Else
            wSpeed = 1
        End If
        Gauge1.Visible = True
        Gauge1.CircularGauges("Default").Scales("Default").Minimum = 0
        Gauge1.CircularGauges("Default").Scales("Default").Maximum = wRec / wSpeed

        Dim i
        ' Shows at most 10 rows at a time.
        sCliCode.MaxVisible = IIf(wRec > 10, 10, wRec)
        i = 0
        Dim wPos
        sx_GoTop()
        While Not sx_Eof()
            sCliCode.AddRow()
            sCliCode.ItemText(i, 0) = sx_GetString("C_CLIENT")
            sCliCode.ItemText(i, 1) = sx_GetString("C_NAME")

            i += 1

            If (i Mod wSpeed) = 0 Then
                wPos = i / wSpeed
                Gauge1.CircularGauges("Default").Pointers("Default").Value = wPos
                Gauge1.NumericIndicators("NumericIndicator1").Value = i
                Gauge1.Refresh()
            End If


            sx_Skip(1)
        End While
        sx_Close()
        Gauge1.Visible = False
        mLoaded = True


    End Sub


End Class
