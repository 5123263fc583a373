' This form lets the user pick a client (or none, for all clients) and a date or date range,
' builds a temporary FoxPro-format table, and prints it through a Crystal report.
' RobotNet.mSubFunction picks the mode: "Extrato" lists invoice-file documents, "Saldos" computes
' one balance row per client at a date, and any other value builds a running current-account
' statement. btnPrint_Click sets w_file, calls the matching xCriaTempFile or xCriaTempFile3, then
' the matching xExtraiDados function, which fills that file. After that it points RobotNet.mReport
' at the .rpt and opens CRPrint. The lCancel flag is shared between the Cancel button and the
' extraction loops, which pump messages with DoEvents so the click can reach them. sCliCode
' switches between a code list and a name list, and its width records which one it shows.
Imports Microsoft.Office.Interop
Imports Apollo.ApolloAPI

Public Class PCF574_Print_CC_Clientes

    ''' <summary>
    ''' The two widths also act as a mode flag. When sCliCode.Width equals mWid1, the combo holds
    ''' client codes. When it equals mWid2, it holds client names. CliControl_Click and
    ''' btnPrint_GotFocus test the width to tell which mode is active.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 72
    Dim mTop2 As Integer = 96
    Dim mLef As Integer = 240
    ''' <summary>
    ''' Computed once from the initial values: 312 + 240 - 104 = 448. It is the X position
    ''' CliControl moves to while the combo is widened. Changing mWid1, mWid2 or mLef later does not
    ''' recompute it.
    ''' </summary>
    Dim mRig As Integer = mWid2 + mLef - mWid1

    ''' <summary>
    ''' Path of the temporary table, without extension. btnPrint_Click sets it before calling the
    ''' create and extract functions, which read it as a field.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Client key of the group currently being scanned. Each extract loop compares records against
    ''' it to detect where a client's records end.
    ''' </summary>
    Dim mAccount As String
    ''' <summary>
    ''' Set by btnCancel_Click. The extract loops poll it after DoEvents and close every work area
    ''' when it is set. btnPrint_Click then skips the report.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Loads all client codes in PCFCLI1 order into the combo, then sets labels, default dates and
    ''' visible controls for the selected mode.
    ''' </summary>
    Private Sub PCF574_Print_CC_Clientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mKey As String

        sCliCode.Items.Clear()
        ' XUSE opens the client table shared. The following sx_ calls act on whichever work area
        ' is currently selected, so the order of open, set order and navigate matters.
        XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            mKey = sx_GetString("C_CLIENT")
            sCliCode.Items.Add(mKey)
            sx_Skip(1)
        Loop
        sx_Close()

        Me.NicePanel01.HeaderText = "Remarks"
        ' Starting at mWid1 puts the combo in code mode. CliControl_Click depends on this to
        ' decide the first toggle.
        sCliCode.Width = mWid1

        If RobotNet.mSubFunction = "Extrato" Then
            lFrom.Text = "Inicío em"
            lFrom2.Visible = True
            sDate2.Visible = True
            ' Extrato defaults to a range from January 1 of the current year to today.
            sDate1.Value = DateSerial(Today.Year, 1, 1)
            sDate2.Value = DateSerial(Today.Year, Today.Month, Today.Day)
            UltraLabel1.Text = "Extrato de Conta"
            sSaldoZero.Visible = False

            RobotNet.mMsg = "O sistema imprime uma lista de transacções, " &
                            "com inicio e fim nas datas indicadas, " &
                             "usando como base o ficheiro de Invoices, Credit Notes e Debit Notes (PCFFCT)."

            Me.Label01.Text = RobotNet.mMsg

        ElseIf RobotNet.mSubFunction = "Saldos" Then
            ' Saldos needs only one cut-off date, so the second date picker and its label are
            ' hidden.
            lFrom.Text = "Saldo em"
            lFrom2.Visible = False
            sDate2.Visible = False
            sDate1.Value = DateSerial(Today.Year, Today.Month, Today.Day)
            UltraLabel1.Text = "List of Saldos"
            sSaldoZero.Visible = False

            RobotNet.mMsg = "O sistema determina o Saldo de cada cliente, na data indicada, " &
                             "usando como base o ficheiro de Contas Correntes (PCFCUR)."

            Me.Label01.Text = RobotNet.mMsg

        Else
            ' Any other sub function gets the current-account statement. sSaldoZero is shown and
            ' checked by default, and xExtraiDados3 uses it to drop clients whose closing balance
            ' rounds to zero.
            lFrom2.Visible = True
            sDate2.Visible = True
            sDate1.Value = DateSerial(Today.Year, 1, 1)
            sDate2.Value = DateSerial(Today.Year, Today.Month, Today.Day)
            UltraLabel1.Text = "Conta Corrente"
            sSaldoZero.Visible = True
            sSaldoZero.Checked = True

            RobotNet.mMsg = "O sistema imprime uma lista das entradas na Conta Corrente de cada cliente, " &
                            "com início e fim nas datas indicadas, " &
                             "usando como base o ficheiro de Contas Correntes (PCFCUR)."

            RobotNet.mMsg = RobotNet.mMsg + vbNewLine + vbNewLine + "O sistema analisa em seguida o ficheiro de Invoices " &
                            "e compara o Valor Pago que é registado no cabeçalho de cada factura " &
                            "com o saldo proveniente do Accounts Receivals."

            RobotNet.mMsg = RobotNet.mMsg + vbNewLine + vbNewLine + "Se existirem diferenças elas são assinaladas."

            Me.Label01.Text = RobotNet.mMsg
        End If

        ' Hidden here. Only xExtraiDados2 shows it.
        lExtract.Visible = False

    End Sub
    ''' <summary>
    ''' lCancel is set before Dispose so an extraction loop still running can see the flag at its
    ''' next DoEvents check and stop.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Order per mode: create the empty temp table, set the report title, extract, then choose the
    ''' .rpt path. Extrato and Saldos share the file T0000574 and the 14-field layout. The statement
    ''' mode uses T0000CCF and the 12-field layout.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        '----------------------------
        ' POSICIONAMENTO
        '---------------------------

        sCliCode.Width = mWid1

        If RobotNet.mSubFunction = "Extrato" Then
            w_file = RobotNet.mTempFolder & "T0000574"
            xCriaTempFile(w_file)

            ' A blank client code means every client is extracted, and the title says so.
            If Trim(sCliCode.Text) = "" Then
                RobotNet.mRepName = "Current Account Extract " & sDate1.Text & " and " & sDate2.Text & " (all clients)"
            Else
                RobotNet.mRepName = "Current Account Extract " & sDate1.Text & " and " & sDate2.Text & " for Client " & sCliCode.Text
            End If

            ' Extraction runs before the report path is set. A cancel inside it leaves lCancel
            ' True, which the check below catches.
            xExtraiDados1()
            RobotNet.mReport = RobotNet.mPath8 & "CR_PCF574A.rpt"

        ElseIf RobotNet.mSubFunction = "Saldos" Then

            w_file = RobotNet.mTempFolder & "T0000574"
            xCriaTempFile(w_file)

            RobotNet.mRepName = "Saldos de Clientes em " & sDate1.Text

            xExtraiDados2()

            RobotNet.mReport = RobotNet.mPath8 & "CR_PCF574B.rpt"

        Else

            w_file = RobotNet.mTempFolder & "T0000CCF"
            xCriaTempFile3(w_file)

            RobotNet.mRepName = "Conta Corrente de Cliente"
            xExtraiDados3()

            RobotNet.mReport = RobotNet.mPath8 & "CR_PCFCCC.rpt"

        End If
        ' After a cancel the temp table stays partly filled and no report is shown.
        If lCancel = True Then
            Exit Sub
        End If

        ' Clears sub-report, filter and sort settings left in the shared RobotNet fields, so they
        ' do not carry over into this report.
        RobotNet.mSubRep = ""
        RobotNet.mPrtFilter = ""
        RobotNet.mChangeSeq = True
        RobotNet.mSelectedSort = ""

        Cursor = Cursors.Default
        '----------------
        If IO.File.Exists(RobotNet.mReport) = False Then
            MsgBox("Report " & RobotNet.mReport & " does not exist", vbCritical)
            Exit Sub
        End If
        Dim wrep As New CRPrint
        Dim frmView As New CRPrint
        ' CRPrint gets no arguments. The report path and title reach it only through the RobotNet
        ' fields set above. ShowDialog blocks until the viewer closes, then the form disposes
        ' itself.
        frmView.ShowDialog()
        '----------------
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Turns the name chosen in wide mode back into a client code. It puts the combo back to code
    ''' width and moves CliControl back to mLef. It then seeks the typed text in PCFCLI2, the same
    ''' tag CliControl_Click uses to list C_NAME. The C_CLIENT of the record the seek lands on
    ''' becomes the combo text and RobotNet.mCliCode.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mKey As String
        mKey = sCliCode.Text
        XUSE(RobotNet.fPCFCLI, "SHARE")

        sx_SetOrder(sx_TagArea("PCFCLI2"))
        ' Pads or cuts the key to exactly 35 characters to match the index key. A 4-character name
        ' gets 31 trailing spaces, and a 40-character name loses its last 5.
        sx_Seek(Mid(mKey & Space(35), 1, 35))
        RobotNet.mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = RobotNet.mCliCode
        sCliCode.Refresh()
    End Function

    ''' <summary>
    ''' Toggles the combo. In code mode it widens to mWid2 and moves the button to mRig (448). In
    ''' name mode it calls xPosCli to resolve the chosen name to a code and narrow back. The list is
    ''' then rebuilt for the new mode.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
        End If

        sCliCode.Items.Clear()
        XUSE(RobotNet.fPCFCLI, "SHARE")
        ' The width is read again after the toggle, so it selects the list for the new mode: codes
        ' in PCFCLI1 order, or names in PCFCLI2 order.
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
    ''' If the combo is still in name mode when Print receives focus, the name is resolved to a code
    ''' first. btnPrint_Click reads sCliCode.Text as a client code, so it needs this conversion.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' Escape disposes the form directly. Any other key is ignored.
    ''' </summary>
    Private Sub PCFL32S_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape

                Me.Dispose()
        End Select

    End Sub


    ''' <summary>
    ''' Rebuilds the Extrato/Saldos temp table from scratch. It deletes any previous DBF and CDX,
    ''' creates 14 fields, and indexes them on CLIENTE+DTOS(DATA)+TIPO so rows group by client, then
    ''' date, then type.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        ' IO.File.Delete does not throw when the file does not exist, so the first run needs no
        ' existence check.
        IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String
        w_cdx = w_file & ".CDX"
        IO.File.Delete(w_cdx)

        ' Must equal the number of sx_CreateField calls below, which is 14.
        Dim mTotFields As Integer = 14
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mTotFields)

        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("TIPO", "C", 12, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        ' MES holds year, slash and two-digit month. That is 4 + 1 + 2 = 7 characters, exactly the
        ' field width.
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("MODO", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 15, 6)
        sx_CreateField("REF", "C", 35, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("RECEBIDO", "N", 12, 2)
        sx_CreateField("BALANCO", "N", 18, 3)
        sx_CreateField("FACTURAS", "N", 18, 3)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateExec()
        sx_Close()

        ' The creation handle is closed first, then the table is reopened exclusively so the CDX
        ' tag can be built on it.
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(w_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)+TIPO", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Rebuilds the statement temp table with 12 fields. TIPO is one character because it stores
    ''' the raw C_TYPE letter, and DESCR holds the readable label. The index on CONTA+DTOS(DATA)
    ''' orders rows by account, then date, and gives xExtraiDados3 an account-prefix seek for
    ''' deletions.
    ''' </summary>
    Function xCriaTempFile3(ByRef w_file As String)

        IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String
        w_cdx = w_file & ".CDX"
        IO.File.Delete(w_cdx)

        Dim mTotFields As Integer = 12
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mTotFields)

        sx_CreateField("CONTA", "C", 8, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DESCR", "C", 20, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MODO", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 15, 6)
        sx_CreateField("DEB", "N", 18, 2)
        sx_CreateField("CRE", "N", 18, 2)
        sx_CreateField("BALANCO", "N", 18, 3)
        sx_CreateField("REF", "C", 35, 0)
        sx_CreateExec()
        sx_Close()

        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(w_cdx, "TmpCdx1", "CONTA+DTOS(DATA)", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Statement from the invoice file PCFFCT, grouped by F_CLIENT. Documents dated on or before
    ''' sDate1 are folded into one "Balance" row per client. Later documents up to sDate2 become rows
    ''' of their own. Payments that exceed a document by more than 5 are collected for a warning.
    ''' </summary>
    Function xExtraiDados1()

        ' Collects over-paid document numbers, each followed by a comma, for the closing warning.
        Dim mLastNr As String = ""


        Dim mCur As Integer
        ' Work area handle of the invoice file. Every write to the temp table is followed by
        ' sx_Select(mCur) so the next skip moves through invoices, not temp rows.
        mCur = XUSE(RobotNet.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        ' Records with this client code are filtered out of the scan.
        mFilter = "F_CLIENT <> '99999999'"
        sx_Query(mFilter)

        ' The progress bar counts in blocks of 50 records. With 1,234 records, CInt(24.68) rounds
        ' to 25, giving a maximum of 26. Record 1,200 then sets the value to 24.
        Dim mTotRec As Object = sx_RecCount()
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(mTotRec / 50) + 1

        Dim mArTmp As Integer
        ' Opens the temp table under alias "Temp" with its tag active, then reselects the invoice
        ' area to drive the scan.
        mArTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))


        sx_Select(mCur)

        ' With a client code given, the seek places the pointer on that client's first record. The
        ' check at the end of the inner loop stops the scan once the client changes.
        If Len(Trim(sCliCode.Text)) > 0 Then
            sx_Seek(Trim(sCliCode.Text))
        Else
            sx_GoTop()
        End If

        Dim mRecord As Integer = 0
        Dim mFoundSome As Boolean = False
        Dim mVal As Double
        Dim mDif As Double
        Dim mTotDif As Double = 0
        Dim mFirst As Boolean
        Dim mBalInicial As Double
        Dim mTota As Double
        Dim mInvDt2 As DateTime
        Dim mMes As String
        Dim mData As Date


        ' Outer loop runs once per client, inner loop once per record. The inner loop stops at the
        ' first record with a different F_CLIENT, so a client's records must be contiguous in
        ' PCFFCT2 order.
        Do While Not sx_Eof()
            ' DoEvents lets a Cancel click run. On cancel, every area is closed, including the
            ' temp table, and the function exits.
            System.Windows.Forms.Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", vbExclamation)
                Exit Function
            End If
            ' Per-client accumulators. mBalInicial is the signed total of documents on or before
            ' sDate1. mTota is the amount received on them. mFirst records whether the client's
            ' Balance row has been written.
            mBalInicial = 0
            mTota = 0
            mFirst = False
            mAccount = sx_GetString("F_CLIENT")

            Dim mCliName As String = sx_GetString("F_NAME")
            Label2.Text = mAccount

            Do While sx_GetString("F_CLIENT") = mAccount And Not sx_Eof()

                mRecord += 1
                If mRecord Mod 50 = 0 Then
                    UltraProgressBar1.Value = mRecord / 50
                    UltraProgressBar1.Refresh()
                End If
                Dim mOK As Boolean = True

                ' A document counts only with a non-blank number, type F, C or D, and status B or
                ' C.
                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")
                If Len(Trim(sx_GetString("F_NUMBER"))) = 0 Then
                    mOK = False
                End If


                If InStr("FCD", mType) = 0 Then
                    mOK = False
                End If
                If InStr("BC", mStatus) = 0 Then
                    mOK = False
                End If

                If mOK = True Then

                    ' Documents dated on or before sDate1 only feed the opening balance. Those
                    ' after it, up to sDate2, become rows.
                    mInvDt2 = xx_GetDateString("F_INV_DT")
                    If xx_GetDateString("F_INV_DT") <= sDate1.Value Then

                        ' Received plus proforma is compared with the net total. Example: total
                        ' 100, received 90, proforma 20 gives mVal 110 and mDif 10. Because 10 >
                        ' 5, the number is logged, mTotDif grows by 10, and mVal is capped at 100.
                        mTotLiq = sx_GetDouble("F_TOTLIQ")
                        mVal = sx_GetDouble("F_RECVD") + sx_GetDouble("F_PROFORMA")
                        mDif = mVal - mTotLiq

                        If mDif > 5 Then
                            mLastNr = mLastNr + sx_GetString("F_NUMBER") + ","
                            mVal = mTotLiq
                            mFoundSome = True
                            mTotDif = mTotDif + mDif

                        End If

                        ' Credit notes are negated only after the over-payment test, so the test
                        ' always compares against the positive total.
                        If mType = "C" Then
                            mTotLiq = mTotLiq * -1
                        End If

                        ' The opening balance is mBalInicial - mTota. Example: invoices 500 and a
                        ' credit note of 50 give 450. With 300 received, the balance is 450 - 300
                        ' = 150.
                        mBalInicial = mBalInicial + mTotLiq
                        mTota = mTota + mVal

                    ElseIf mInvDt2 <= CDate(sDate2.Value) Then


                        ' The first in-range document of a client writes the Balance row dated
                        ' sDate1 before the document's own row. This keeps the opening figure
                        ' ahead of the movements.
                        If mFirst = False Then
                            mFirst = True
                            sx_Select(mArTmp)
                            sx_AppendBlank()

                            sx_PutString("CLIENTE", mAccount)
                            sx_PutString("NOME", mCliName)
                            sx_PutString("TIPO", "Balance")
                            sx_PutString("DOCUM", "")
                            ' Months below 10 get a leading zero, so month 3 becomes "/03" and MES
                            ' always has 7 characters.
                            sx_PutDateString("DATA", sDate1.Text)

                            mData = CDate(sDate1.Text)
                            If mData.Month < 10 Then
                                mMes = mData.Year & "/0" & mData.Month
                            Else
                                mMes = mData.Year & "/" & mData.Month
                            End If
                            sx_PutString("MES", mMes)


                            sx_PutDouble("VALOR", 0)
                            sx_PutDouble("RECEBIDO", 0)
                            sx_PutDouble("BALANCO", mBalInicial - mTota)
                            ' Currency and rate are fixed here. Amounts from the invoice file are
                            ' written as they are.
                            sx_PutString("MODO", "GBP")
                            sx_PutDouble("CAMBIO", 1)
                            sx_PutString("REF", "-")

                            sx_Commit()
                            sx_Select(mCur)

                        End If

                        Dim mDes As String


                        ' Maps the type letter to a label. Any other letter is kept as it is, but
                        ' the filter above already limits types to F, C and D.
                        If mType = "F" Then

                            mDes = "Invoice"


                        ElseIf mType = "C" Then
                            mDes = "Credit Note"


                        ElseIf mType = "D" Then
                            mDes = "Debit Note"


                        Else
                            mDes = mType


                        End If

                        ' The same over-payment test and cap run again for each in-range document.
                        ' A capped mVal makes that row's BALANCO zero.
                        mNumber = sx_GetString("F_NUMBER")

                        mTotLiq = sx_GetDouble("F_TOTLIQ")
                        mVal = sx_GetDouble("F_RECVD") + sx_GetDouble("F_PROFORMA")
                        mDif = mVal - mTotLiq

                        If mDif > 5 Then
                            mFoundSome = True
                            mLastNr = mLastNr + sx_GetString("F_NUMBER") + ","
                            mVal = mTotLiq
                            mTotDif = mTotDif + mDif

                        End If

                        If mType = "C" Then
                            mTotLiq = mTotLiq * -1
                        End If

                        sx_Select(mArTmp)
                        sx_AppendBlank()

                        sx_PutString("CLIENTE", mAccount)
                        sx_PutString("NOME", mCliName)
                        sx_PutString("TIPO", mDes)
                        sx_PutString("DOCUM", mNumber)
                        sx_PutDateString("DATA", mInvDt2)

                        If mInvDt2.Month < 10 Then
                            mMes = mInvDt2.Year & "/0" & mInvDt2.Month
                        Else
                            mMes = mInvDt2.Year & "/" & mInvDt2.Month
                        End If
                        sx_PutString("MES", mMes)

                        sx_PutDouble("VALOR", mTotLiq)
                        sx_PutDouble("RECEBIDO", mVal)
                        ' Row balance is value minus received. A credit note of 50 with nothing
                        ' received gives -50.
                        sx_PutDouble("BALANCO", mTotLiq - mVal)
                        sx_PutString("MODO", "GBP")
                        sx_PutDouble("CAMBIO", 1)
                        sx_PutString("REF", "")
                        sx_Commit()
                    End If

                    ' Both branches end with the invoice area selected, so the skip below advances
                    ' the invoice file.
                    sx_Select(mCur)
                End If



                ' After moving on, a next record dated past sDate2 means the rest of the client's
                ' records are skipped. This relies on records within a client being in date order.
                sx_Skip(1)

                If sx_Eof() = 0 Then
                    ' A date field whose first character is a space is treated as empty and mapped
                    ' to mNodate.
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        mInvDt2 = mNodate
                    Else
                        mInvDt2 = xx_GetDateString("F_INV_DT")
                    End If
                    If mInvDt2 > CDate(sDate2.Value) Then

                        Do While sx_GetString("F_CLIENT") = mAccount And sx_Eof() = 0
                            sx_Skip(1)
                        Loop
                    End If
                End If
                ' In single-client mode, reaching another client forces Eof with GoBottom and
                ' Skip(1), which ends both loops.
                If Len(Trim(sCliCode.Text)) > 0 Then
                    If sx_GetString("F_CLIENT") <> sCliCode.Value Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If
            Loop


            ' A client with no document in the range still gets a Balance row dated sDate1 when
            ' its earlier documents leave a non-zero difference. This row uses DOCUM "-" instead
            ' of the empty DOCUM used above.
            If mTota - mBalInicial <> 0 And mFirst = False Then
                If (mBalInicial - mTota) < 1 Or (mBalInicial - mTota) > 1 Then
                    mFirst = True
                    sx_Select(mArTmp)
                    sx_AppendBlank()

                    sx_PutString("CLIENTE", mAccount)
                    sx_PutString("NOME", mCliName)
                    sx_PutString("TIPO", "Balance")
                    sx_PutString("DOCUM", "-")
                    sx_PutDateString("DATA", sDate1.Text)

                    mData = CDate(sDate1.Text)
                    If mData.Month < 10 Then
                        mMes = mData.Year & "/0" & mData.Month
                    Else
                        mMes = mData.Year & "/" & mData.Month
                    End If

                    sx_PutString("MES", mMes)

                    sx_PutDouble("VALOR", 0)
                    sx_PutDouble("RECEBIDO", 0)
                    sx_PutDouble("BALANCO", mBalInicial - mTota)
                    sx_PutString("MODO", "GBP")
                    sx_PutDouble("CAMBIO", 1)
                    sx_PutString("REF", "-")

                    sx_Commit()
                    sx_Select(mCur)

                End If




            End If


        Loop

        sx_Select(mArTmp)
        sx_RecCount()
        ' Closes every open area, including the temp table, so the report can read the finished
        ' file.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()


        ' The warning lists the logged numbers and the total excess, formatted with thousands
        ' separators. For example, 1234.5 shows as 1,234.50.
        If mFoundSome = True Then
            MsgBox("Warning: foram detectados pagamentos superiores ao valor da factura nos seguintes documentos" & vbNewLine & mLastNr & " num total de " & vbNewLine & (Format(mTotDif, "###,##0.00")), MsgBoxStyle.Information)
        End If
    End Function

    ''' <summary>
    ''' Builds one row per client for the Saldos report. VALOR is the signed sum of current-account
    ''' entries up to sDate1. FACTURAS is what was still owed on qualifying invoices at that date,
    ''' with receipts dated after sDate1 added back from PCFRPG.
    ''' </summary>
    Function xExtraiDados2()

        ' The cut-off is kept as a yyyyMMdd string so it can be compared with DTOS results.
        ' Fixed-width digit strings sort the same way as the dates they encode.
        Dim mData As Object = Format(sDate1.Value, "yyyyMMdd")
        Dim mMoeda As Object
        Dim mRef As Object
        Dim mEntryDate As DateTime

        lExtract.Visible = True
        lExtract.Refresh()


        Dim mCliCur As Integer
        ' Five areas are open at once: current accounts (which drive the scan), clients, temp,
        ' invoices and receipts. Each sx_SetOrder applies to the area opened just before it, so a
        ' block cannot be moved without its order call.
        mCliCur = XUSE(RobotNet.fPCFCUR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCUR1"))
        ' Blank client codes are filtered out as well as the '99999999' code.
        mFilter = "C_CLIENT <> '99999999' .AND. C_CLIENT <> SPACE(8)"
        sx_Query(mFilter)
        Dim mTotCur As Object
        mTotCur = sx_RecCount()

        Dim mCliFile As Integer
        mCliFile = XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        Dim mArTmp As Integer
        mArTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        Dim mFct As Integer
        mFct = XUSE(RobotNet.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))

        Dim mRpg As Integer
        mRpg = XUSE(RobotNet.fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG4"))


        sx_Select(mCliCur)
        If Len(Trim(sCliCode.Text)) > 0 Then
            sx_Seek(Trim(sCliCode.Text))
        Else
            sx_GoTop()
        End If
        Dim mRecord As Integer = 0


        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(mTotCur / 50) + 1
        ' One pass per client in PCFCUR1 order. Each client is handled in two steps: its
        ' current-account entries, then its invoices.
        While sx_Eof() = False

            mAccount = sx_GetString("C_CLIENT")
            Label2.Text = mAccount

            ' The code treats Eof after the seek as "client not found". In that case the name
            ' becomes "Desconhecido: " followed by the code.
            sx_Select(mCliFile)
            sx_Seek(mAccount)
            Dim mCliName As String
            If sx_Eof() = 0 Then
                mCliName = sx_GetString("C_NAME")
            Else
                mCliName = "Desconhecido: " & mAccount
            End If

            sx_Select(mCliCur)
            Dim mBalance As Double = 0
            Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0
                System.Windows.Forms.Application.DoEvents()
                If lCancel = True Then
                    sx_CloseAll()
                    MsgBox("Interrupted by the Operator", vbExclamation)
                    Exit Function
                End If
                mRecord += 1
                If mRecord Mod 50 = 0 Then
                    UltraProgressBar1.Value = mRecord / 50
                    UltraProgressBar1.Refresh()
                End If

                Dim mDoc As String
                Dim mValor As Double


                ' A blank first character means no entry date, and xNodate is used.
                If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                    mEntryDate = xNodate
                Else
                    mEntryDate = xx_GetDateString("C_ENTRY_DT")
                End If

                ' Only entries on or before the cut-off are added. Later ones are skipped by the
                ' date check after the skip.
                If mEntryDate <= CDate(sDate1.Value) Then
                    mDoc = sx_GetString("C_DOCUM")


                    mMoeda = sx_GetString("C_MODO")
                    mCambio = sx_GetString("C_CAMBIO")
                    mRef = sx_GetString("C_REF")
                    mType = sx_GetString("C_TYPE")


                    ' Non-GBP values are converted with C_CAMBIO and rounded to 2 places. For
                    ' example, 100.00 at a rate of 1.25 becomes 125.00.
                    If mMoeda = "GBP" Then
                        mValor = Round(sx_GetDouble("C_VALUE"), 2)
                    Else
                        mValor = Round(sx_GetDouble("C_VALUE") * mCambio, 2)
                    End If

                    ' Types R, P, C, Y, L and N lower the balance. F, D, X, V, M and B raise it.
                    ' Any other letter shows a message and is left out of the total. Example: an
                    ' invoice of 200 and a payment of 150 leave 50.
                    If InStr("RPCYLN", mType) > 0 Then
                        mBalance = mBalance - mValor
                    ElseIf InStr("FDXVM", mType) > 0 Then
                        mBalance = mBalance + mValor

                    ElseIf mType = "B" Then
                        mBalance = mBalance + mValor


                    Else
                        MsgBox(mAccount & " Tipo invalid " & mType, vbCritical)
                    End If


                End If
                ' Once the next entry is after sDate1, the client's remaining entries are skipped.
                ' This relies on entries for a client being in date order.
                sx_Skip(1)

                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                        mEntryDate = mNodate
                    Else
                        mEntryDate = xx_GetDateString("C_ENTRY_DT")
                    End If
                    If mEntryDate > CDate(sDate1.Value) Then
                        Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0
                            sx_Skip(1)

                        Loop
                    End If
                End If

                ' In single-client mode, a change of client forces Eof so the outer loop ends
                ' after this client.
                If Len(Trim(sCliCode.Text)) > 0 Then
                    If sx_GetString("C_CLIENT") <> sCliCode.Value Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If
            Loop

            ' Sum of amounts still open on this client's qualifying invoices at the cut-off date.
            Dim mTotDoc As Double = 0

            sx_Select(mFct)
            sx_Seek(mAccount)
            Dim mTotLiq As Double
            Dim mSaldo As Double

            Dim mTotVal As Double
            Dim mTotRec As Double
            Do While sx_GetString("F_CLIENT") = mAccount And Not sx_Eof()
                System.Windows.Forms.Application.DoEvents()
                If lCancel = True Then
                    sx_CloseAll()
                    MsgBox("Interrupted by the Operator", vbExclamation)
                    Exit Function
                End If
                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    mEntryDate = mNodate
                Else
                    mEntryDate = xx_GetDateString("F_INV_DT")
                End If
                Dim mOk As Boolean = True
                ' The same document filter as Extrato: status B or C, type F, C or D. Documents
                ' dated after the cut-off are also excluded.
                If mStatus <> "B" And mStatus <> "C" Then
                    mOk = False
                End If
                If mType <> "F" And mType <> "C" And mType <> "D" Then
                    mOk = False

                End If


                If DTOS(mEntryDate) > mData Then
                    mOk = False
                End If

                If mOk = True Then
                    mNumber = sx_GetString("F_NUMBER")
                    ' The name from the invoice replaces the one found in the client file. It is
                    ' the name written to the row if any invoice qualifies.
                    mCliName = sx_GetString("F_NAME")
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                    mTotVal = sx_GetDouble("F_RECVD")


                    If mType = "C" Then
                        mTotLiq = mTotLiq * -1
                    End If

                    mTotRec = 0

                    ' Receipts are looked up by document number in PCFRPG4. Only receipts dated
                    ' after the cut-off are summed, because money received later was still owed at
                    ' that date.
                    sx_Select(mRpg)
                    sx_Seek(mNumber)

                    Do While sx_GetString("R_DOCUM") = mNumber And Not sx_Eof()
                        If DTOS(xx_GetDateString("R_DATE")) > mData Then

                            mTotRec += sx_GetDouble("R_AMOUNT")
                        End If

                        sx_Skip(1)
                    Loop

                    sx_Select(mFct)

                    ' Example: total 1000 and F_RECVD 800, with 300 of that received after the
                    ' cut-off, gives 1000 - 800 + 300 = 500 owed at the date.
                    mSaldo = (mTotLiq - mTotVal) + mTotRec

                    mTotDoc += mSaldo

                End If
                ' When the next invoice is after sDate1, GoBottom and Skip(1) put the invoice area
                ' at Eof and end this client's invoice loop. The next client is reached again by a
                ' fresh seek.
                sx_Skip(1)
                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        mEntryDate = mNodate
                    Else
                        mEntryDate = xx_GetDateString("F_INV_DT")
                    End If
                    If mEntryDate > CDate(sDate1.Value) Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If


            Loop

            Dim mOk2 As Boolean = True


            ' A client is left out only when both figures lie strictly between -1 and 1. Balances
            ' of 0.40 and -0.80 are dropped, while 1.00 is kept.
            If mBalance > -1 And mBalance < 1 And mTotDoc > -1 And mTotDoc < 1 Then
                mOk2 = False
            End If


            If mOk2 = True Then
                sx_Select(mArTmp)
                sx_AppendBlank()

                sx_PutString("CLIENTE", mAccount)
                sx_PutString("NOME", mCliName)
                sx_PutString("TIPO", Space(1))
                sx_PutString("DOCUM", Space(1))
                ' DATA and MES take whatever date mEntryDate last held, which is the last date
                ' read by the loops above.
                sx_PutDateString("DATA", mEntryDate)
                Dim mMes As String
                If mEntryDate.Month < 10 Then
                    mMes = mEntryDate.Year & "/0" & mEntryDate.Month
                Else
                    mMes = mEntryDate.Year & "/" & mEntryDate.Month
                End If
                sx_PutString("MES", mMes)

                ' MODO, CAMBIO and REF come from the last current-account entry read into those
                ' variables. SIT is "B" for a positive balance and "C" for zero or negative.
                sx_PutDouble("VALOR", mBalance)
                sx_PutString("MODO", mMoeda)
                sx_PutDouble("CAMBIO", mCambio)
                sx_PutString("REF", mRef)
                sx_PutDouble("FACTURAS", mTotDoc)
                If mBalance > 0 Then
                    sx_PutString("SIT", "B")
                Else
                    sx_PutString("SIT", "C")
                End If
                sx_Select(mCliCur)
            End If
            ' Reselects the current-account area so the While test and reads continue on the
            ' driving file.
            sx_Select(mCliCur)
        End While
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function
    ''' <summary>
    ''' Builds the current-account statement. For each client, entries before sDate1 are folded into
    ''' an opening balance. Entries from sDate1 to sDate2 become rows with a running BALANCO,
    ''' preceded by a "Starting Balance" row. Clients with no entry in range get a single "Initial
    ''' Balance" row. When sSaldoZero is checked, clients whose closing balance rounds to zero are
    ''' deleted. The table is packed at the end.
    ''' </summary>
    Function xExtraiDados3()

        Dim mModo As String
        Dim mDes As String

        Dim mCliCur As Integer
        mCliCur = XUSE(RobotNet.fPCFCUR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCUR1"))
        mFilter = "C_CLIENT <> '99999999' .AND. C_CLIENT <> SPACE(8)"
        sx_Query(mFilter)
        Dim mTotCur As Object
        mTotCur = sx_RecCount()

        Dim mCliFile As Integer
        mCliFile = XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        Dim mArTmp As Integer
        ' No order is set on the temp area here. TmpCdx1 is selected only when zero-balance rows
        ' are deleted.
        mArTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)


        sx_Select(mCliCur)
        If Len(Trim(sCliCode.Text)) > 0 Then
            sx_Seek(Trim(sCliCode.Text))
        Else
            sx_GoTop()
        End If
        Dim mRecord As Integer = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(mTotCur / 50) + 1

        ' Here the cancel check runs once per client, not once per record as in the other extract
        ' functions.
        Do While sx_Eof() = 0
            System.Windows.Forms.Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", vbExclamation)
                Exit Function
            End If
            mAccount = sx_GetString("C_CLIENT")

            sx_Select(mCliFile)
            sx_Seek(mAccount)
            Dim mCliName As String
            If sx_Eof() = 0 Then
                mCliName = sx_GetString("C_NAME")
            Else
                mCliName = ""
            End If

            sx_Select(mCliCur)
            ' mTotDoc counts the rows written for the client, not an amount.
            Dim mTotDoc As Double = 0
            Dim mFirst As Boolean = False
            Dim mHead As Boolean = False
            Dim mBalance As Double = 0
            Dim mBalInicial As Double = 0
            Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0

                mRecord += 1
                If mRecord Mod 50 = 0 Then
                    UltraProgressBar1.Value = mRecord / 50
                    UltraProgressBar1.Refresh()
                End If


                mType = sx_GetString("C_TYPE")
                Dim mDocum As String = sx_GetString("C_DOCUM")
                mModo = sx_GetString("C_MODO")
                mCambio = sx_GetDouble("C_CAMBIO")
                ' Every value is multiplied by C_CAMBIO, GBP included, and not rounded. For
                ' example, 100 at 1.5 gives 150.
                Dim mValue As Double = sx_GetDouble("C_VALUE") * mCambio
                Dim mRef As String = sx_GetString("C_REF")

                Dim mEntryDate As Object
                If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                    mEntryDate = xNodate
                Else
                    mEntryDate = CDate(xx_GetDateString("C_ENTRY_DT"))
                End If

                ' Entries from sDate1 to sDate2 inclusive produce rows. Earlier ones go to the
                ' else branch, which builds the opening balance. Later ones are skipped after the
                ' skip.
                If mEntryDate >= CDate(sDate1.Value) Then
                    If mEntryDate <= CDate(sDate2.Value) Then
                        ' Before the first in-range entry, the opening balance is written as a
                        ' "Starting Balance" row in DEB, even when it is negative. The running
                        ' balance then starts from it.
                        If mFirst = False Then
                            sx_Select(mArTmp)
                            sx_AppendBlank()

                            sx_PutString("CONTA", mAccount)
                            sx_PutString("NOME", mCliName)
                            sx_PutString("TIPO", "B")
                            sx_PutDouble("DEB", mBalInicial)
                            sx_PutDouble("BALANCO", mBalInicial)
                            sx_PutString("DESCR", "Starting Balance")
                            sx_PutString("DOCUM", "")
                            sx_PutDateString("DATA", sDate1.Text)
                            sx_PutString("MODO", mModo)
                            sx_PutDouble("CAMBIO", mCambio)
                            sx_PutString("REF", "-")
                            sx_Commit()
                            mBalance = mBalance + mBalInicial
                            mFirst = True
                            mTotDoc += 1
                            sx_Select(mCliCur)
                        End If

                        sx_Select(mArTmp)
                        sx_AppendBlank()
                        sx_PutString("CONTA", mAccount)
                        sx_PutString("NOME", mCliName)
                        sx_PutString("TIPO", mType)
                        ' Types F, D, X, V, B and M post to DEB and raise the running balance. P,
                        ' R, C, Y, L and N post to CRE and lower it. Example: start 100, invoice
                        ' 50 gives 150, then a payment of 120 gives 30.
                        Select Case mType


                            Case "F"

                                mDes = "Invoice"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "D"

                                mDes = "N/Debito"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "X"
                                mDes = "Ajustamento"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "V"
                                mDes = "???"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "B"
                                mDes = "Balanco Inicial"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                                mFirst = True
                            Case "M"

                                mDes = "???"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "P"
                                mDes = "Pre Datado"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue
                            Case "R"
                                mDes = "Pagamento"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue
                            Case "C"
                                mDes = "N/Credito"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue

                            Case "Y"
                                mDes = "Ajustamento"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue

                            Case "L"
                                mDes = "Letra"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue
                            Case "N"
                                mDes = "???"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue
                            ' For an unknown type a message is shown, but the row is still
                            ' appended, with neither DEB nor CRE set.
                            Case Else
                                MsgBox(mAccount & " - invalid type " & mType, vbCritical)
                        End Select

                        sx_PutString("DESCR", mDes)
                        sx_PutString("DOCUM", mDocum)
                        sx_PutDateString("DATA", mEntryDate)
                        sx_PutString("MODO", mModo)
                        sx_PutDouble("CAMBIO", mCambio)
                        sx_PutString("REF", mRef)
                        sx_Commit()
                        mTotDoc += 1
                        mHead = True

                    End If
                Else
                    ' Entries before sDate1 are not written as rows. They adjust the opening
                    ' balance with the same signs used above.
                    Select Case mType
                        Case "F"
                            mBalInicial += mValue
                        Case "D"
                            mBalInicial += mValue

                        Case "X"   ' "Fact. Outros créditos" 
                            mBalInicial += mValue
                        Case "V"
                            mBalInicial += mValue
                        Case "B"
                            mBalInicial += mValue
                        Case "M"
                            mBalInicial += mValue

                        Case "P"
                            mBalInicial -= mValue
                        Case "R"
                            mBalInicial -= mValue
                        Case "C"
                            mBalInicial -= mValue
                        Case "Y"
                            mBalInicial -= mValue
                        Case "L"
                            mBalInicial -= mValue
                        Case "N"
                            mBalInicial -= mValue
                        Case Else
                            MsgBox(mAccount & " - invalid type " & mType, vbCritical)
                    End Select
                End If

                ' The writes above leave the temp area selected, so the driving area must be
                ' reselected before skipping.
                sx_Select(mCliCur)
                sx_Skip(1)

                If sx_Eof() = 0 Then

                    If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                        mEntryDate = mNodate
                    Else
                        mEntryDate = CDate(xx_GetDateString("C_ENTRY_DT"))
                    End If
                    ' When the next entry is after sDate2, the client's remaining entries are
                    ' skipped. This relies on date order within the client.
                    If mEntryDate > CDate(sDate2.Value) Then
                        Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0
                            sx_Skip(1)
                        Loop
                    End If
                End If
                If Len(Trim(sCliCode.Text)) > 0 Then
                    If sx_GetString("C_CLIENT") <> sCliCode.Value Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If
            Loop

            ' A client with entries but none in range still gets one "Initial Balance" row holding
            ' its opening balance. Mode and rate come from the last entry read.
            If mFirst = False Then
                sx_Select(mArTmp)
                sx_AppendBlank()

                sx_PutString("CONTA", mAccount)
                sx_PutString("NOME", mCliName)
                sx_PutString("TIPO", "B")
                sx_PutDouble("DEB", mBalInicial)
                sx_PutDouble("BALANCO", mBalInicial)
                sx_PutString("DESCR", "Initial Balance")
                sx_PutString("DOCUM", "")
                sx_PutDateString("DATA", sDate1.Text)
                sx_PutString("MODO", mModo)
                sx_PutDouble("CAMBIO", mCambio)
                sx_PutString("REF", "-")
                sx_Commit()
                mBalance = mBalance + mBalInicial
                mFirst = True
                mTotDoc += 1
                sx_Select(mCliCur)
            End If

            ' Rounding to 2 places decides "zero": a closing balance of 0.004 counts as zero. The
            ' client's rows are deleted by repeatedly seeking the account and deleting. The loop
            ' ends only when the seek lands on Eof, so it relies on deleted rows being invisible
            ' to sx_Seek.
            If sSaldoZero.Checked = True And Round(mBalance, 2) = 0 Then

                sx_Select(mArTmp)
                sx_SetOrder(sx_TagArea("TmpCdx1"))
                sx_Seek(mAccount)
                Do While sx_Eof() = 0

                    sx_Delete()
                    sx_Seek(mAccount)
                Loop

                sx_Select(mCliCur)

            End If

        Loop
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' After all areas are closed, the temp table is reopened exclusively and packed, so rows
        ' marked deleted are removed before the report reads it.
        mArTmp = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Pack()
        sx_Close()

    End Function


End Class
