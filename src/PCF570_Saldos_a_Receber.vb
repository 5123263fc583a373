' Builds and prints an accounts-receivable aging report from a selection form. The print button
' rebuilds a temporary work table through xCriaTempFile, fills it through xExtraiDados, and then
' opens the report dialog. xExtraiDados reads open invoices by status and type and computes each
' invoice's balance as of the chosen limit date. It puts each accepted invoice into one of six
' aging buckets by days late, can freeze clients whose overdue rows exceed a day threshold, and
' can append postdated cheques through xCPDs. The client and salesperson boxes switch between a
' narrow code mode and a wide name mode, and their widths decide which mode is active.
' Name-to-code resolution runs before extraction, because the filters compare codes.
Imports Apollo.ApolloAPI

''' <summary>
''' Only one work table name (w_file) is in use at a time, and every step reopens it by that name,
''' so steps must run in order: create, then extract, then print.
''' </summary>
Public Class PCF570_Saldos_a_Receber

    ''' <summary>
    ''' Width of a combo box in code mode. The click handlers test a box's width against this value
    ''' to decide whether it currently lists codes or names.
    ''' </summary>
    Dim mWid1 As Integer = 104
    ''' <summary>
    ''' Width of a combo box in name mode, three times the code width, so that client and
    ''' salesperson names fit.
    ''' </summary>
    Dim mWid2 As Integer = 312
    ''' <summary>
    ''' Vertical position of the client search button. mTop2 below it is the salesperson row.
    ''' </summary>
    Dim mTop1 As Integer = 72
    Dim mTop2 As Integer = 96
    ''' <summary>
    ''' Left position of a search button while its box is narrow.
    ''' </summary>
    Dim mLef As Integer = 240
    ''' <summary>
    ''' Left position of a search button while its box is wide: 312 + 240 - 104 = 448, so the button
    ''' moves right by exactly the width the box gained.
    ''' </summary>
    Dim mRig As Integer = mWid2 + mLef - mWid1
    ''' <summary>
    ''' Path of the work table without extension. btnPrint_Click sets it, and xCriaTempFile,
    ''' xExtraiDados, xLetrasAll and xCPDs reopen it by this name.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Flat payment term in days, used when sPrazo index 1 replaces each invoice's own due date.
    ''' Load, sPrazo_ValueChanged and the track bar keep it equal to TrackBar1.Value.
    ''' </summary>
    Dim mDays As Integer
    ''' <summary>
    ''' Set by Cancel or Escape. The extraction loops poll it after Application.DoEvents, so the
    ''' operator can stop a long run.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Starts both boxes in code mode, each filled from its table's code order, and sets the
    ''' default criteria.
    ''' </summary>
    Private Sub PCF570_Saldos_a_Receber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        set_prompts(mLang)

        'Cientes
        sCliCode.Items.Clear()  ' limpa a  listbox
        ' Each table is opened, read to the end and closed before the next one is opened, so only
        ' one work area is current during each fill.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()
        sVendCode.Items.Clear()  ' limpa a  listbox
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        sSoAtrazadas.Checked = False
        sLimit.Value = Today
        lExtract.Visible = False

        ' Index 1 selects CR_PCF571.rpt in btnPrint_Click, and index 0 selects CR_PCF570.rpt.
        sMapType.CheckedIndex = 1
        ' Overdue-day threshold for freezing clients. It is compared as a number against OVERDUE,
        ' so with 90 a client freezes only when a row is 91 or more days late.
        sdays.Text = 90
        sFreeze.Checked = False
        ' Index 0 uses each invoice's own due date and payment days. Index 1 uses a flat term of
        ' mDays days from the invoice date.
        sPrazo.CheckedIndex = 0
        TrackBar1.Value = 60
        mDays = 60

        Dim mTxt = ""
        mTxt = mTxt & "This program prints a list of Accounts Receivables." & vbCrLf & vbCrLf
        mTxt = mTxt & "The selection criteria allows printing a wide variety of reports with contents selected by the Operator." & vbCrLf & vbCrLf
        mTxt = mTxt & "The option to freeze clients automaticaly sets the status of clients with overdue amounts over a specific number of days to X (frozen - invoicing allowed only with an Administrator password)."
        Label6.Text = mTxt

    End Sub

    ''' <summary>
    ''' Disposing the form while xExtraiDados is inside DoEvents is why btnPrint_Click checks
    ''' IsDisposed before touching the cursor.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    'Rotina para colocar botao Busca do Cliente
    Function xPosCli()

        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mCode As String = sCliCode.Text

        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        ' Name lookup through the name order PCFCLI2, with the typed text padded or cut to exactly
        ' 35 characters so that it matches the key length.
        sx_Seek(Mid(mCode & Space(35), 1, 35))
        ' The code treats a position that is not at end of file as a match and takes that record's
        ' code.
        If sx_Eof() = 0 Then
            mCliCode = sx_GetString("C_CLIENT")
        Else
            ' With no match, the typed text is kept as it is and will be used as the client
            ' filter.
            mCliCode = mCode
        End If
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    'Rotina para colocar botao Busca do Vendedor
    Function xPosVend()

        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        Dim mCode
        Dim mName As String = Trim(sVendCode.Text)

        XUSE(fPCFVEN, "SHARE")
        ' The name is quoted for the locate expression. A name with an apostrophe, such as
        ' O'Brien, is wrapped in double quotes instead, giving A_NAME = "O'Brien".
        Dim mQuote As String = "'"
        If InStr(mName, "'") > 0 Then
            mQuote = """"
        End If
        If sx_Locate("A_NAME = " & mQuote & mName & mQuote, 0, 0) Then
            mCode = sx_GetString("A_CODE")
        Else
            ' An unmatched salesperson name clears the box, so no salesperson filter applies. The
            ' client box, by contrast, keeps unmatched text.
            mCode = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = mCode
        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' Toggles the salesperson box: narrow becomes wide and lists names, wide resolves the chosen
    ''' name to a code and lists codes again. The list is refilled after the width changes, because
    ''' the new width decides what it holds.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendControl.Click

        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()  ' limpa a  listbox
        XUSE(fPCFVEN, "SHARE")
        ' The width has already been switched above, so narrow here means codes were just restored
        ' and wide means names are wanted.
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
    ''' Same toggle as VendControl_Click for clients. Names are listed in name order PCFCLI2 so that
    ''' xPosCli can seek them.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            ' After resolving a client name, focus moves to the salesperson box and fires
            ' sVendCode_Enter. The client box is already narrow by then, so that handler does
            ' nothing.
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()  ' limpa a  listbox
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
    ''' Leaving a client box in name mode by moving to the salesperson box resolves the name first,
    ''' so the client filter always holds a code.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' Same safeguard for the salesperson box before printing. btnPrint_Click narrows both boxes
    ''' without resolving the salesperson itself.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    ''' <summary>
    ''' Escape sets lCancel and disposes the form.
    ''' </summary>
    Private Sub PCFL32S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Escape behaves like Cancel. It sets lCancel for any running extraction loop, then
        ' disposes the form.
        If e.KeyCode = Keys.Escape Then  ' esc
            lCancel = True
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Sets captions for language "e" or "s". Any other value leaves the designer texts unchanged.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Me.Text = "RobotNet - Selection Criteria"
            UltraLabel1.Text = "List of Accounts Receivables"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"

        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Criterio de Seleccion"
            UltraLabel1.Text = "List of Cuentas a Ricibir"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"

        End If
    End Function

    ''' <summary>
    ''' Recreates the work table from scratch for each print. Both old files are deleted first;
    ''' File.Delete does not fail when a file is missing.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)

        'Cria arquivo de trabalho
        IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        IO.File.Delete(w_cdx)
        Dim w_nFields As Integer
        ' Field count passed to sx_CreateNew. It matches the 25 sx_CreateField calls below, so
        ' adding or removing a field means changing this number as well.
        w_nFields = 25
        Dim nSalesMan = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_nFields)
        sx_CreateField("TYPE", "C", 1, 0)
        sx_CreateField("CLIENT", "C", 8, 0)
        sx_CreateField("NAME", "C", 40, 0)
        sx_CreateField("NUMBER", "C", 8, 0)
        sx_CreateField("DATE", "D", 8, 0)
        sx_CreateField("MONTH", "C", 7, 0)
        sx_CreateField("SCHED_DT", "D", 8, 0)
        sx_CreateField("SCHED_MTH", "C", 7, 0)
        sx_CreateField("PAY_DAYS", "N", 5, 0)
        sx_CreateField("SALESMAN", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("DEPT", "C", 4, 0)
        sx_CreateField("CLASS", "C", 1, 0)
        ' VALUE holds the signed invoice amount. VALUEA to VALUEF each receive the outstanding
        ' amount only in the row's own aging bucket, so the report can total per bucket.
        sx_CreateField("VALUE", "N", 12, 2)
        sx_CreateField("VALUEA", "N", 12, 2)
        sx_CreateField("VALUEB", "N", 12, 2)
        sx_CreateField("VALUEC", "N", 12, 2)
        sx_CreateField("VALUED", "N", 12, 2)
        sx_CreateField("VALUEE", "N", 12, 2)
        sx_CreateField("VALUEF", "N", 12, 2)
        sx_CreateField("RECEIVED", "N", 12, 2)
        sx_CreateField("OUTSTANDG", "N", 12, 2)
        sx_CreateField("OVERDUE", "N", 5, 0)
        sx_CreateField("STATUS", "C", 20, 0)
        sx_CreateField("OBS", "C", 50, 0)
        sx_CreateExec()
        sx_Close()

        'Cria Indice
        Dim nStock = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Tag 1 orders rows by aging status, then client, then date, and is the active order while
        ' rows are appended. Tag 2 orders by client and date, which the freeze pass needs to walk
        ' one client's rows together.
        Dim nStockI = sx_IndexTag(w_cdx, "TmpCdx1", "STATUS+CLIENT+DTOS(DATE)", 0, 0, "")
        Dim nStockI2 = sx_IndexTag(w_cdx, "TmpCdx2", "CLIENT+DTOS(DATE)", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Fills the work table with invoices and credit notes open as of sLimit. It returns Nothing
    ''' when there is nothing to report or the operator cancels, and True otherwise; btnPrint_Click
    ''' relies on that to decide whether to print.
    ''' </summary>
    Public Function xExtraiDados()

        ' Limit date as yyyyMMdd text, so string comparison with DTOS values follows date order.
        Dim mLimit As String = Format(sLimit.Value, "yyyyMMdd")
        Dim mClient As String
        Dim mLate As Long
        Dim mOverduePresente As Boolean
        ' True when the limit date is before today. Only then are status "C" invoices also
        ' scanned, in a second pass.
        If mLimit < DTOS(Today) Then
            mOverduePresente = True
        Else
            mOverduePresente = False
        End If
        Dim lOdHistory As Boolean = False
        Dim lOdCur As Boolean = False

        'Analisa se existem titulos vencidos antes de extrair faturas
        Dim nFact = XUSE(fPCFFCT, "SHARE")
        ' Index PCFFCTA is read with keys that start with F_STATUS and then F_TYPE, so seeking "B"
        ' or "C" finds whether any invoice with that status exists.
        sx_SetOrder(sx_TagArea("PCFFCTA"))
        Dim nCountRec = sx_RecCount()
        sx_Seek("B")
        If sx_Eof() = 0 Then
            lOdHistory = True
        End If

        sx_Seek("C")
        If sx_Eof() = 0 Then
            lOdCur = True
        End If

        ' With a past limit, either status is enough to continue. With a limit of today or later,
        ' at least one status "B" invoice is required.
        If mOverduePresente = True Then
            If lOdHistory = False And lOdCur = False Then
                sx_Close()
                MsgBox("No invoices that can be included on this report.", MsgBoxStyle.Information)
                Exit Function
            End If
        Else
            If lOdHistory = False Then
                sx_Close()
                MsgBox("No pending invoices", MsgBoxStyle.Information)
                Exit Function
            End If
        End If

        lExtract.Visible = True
        lExtract.Refresh()

        'Exemplo sx_useOrder_get substituido por sx_Use
        Dim nTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ' Rows are appended while ordered by TmpCdx1. PCFRPG is opened on order PCFRPG4 and seeked
        ' by document number to total receipts.
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        Dim nRecs = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG4"))
        sx_Select(nFact)
        Dim w_relat As Double = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar advances once per 50 records read. With 5000 invoices the maximum is 100, and
        ' record 2500 sets it to 50.
        UltraProgressBar1.Maximum = nCountRec / 50
        Dim mChar As String
        mChar = "F"
        Dim w As Integer
        ' Three passes over status "B": types F, C and D in that order, with mChar advanced at the
        ' end of each pass.
        For w = 1 To 3
            sx_Seek("B" & mChar)
            ' The loop ends when the status or type changes or the file runs out. It also ends
            ' when the date check below forces end of file.
            Do While sx_GetString("F_STATUS") = "B" And sx_GetString("F_TYPE") = mChar And Not sx_Eof()
                ' DoEvents lets Cancel or Escape be handled mid-loop. The check that follows then
                ' closes all tables and returns Nothing.
                Application.DoEvents()
                If lCancel = True Then
                    sx_CloseAll()
                    MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                w_relat = w_relat + 1
                If (w_relat Mod 50) = 0 Then
                    UltraProgressBar1.Value = w_relat / 50
                    UltraProgressBar1.Refresh()
                End If

                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")
                mClient = sx_GetString("F_CLIENT")
                Dim mName As String = sx_GetString("F_NAME")
                mNumber = sx_GetString("F_NUMBER")
                Dim mDept As String = sx_GetString("F_DEPT")
                Dim mClass As String = sx_GetString("F_CLASS")
                mVend = sx_GetString("F_VEND")
                ' Amounts are converted with the invoice's own F_CAMBIO rate, so every total in
                ' the work table is in one currency.
                Dim mReceived As Double = sx_GetDouble("F_RECVD") * sx_GetDouble("F_CAMBIO")
                Dim mProforma As Double = sx_GetDouble("F_PROFORMA")
                Dim mPayDays As Double = sx_GetDouble("F_DAYS_PP")
                mMoeda = sx_GetDouble("F_MOEDA")
                mCambio = sx_GetDouble("F_CAMBIO")
                Dim mValue As Double = sx_GetDouble("F_TOTLIQ") * mCambio
                ' Type C rows are entered as negative values, so they reduce client and bucket
                ' totals.
                If mType = "C" Then
                    mValue = mValue * -1
                End If

                'Procura recebimentos ja realizados
                Dim mReceivedRec As Double = 0
                ' Adds receipts for this document dated after the limit. These were not yet
                ' received on the limit date and must count as still outstanding.
                sx_Select(nRecs)
                sx_Seek(mNumber)
                Do While sx_GetString("R_DOCUM") = mNumber And Not sx_Eof()
                    If DTOS(xx_GetDateString("R_DATE")) > mLimit Then
                        mReceivedRec = mReceivedRec + (sx_GetDouble("R_AMOUNT") * sx_GetDouble("R_CAMBIO"))
                    End If
                    sx_Skip(1)
                Loop
                sx_Select(nFact)

                'Calcula  Outstanding
                Dim mOutstanding As Double = ((mValue - mReceived) + mReceivedRec)
                'Calcula dias em atraso

                Dim mInvDt, mPrevDt, mSchedDt As Date
                ' A blank date field starts with a space and is replaced by mNodate, so CDate and
                ' DateAdd below always get a date.
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    mInvDt = mNodate
                Else
                    mInvDt = xx_GetDateString("F_INV_DT")
                End If
                If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                    mPrevDt = mNodate
                Else
                    mPrevDt = xx_GetDateString("F_PREV_DT")
                End If
                ' Flat-term mode: due date = invoice date + mDays. Invoiced on 1 March with 60
                ' days, it falls due on 30 April.
                If sPrazo.CheckedIndex = 1 Then
                    mPrevDt = DateAdd(DateInterval.Day, mDays, mInvDt)
                End If
                ' Days late are counted to today, not to the limit date. Due 30 April and run on
                ' 15 June gives 46. A due date in the future gives a negative count, which is
                ' clamped to 0 and means current.
                mLate = DateDiff(DateInterval.Day, CDate(mPrevDt), Today)
                If mLate < 0 Then
                    mLate = 0
                End If

                'Decide se o titulo vai ser incluido no relatorio
                Dim lAkzeptieren As Boolean = True
                ' Each test below can only clear the flag, so a row is written only when every
                ' active filter passes.
                If mOutstanding = 0 Then
                    lAkzeptieren = False
                End If
                If mOverduePresente = False And mStatus = "C" Then
                    lAkzeptieren = False
                End If

                If sSoAtrazadas.Checked And mLate = 0 Then
                    lAkzeptieren = False
                End If
                ' The client filter compares the first 8 characters, the width of the CLIENT
                ' field. The salesperson filter below compares 4, matching SALESMAN.
                If sCliCode.Text <> "" Then
                    If mClient <> Mid(sCliCode.Text, 1, 8) Then
                        lAkzeptieren = False
                    End If
                End If
                If sVendCode.Text <> "" Then
                    If mVend <> Mid(sVendCode.Text, 1, 4) Then
                        lAkzeptieren = False
                    End If
                End If
                ' Zero-total invoices are excluded even when receipts would otherwise leave a
                ' nonzero balance.
                If sx_GetDouble("F_TOTLIQ") = 0 Then
                    lAkzeptieren = False
                End If

                If lAkzeptieren = True Then
                    'Calculo dos campos exibidos no relator
                    sx_Select(nTmp)
                    ' sx_Select(nTmp) above makes the work table current, so the append and every
                    ' put below go to the work table, not the invoice file.
                    sx_AppendBlank()
                    sx_PutString("TYPE", mType)
                    sx_PutString("CLIENT", mClient)
                    sx_PutString("NAME", mName)
                    sx_PutString("NUMBER", mNumber)
                    sx_PutDateString("DATE", mInvDt)
                    Dim date1 As Date
                    date1 = CDate(mInvDt)
                    Dim mMonth As String
                    ' The month is built as yyyy/MM with a zero pad, so March 2024 gives "2024/03"
                    ' and the text sorts in date order.
                    If date1.Month < 10 Then
                        mMonth = date1.Year & "/0" & date1.Month
                    Else
                        mMonth = date1.Year & "/" & date1.Month
                    End If

                    sx_PutString("MONTH", mMonth)

                    sx_PutDateString("SCHED_DT", mPrevDt)
                    Dim date2 As Date
                    date2 = CDate(mPrevDt)
                    If date2.Month < 10 Then
                        mMonth = date2.Year & "/0" & date2.Month
                    Else
                        mMonth = date2.Year & "/" & date2.Month
                    End If
                    sx_PutString("SCHED_MTH", mMonth)
                    ' PAY_DAYS shows the invoice's own agreed days in mode 0, or the flat mDays in
                    ' mode 1.
                    If sPrazo.CheckedIndex = 0 Then
                        sx_PutDouble("PAY_DAYS", mPayDays)
                    Else
                        sx_PutDouble("PAY_DAYS", mDays)
                    End If
                    sx_PutString("SALESMAN", mVend)
                    sx_PutString("DEPT", mDept)
                    sx_PutString("CLASS", mClass)
                    sx_PutDouble("VALUE", mValue)
                    ' RECEIVED is what had been paid by the limit. OUTSTANDG = VALUE - RECEIVED
                    ' equals mOutstanding above: 1000 - (600 - 200) = 600.
                    Dim mLocalReceiv = mReceived - mReceivedRec

                    sx_PutDouble("RECEIVED", mLocalReceiv)
                    sx_PutDouble("OVERDUE", mLate)
                    Dim mLocalOutst = mValue - mLocalReceiv
                    sx_PutDouble("OUTSTANDG", mLocalOutst)
                    ' Buckets by days late: 0 is A, 1 to 30 is B, 31 to 60 is C, 61 to 90 is D, 91
                    ' to 120 is E, and above 120 is F. The 46-day example lands in C. Only bucket
                    ' F rows get an OBS note naming the payment-term mode.
                    If mLate = 0 Then
                        sx_PutString("STATUS", "A - Current")
                        sx_PutDouble("VALUEA", mLocalOutst)
                    ElseIf mLate <= 30 Then
                        sx_PutString("STATUS", "B - 0 a 30 days")
                        sx_PutDouble("VALUEB", mLocalOutst)
                    ElseIf mLate <= 60 Then
                        sx_PutString("STATUS", "C - 31 a 60 days")
                        sx_PutDouble("VALUEC", mLocalOutst)
                    ElseIf mLate <= 90 Then
                        sx_PutString("STATUS", "D - 61 a 90 days")
                        sx_PutDouble("VALUED", mLocalOutst)
                    ElseIf mLate <= 120 Then
                        sx_PutString("STATUS", "E - 91 a 120 days")
                        sx_PutDouble("VALUEE", mLocalOutst)
                    Else
                        sx_PutString("STATUS", "F - Over 120 days")
                        sx_PutDouble("VALUEF", mLocalOutst)
                        If sPrazo.CheckedIndex = 0 Then
                            sx_PutString("OBS", "Agreed payment period.")
                        ElseIf sPrazo.CheckedIndex = 1 Then
                            sx_PutString("OBS", "Flat Payment Period of " & mDays & " days.")
                        End If
                    End If
                End If

                'Commit nos taditu de saldo de titulos
                sx_Commit()

                ' Back to the invoice file before skipping, because the work table was the current
                ' area while the row was written.
                sx_Select(nFact)
                'Skip no titulos do sistema PCF
                sx_Skip(1)
                ' If the next invoice is dated after the limit, GoBottom followed by Skip(1) moves
                ' to end of file and ends this type's loop. The next pass's seek repositions the
                ' file.
                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        mInvDt = mNodate
                    Else
                        mInvDt = xx_GetDateString("F_INV_DT")
                    End If
                    'Verifica se ultrapassou a data limite
                    If CDate(mInvDt) > CDate(sLimit.Value) Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If

            Loop
            ' Advances F to C to D. After the third pass mChar stays D, and the loop ends.
            If mChar = "F" Then
                mChar = "C"
            ElseIf mChar = "C" Then
                mChar = "D"
            End If
        Next

        'Loop para extrair titulos atrasados
        If mOverduePresente = True Then
            ' Second scan, for status "C", reached only when the limit is in the past. The
            ' progress counter restarts at zero.
            w_relat = 0
            UltraProgressBar1.Visible = True
            UltraProgressBar1.Maximum = 0
            UltraProgressBar1.Maximum = nCountRec / 50
            sx_Select(nFact)
            mChar = "F"

            For w = 1 To 3
                sx_Seek("C" & mChar)
                Do While sx_GetString("F_STATUS") = "C" And sx_GetString("F_TYPE") = mChar And Not sx_Eof()
                    Application.DoEvents()
                    If lCancel = True Then
                        sx_CloseAll()
                        MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                        Exit Function
                    End If
                    w_relat = w_relat + 1
                    If (w_relat Mod 50) = 0 Then
                        UltraProgressBar1.Value = w_relat / 50
                        UltraProgressBar1.Refresh()
                    End If

                    mType = sx_GetString("F_TYPE")
                    mStatus = sx_GetString("F_STATUS")
                    mClient = sx_GetString("F_CLIENT")
                    Dim mName As String = sx_GetString("F_NAME")
                    mNumber = sx_GetString("F_NUMBER")
                    Dim mDept As String = sx_GetString("F_DEPT")
                    Dim mClass As String = sx_GetString("F_CLASS")
                    mVend = sx_GetString("F_VEND")
                    Dim mValue As Double = sx_GetDouble("F_TOTLIQ")
                    Dim mReceived As Double = sx_GetDouble("F_RECVD") * sx_GetDouble("F_CAMBIO")
                    Dim mProforma As Double = sx_GetDouble("F_PROFORMA")
                    Dim mPayDays As Double = sx_GetDouble("F_DAYS_PP")
                    mMoeda = sx_GetDouble("F_MOEDA")
                    mCambio = sx_GetDouble("F_CAMBIO")
                    ' F_TOTLIQ is reread and converted. The unconverted value assigned a few lines
                    ' above is replaced here.
                    mValue = sx_GetDouble("F_TOTLIQ") * mCambio
                    If mType = "C" Then
                        mValue = mValue * -1
                    End If

                    'Procura recebimentos ja realizados
                    Dim mReceivedRec As Double = 0
                    sx_Select(nRecs)
                    sx_Seek(mNumber)
                    Do While sx_GetString("R_DOCUM") = mNumber And Not sx_Eof()
                        If DTOS(xx_GetDateString("R_DATE")) > mLimit Then
                            mReceivedRec = mReceivedRec + (sx_GetDouble("R_AMOUNT") * sx_GetDouble("R_CAMBIO"))
                        End If
                        sx_Skip(1)
                    Loop
                    sx_Select(nFact)

                    'Calcula  Outstanding
                    Dim mOutstanding As Double = ((mValue - mReceived) + mReceivedRec)
                    'Calcula dias em atraso

                    Dim mInvDt, mPrevDt, mSchedDt As Date
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        mInvDt = mNodate
                    Else
                        mInvDt = xx_GetDateString("F_INV_DT")
                    End If
                    If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                        mPrevDt = mNodate
                    Else
                        mPrevDt = xx_GetDateString("F_PREV_DT")
                    End If
                    If sPrazo.CheckedIndex = 1 Then
                        mPrevDt = DateAdd(DateInterval.Day, mDays, mInvDt)
                    End If
                    mLate = DateDiff(DateInterval.Day, CDate(mPrevDt), Today)
                    If mLate < 0 Then
                        mLate = 0
                    End If

                    'Decide se o titulo vai ser incluido no relatorio
                    Dim lAkzeptieren As Boolean = True
                    If mOutstanding = 0 Then
                        lAkzeptieren = False
                    End If
                    If sSoAtrazadas.Checked And mLate = 0 Then
                        lAkzeptieren = False
                    End If
                    If sCliCode.Text <> "" Then
                        If mClient <> Mid(sCliCode.Text, 1, 8) Then
                            lAkzeptieren = False
                        End If
                    End If
                    If sVendCode.Text <> "" Then
                        If mVend <> Mid(sVendCode.Text, 1, 4) Then
                            lAkzeptieren = False
                        End If
                    End If
                    If sx_GetDouble("F_TOTLIQ") = 0 Then
                        lAkzeptieren = False
                    End If

                    If lAkzeptieren = True Then
                        'Calculo dos campos exibidos no relator
                        sx_Select(nTmp)
                        sx_AppendBlank()
                        sx_PutString("TYPE", mType)
                        sx_PutString("CLIENT", mClient)
                        sx_PutString("NAME", mName)
                        sx_PutString("NUMBER", mNumber)
                        sx_PutDateString("DATE", mInvDt)
                        Dim date1 As Date
                        date1 = CDate(mInvDt)
                        Dim mMonth As String
                        If date1.Month < 10 Then
                            mMonth = date1.Year & "/0" & date1.Month
                        Else
                            mMonth = date1.Year & "/" & date1.Month
                        End If
                        sx_PutString("MONTH", mMonth)

                        sx_PutDateString("SCHED_DT", mPrevDt)
                        Dim date2 As Date
                        date2 = CDate(mPrevDt)
                        If date2.Month < 10 Then
                            mMonth = date2.Year & "/0" & date2.Month
                        Else
                            mMonth = date2.Year & "/" & date2.Month
                        End If
                        sx_PutString("SCHED_MTH", mMonth)

                        If sPrazo.CheckedIndex = 0 Then
                            sx_PutDouble("PAY_DAYS", mPayDays)
                        Else
                            sx_PutDouble("PAY_DAYS", mDays)
                        End If

                        sx_PutString("SALESMAN", mVend)
                        sx_PutString("DEPT", mDept)
                        sx_PutString("CLASS", mClass)
                        sx_PutDouble("VALUE", mValue)
                        Dim mLocalReceiv = mReceived - mReceivedRec
                        sx_PutDouble("Received", mLocalReceiv)
                        sx_PutDouble("OVERDUE", mLate)
                        Dim mLocalOutst = mValue - mLocalReceiv
                        sx_PutDouble("OUTSTANDG", mLocalOutst)

                        If mLate = 0 Then
                            sx_PutString("STATUS", "A - Current")
                            sx_PutDouble("VALUEA", mLocalOutst)
                        ElseIf mLate <= 30 Then
                            sx_PutString("STATUS", "B - 0 a 30 days")
                            sx_PutDouble("VALUEB", mLocalOutst)
                        ElseIf mLate <= 60 Then
                            sx_PutString("STATUS", "C - 31 a 60 days")
                            sx_PutDouble("VALUEC", mLocalOutst)
                        ElseIf mLate <= 90 Then
                            sx_PutString("STATUS", "D - 61 a 90 days")
                            sx_PutDouble("VALUED", mLocalOutst)
                        ElseIf mLate <= 120 Then
                            sx_PutString("STATUS", "E - 91 a 120 days")
                            sx_PutDouble("VALUEE", mLocalOutst)
                        Else
                            sx_PutString("STATUS", "F - Over 120 days")
                            sx_PutDouble("VALUEF", mLocalOutst)
                            If sPrazo.CheckedIndex = 0 Then
                                sx_PutString("OBS", "Agreed payment period.")
                            ElseIf sPrazo.CheckedIndex = 1 Then
                                sx_PutString("OBS", "Flat Payment Period of " & mDays & " days.")
                            End If
                        End If
                    End If

                    'Commit nos taditu de saldo de titulos
                    sx_Commit()
                    sx_Select(nFact)
                    'Skip no titulos do sistema PCF
                    sx_Skip(1)
                    If sx_Eof() = 0 Then
                        If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                            mInvDt = mNodate
                        Else
                            mInvDt = xx_GetDateString("F_INV_DT")
                        End If
                        'Verifica se ultrapassou a data limite
                        If CDate(mInvDt) > CDate(sLimit.Value) Then
                            sx_GoBottom()
                            sx_Skip(1)
                        End If
                    End If
                Loop
                ' Same F, C, D type progression as in the first pass.
                If mChar = "F" Then
                    mChar = "C"
                ElseIf mChar = "C" Then
                    mChar = "D"
                End If

            Next
        End If
        ' All areas are closed before the optional steps, which each reopen the tables they need.
        sx_CloseAll()

        'Atualiza status para X de clienes inadimplentes em mais de DD dias
        If sFreeze.Checked Then
            ' Freeze pass: for each client in the work table, a status F or D row overdue by more
            ' than sdays marks the client X in the client file. nFrozen and cFrozen collect a
            ' count and a comma list, such as "A1,B2", for the final message.
            Dim nFrozen = 0
            Dim cFrozen As String = ""
            ' The client table is opened "RW" because C_STATUS is written. The work table is read
            ' in client order TmpCdx2 so that each client's rows are contiguous.
            nTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx2"))
            'Exemplo sx_useOrder_get substituido por sx_use
            Dim nCli = XUSE(fPCFCLI, "RW")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Select(nTmp)
            sx_GoTop()
            While sx_Eof() = 0
                mClient = sx_GetString("CLIENT")
                Dim lFirst As Boolean = False
                ' Inner loop over one client's rows. The outer While moves on when CLIENT changes.
                Do While sx_GetString("CLIENT") = mClient And sx_Eof() = 0 'Frozen
                    ' lFirst is set once the client has been frozen in this run, so that client's
                    ' remaining rows do no further lookups.
                    If lFirst <> True Then 'Frozen
                        If sx_GetString("Type") = "F" Or sx_GetString("Type") = "D" Then
                            mLate = sx_GetDouble("OVERDUE")
                            If mLate > sdays.Text Then
                                sx_Select(nCli)
                                sx_Seek(mClient)
                                If sx_Eof() = 0 Then
                                    mStatus = sx_GetString("C_STATUS")
                                    ' Clients already at X are neither counted nor rewritten.
                                    If mStatus <> "X" Then
                                        sx_PutString("C_STATUS", "X")
                                        sx_Commit()
                                        nFrozen = nFrozen + 1
                                        If Len(Trim(cFrozen)) > 0 Then 'Frozen
                                            cFrozen = cFrozen + ","
                                        End If
                                        cFrozen = cFrozen + Trim(mClient)
                                        lFirst = True
                                    End If
                                End If
                                ' Reselects the work table so that the sx_Skip below advances
                                ' through report rows, not client records.
                                sx_Select(nTmp)
                            End If
                        End If
                    End If
                    sx_Skip(1)
                Loop
            End While
            sx_CloseAll()
            If nFrozen = 0 Then
                MsgBox("Did not freeze any clients", MsgBoxStyle.Exclamation)
            Else
                MsgBox(nFrozen & " Number of Clients frozen (status X):" & vbCrLf & cFrozen, MsgBoxStyle.Critical)
            End If
        End If

        'Analisa se extrai Cheques pré-datados
        If sCPDs.Checked = True Then
            ' Cheque rows are added after the freeze pass, so they play no part in freezing.
            xCPDs()
        End If

        ' Fills the bar on success, before returning True.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        Return True

    End Function

    ''' <summary>
    ''' Runs the whole print: resolves the box contents, builds the title and the work table,
    ''' extracts data, picks the report layout, shows the dialog and closes the form.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        ' A name left in the wide client box is turned back into a code here; the salesperson box
        ' is resolved by the GotFocus handler. Then both boxes are narrowed.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        ' Both boxes return to code mode, so the Mid comparisons in the extraction read codes.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        mPrtFilter = ""
        Dim mTitlu As Object
        ' mRepName becomes the report title, for example "Overdue Accounts Receivables until"
        ' followed by the limit date text.
        If sSoAtrazadas.Checked = True Then
            mTitlu = "Overdue Accounts Receivables "
        Else
            mTitlu = "Accounts Receivables "
        End If
        If sCPDs.Checked = True Then
            mRepName = mTitlu & "(with Postdated Cheques) until " & sLimit.Text
        Else
            mRepName = mTitlu & "until " & sLimit.Text
        End If

        ' The work table lives in the temp folder under a fixed name, so every run overwrites the
        ' previous one.
        w_file = mTempFolder + "T0000570"
        xCriaTempFile(w_file)

        ' Nothing means there was no data, or the operator cancelled. After a cancel the form is
        ' already disposed, hence the IsDisposed check.
        If xExtraiDados() Is Nothing Then
            If Not Me.IsDisposed Then Me.Cursor = Cursors.Default
            Exit Sub
        End If

        If sMapType.CheckedIndex = 0 Then
            mReport = mPath8 & "CR_PCF570.rpt"
        Else
            mReport = mPath8 & "CR_PCF571.rpt"
        End If

        ' mReport, mRepName and these cleared values are set before CRPrint is created.
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""

        If IO.File.Exists(mReport) = False Then
            Me.Cursor = Cursors.Default
            MsgBox("Report " + mReport + " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim CRReport As New CRPrint
        CRReport = New CRPrint

        CRReport.ShowDialog()

        Me.Cursor = Cursors.Default

        ' The form closes after the report dialog returns, so each report run starts from a fresh
        ' form.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Adds bank-discounted bills from PCFLCL as type L rows in bucket A. It walks the file one
    ''' client group at a time and looks up each client's name once per group.
    ''' </summary>
    Public Function xLetrasAll()
        'Apenas letras descontadas no banco
        Dim mLimit As String = Format(sLimit.Value, "yyyyMMdd")

        Dim nLetras = XUSE(fPCFLCL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLCL1"))

        ' Client names come from PCFCLI seeked by code, order PCFCLI1. An unknown code gives an
        ' empty NAME.
        Dim nCliNAme = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        'Exemplo sx_useOrder_get substituido por sx_Use
        Dim nTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(nLetras)
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim mClient As String = sx_GetString("L_CLIENT")
            sx_Select(nCliNAme)
            sx_Seek(mClient)
            Dim mName As String
            If sx_Eof() = 0 Then
                mName = sx_GetString("C_NAME")
            Else
                mName = ""
            End If

            sx_Select(nLetras)
            ' Inner loop over one client's bills. The outer loop continues from the first bill of
            ' the next client.
            Do While mClient = sx_GetString("L_CLIENT") And sx_Eof() = 0
                'Decide se o titulo vai ser incluido no relatorio
                Dim lAkzeptieren As Boolean = True
                mStatus = sx_GetString("L_STATUS")
                ' Bills entered after the limit are excluded, as are bills whose status is not one
                ' of A to D.
                If DTOS(xx_GetDateString("L_ENTRY_DT")) > mLimit Then
                    lAkzeptieren = False
                End If
                If InStr("ABCD", mStatus) = 0 Then
                    lAkzeptieren = False
                End If

                Dim mInvDt, mVencDt, mSchedDt As Date
                If Mid(sx_GetString("L_ENTRY_DT"), 1, 1) = Space(1) Then
                    mInvDt = mNodate
                Else
                    mInvDt = xx_GetDateString("L_ENTRY_DT")
                End If
                If Mid(sx_GetString("L_VENC_DT"), 1, 1) = Space(1) Then
                    mVencDt = mNodate
                Else
                    mVencDt = xx_GetDateString("L_VENC_DT")
                End If
                ' Flat-term mode replaces the due date with entry date + mDays, and that date
                ' feeds only the overdue-only filter below.
                If sPrazo.CheckedIndex = 1 Then
                    mVencDt = DateAdd(DateInterval.Day, mDays, mInvDt)
                End If

                Dim mLate = DateDiff(DateInterval.Day, CDate(mVencDt), Today)
                If mLate < 0 Then
                    mLate = 0
                End If
                'De acordo com os criterios selecionados no painel sim ou nao
                If sSoAtrazadas.Checked = True And mLate = 0 Then
                    lAkzeptieren = False
                End If
                ' Accepted bills with a nonzero value become rows with zero received and zero
                ' overdue. The full value goes into OUTSTANDG and VALUEA.
                If lAkzeptieren = True Then
                    mNumber = sx_GetString("L_NUMBER")
                    Dim mSchedDt1 As Date
                    If Mid(sx_GetString("L_VENC_DT"), 1, 1) = Space(1) Then
                        mSchedDt1 = mNodate
                    Else
                        mSchedDt1 = xx_GetDateString("L_VENC_DT")
                    End If

                    Dim mValue As Double = sx_GetDouble("L_VALUE")
                    If mValue <> 0 Then
                        'Calculo dos campos exibidos no relator
                        sx_Select(nTmp)
                        sx_AppendBlank()
                        sx_PutString("TYPE", "L")
                        sx_PutString("CLIENT", mClient)
                        sx_PutString("NAME", mName)
                        sx_PutString("NUMBER", mNumber)
                        sx_PutDateString("DATE", mInvDt)
                        Dim date1 As Date
                        date1 = CDate(mInvDt)
                        Dim mMonth As String
                        If date1.Month < 10 Then
                            mMonth = date1.Year & "/0" & date1.Month
                        Else
                            mMonth = date1.Year & "/" & date1.Month
                        End If
                        sx_PutString("MONTH", mMonth)
                        sx_PutDateString("SCHED_DT", mSchedDt1)
                        Dim date2 As Date
                        date2 = CDate(mSchedDt1)
                        If date2.Month < 10 Then
                            mMonth = date2.Year & "/0" & date2.Month
                        Else
                            mMonth = date2.Year & "/" & date2.Month
                        End If
                        sx_PutString("SCHED_MTH", mMonth)
                        ' Salesperson, department and class are blank for bills, so these rows
                        ' carry no PAY_DAYS, SALESMAN, DEPT or CLASS data.
                        sx_PutDouble("PAY_DAYS", 0)
                        sx_PutString("SALESMAN", "")
                        sx_PutString("DEPT", "")
                        sx_PutString("CLASS", "")
                        sx_PutDouble("VALUE", mValue)
                        sx_PutDouble("Received", 0)
                        sx_PutDouble("OVERDUE", 0)
                        sx_PutDouble("OUTSTANDG", mValue)
                        sx_PutString("STATUS", "A - Current")
                        sx_PutDouble("VALUEA", mValue)
                        sx_Commit()
                    End If
                End If
                ' The skip must run on the bills file, which is why it is reselected after a
                ' possible write to the work table.
                sx_Select(nLetras)
                sx_Skip(1)
            Loop
        Loop
        sx_CloseAll()

    End Function

    ''' <summary>
    ''' Adds postdated cheques from PCFREC as type P rows in bucket A. Only cheques due after today
    ''' and, when a client is chosen, for that client are added.
    ''' </summary>
    Public Function xCPDs()
        'Cheques pre datados presentados como pagamento

        Dim nReceivs = XUSE(fPCFREC, "SHARE")
        ' Order PCFREC6 starts with R_TYPE, so seeking "P" reaches the first cheque, and the loop
        ' stops when the type changes.
        sx_SetOrder(sx_TagArea("PCFREC6"))

        'Exemplo sx_useOrder_get substituido por sx_Use
        Dim nTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(nReceivs)
        sx_Seek("P")
        Do While sx_GetString("R_TYPE") = "P" And sx_Eof() = 0
            Dim lAkzeptieren As Boolean = True
            ' Cheques due today or earlier are left out; only future-dated cheques count.
            If xx_GetDateString("R_VENC_DT") <= Today Then
                lAkzeptieren = False
            End If
            ' This step applies the client filter only. Salesperson and overdue-only settings do
            ' not apply to cheque rows.
            If sCliCode.Text <> "" Then
                If sx_GetString("R_CLIENT") <> Mid(sCliCode.Text, 1, 8) Then
                    lAkzeptieren = False
                End If
            End If
            If lAkzeptieren = True Then
                Dim mClient As String = sx_GetString("R_CLIENT")
                Dim mName As String = sx_GetString("R_NAME")
                mNumber = sx_GetString("R_RECNUM")
                Dim mSchedDt As Date
                If Mid(sx_GetString("R_VENC_DT"), 1, 1) = Space(1) Then
                    mSchedDt = mNodate
                Else
                    mSchedDt = xx_GetDateString("R_VENC_DT")
                End If
                Dim mValue As Double = sx_GetDouble("R_VALUE")

                sx_Select(nTmp)
                sx_AppendBlank()
                sx_PutString("TYPE", "P")
                sx_PutString("CLIENT", mClient)
                sx_PutString("NAME", mName)
                sx_PutString("NUMBER", mNumber)
                ' Both DATE and SCHED_DT hold the cheque's due date, and a blank due date becomes
                ' mNodate.
                sx_PutDateString("DATE", mSchedDt)
                sx_PutDateString("SCHED_DT", mSchedDt)
                ' Here MONTH uses the same yyyy/MM form as invoice rows.
                Dim mMonth As String
                If mSchedDt.Month < 10 Then
                    mMonth = mSchedDt.Year & "/0" & mSchedDt.Month
                Else
                    mMonth = mSchedDt.Year & "/" & mSchedDt.Month
                End If
                sx_PutString("MONTH", mMonth)
                sx_PutString("SCHED_MTH", mMonth)
                sx_PutDouble("PAY_DAYS", 0)
                sx_PutString("SALESMAN", "")
                sx_PutString("DEPT", "")
                sx_PutString("CLASS", "")
                sx_PutDouble("VALUE", mValue)
                sx_PutDouble("Received", 0)
                sx_PutDouble("OVERDUE", 0)
                Dim mOutstand As Double
                mOutstand = mValue
                sx_PutDouble("OUTSTANDG", mOutstand)
                ' Cheques are always reported as current, with the full value outstanding in
                ' VALUEA.
                sx_PutString("STATUS", "A - Current")
                sx_PutDouble("VALUEA", mOutstand)
                sx_Commit()
            End If

            ' Back to the receipts file so the skip advances to the next cheque.
            sx_Select(nReceivs)
            sx_Skip(1)
        Loop
        sx_CloseAll()


    End Function

    ''' <summary>
    ''' Index 1 shows the track bar and resets the flat term to 60 days each time it is chosen.
    ''' Index 0 hides the bar, and mDays is then ignored.
    ''' </summary>
    Private Sub sPrazo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPrazo.ValueChanged

        If sPrazo.CheckedIndex = 0 Then
            TrackBar1.Visible = False
        ElseIf sPrazo.CheckedIndex = 1 Then
            TrackBar1.Visible = True
            TrackBar1.Value = 60
            mDays = 60

        End If
        Label3.Refresh()

    End Sub

    ''' <summary>
    ''' Keeps mDays in step with the slider and shows the current value in the tooltip, for example
    ''' "75  days".
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        mDays = TrackBar1.Value
        ToolTip1.SetToolTip(TrackBar1, mDays & "  days")
    End Sub

End Class
