' Builds a units-sold commission table per salesperson and product family, then opens a report
' viewer on it. On load the form fills the salesperson grid and sets default filters, dates and
' the tier text. Print first recreates the temporary table and its VEND+FAM index (xCriaTempFile).
' It then runs xExtraiDados, which walks the invoices from the start date, keeps those passing the
' salesperson, document-type and status filters, and adds their line quantities per family into
' one row per salesperson and family. xCalculaComissoes then splits each total into four quantity
' tiers with per-unit amounts. The steps share w_file and lCancel and must run in that order,
' since each reopens the table the previous one wrote.
Imports System.Threading
Imports Apollo.ApolloAPI

Public Class PCFMAP_155_Unidades_por_Salesperson
    ''' <summary>
    ''' Base path of the temporary table, without extension; set in btnPrint_Click and reopened by
    ''' name in both the extraction and the commission step.
    ''' </summary>
    Dim w_file As String
    Dim mLoaded As Boolean = False
    ''' <summary>
    ''' Start holds the Timer seconds when extraction begins; TotalTime is the elapsed seconds shown
    ''' in the closing summary message.
    ''' </summary>
    Dim Start As Double
    Dim Finish As Double
    Dim TotalTime As Double
    Dim t As Thread
    ''' <summary>
    ''' Set by Cancel and tested on every invoice in the extraction loop, so a click handled during
    ''' DoEvents stops the scan and suppresses the report.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_155_Unidades_por_Salesperson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim w_rc, w_order, sx_rc As Object

        w_rc = XUSE(fPCFVEN, "SHARE")
        ' Orders the salesperson table by PCFVEN1, so the grid rows follow that index.
        sx_rc = sx_SetOrder(sx_TagArea("PCFVEN1"))

        '*************************************************************** Vendedores
        sVend.AllHeaderCaptions = "Cod;Salesperson" 'store vend names in field A_name
        Dim sx_recs = sx_RecCount()
        sVend.MaxVisible = sx_recs
        sx_GoTop()
        Dim i = 0
        ' The code treats sx_Eof as 0 while on a record and -1 past the end; i tracks the rows
        ' added so each code and name lands in its own row.
        While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(i, 0) = sx_GetString("A_CODE")
            sVend.ItemText(i, 1) = sx_GetString("A_NAME")
            i += 1
            sx_Skip(1)
        End While
        sx_Close()
        sInv.Checked = True
        sNC.Checked = True

        sPend.Checked = True
        sClosed.Checked = True


        ' Extraction looks for each line's two-character product prefix inside this text with
        ' InStr, so "MT,SP" keeps prefixes MT and SP; editing it changes which families are
        ' counted.
        sFam.Text = "MT,SP"
        sReportNm.Text = "Comissões por Unidades Vendidas"

        '****************************************************************************
        '*    Mensagem de inicio                                                    *
        '****************************************************************************
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        ' Defaults the range to the first day of the current month through today.
        sDateTo.Value = Today

        mMsg = "Mapa especial de Comissões por Quantidade Vendida para Pelrolio, Lda."
        ' These tier limits and amounts repeat the constants written in xCalculaComissoes; a
        ' change there needs this text changed too.
        mMsg = mMsg & vbCrLf & vbCrLf & "Família MT: 0-4 = 0.00€; 5-6 = 125.00€; 7-9 = 150.00€;mais de 9 = 175.00€"
        mMsg = mMsg & vbCrLf & vbCrLf & "Família SP: 0-4 = 0.00€; 5-6 = 100.00€; 7-9 = 120.00€;mais de 9 = 130.00€"

        Label3.Text = mMsg

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is set before Dispose so an extraction loop still running exits at its next
        ' DoEvents.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Disabled first because DoEvents in the extraction loop would otherwise let a second
        ' click start another run.
        btnPrint.Enabled = False
        Gauge2.Visible = True
        mPrtFilter = ""
        mRepName = Trim(sReportNm.Text)


        '….nome do ficheiro temporário
        w_file = mTempFolder & "T0000155"
        ' The table must exist with its TmpCdx1 tag before xExtraiDados opens it.
        xCriaTempFile(w_file)

        '==================================================================== Extraccao 
        If xExtraiDados() Then
            btnPrint.Enabled = False
            ' On cancel, xExtraiDados leaves through Exit Function with no value set, which tests
            ' False, so only the ElseIf is reached and the button stays off.
            If Not lCancel Then
                '==================================================================== Preparacao do report
                mReport = mPath8 & "CR_PCF155.rpt"
                mSubRep = ""
                mPrtFilter = ""

                mChangeSeq = True ' Changes order for ONE report and reset sort order of report in recordnumber sequence
                mSelectedSort = ""

                Me.Cursor = Cursors.Default
                ' A missing report file re-enables Print so the user can retry without reopening
                ' the form.
                If Not System.IO.File.Exists(mReport) Then
                    MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
                    btnPrint.Enabled = True
                Else
                    Me.Dispose()
                    Dim fCRPrint As CRPrint
                    fCRPrint = New CRPrint
                    fCRPrint.ShowDialog()
                    fCRPrint.Dispose()
                End If
            End If
        ElseIf Not lCancel Then
            ' Reached when no invoice falls in the range, so the user can change the dates and
            ' print again.
            btnPrint.Enabled = True
        End If
    End Sub

    Function xCriaTempFile(ByRef w_file As String)

        Dim w_reccount As Integer

        ' File.Delete does not fail when the file is absent, so a first run with no old table
        ' works.
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_file_cdx As String = w_file & ".CDX"
        System.IO.File.Delete(w_file_cdx)

        w_reccount = 16

        Dim w_rc = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_reccount)
        ' VEND is four characters to match the padded salesperson code, FAM holds the
        ' two-character product prefix, and the G, Q and C groups get tier labels, units and
        ' per-unit amounts from xCalculaComissoes.
        sx_CreateField("VEND", "C", 4)
        sx_CreateField("VENDNM", "C", 40)
        sx_CreateField("FAM", "C", 5)
        sx_CreateField("QUANT", "N", 5, 0)
        sx_CreateField("G1", "C", 10)
        sx_CreateField("Q1", "N", 8, 2)
        sx_CreateField("C1", "N", 8, 2)
        sx_CreateField("G2", "C", 10)
        sx_CreateField("Q2", "N", 8, 2)
        sx_CreateField("C2", "N", 8, 2)
        sx_CreateField("G3", "C", 10)
        sx_CreateField("Q3", "N", 8, 2)
        sx_CreateField("C3", "N", 8, 2)
        sx_CreateField("G4", "C", 10)
        sx_CreateField("Q4", "N", 8, 2)
        sx_CreateField("C4", "N", 8, 2)
        sx_CreateExec()
        sx_Close()

        '======================================================================= Prepara e abre o ficheiro definitivo p/ escrita
        w_rc = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The VEND+FAM key lets extraction seek mVend & w_prod, for example "0012MT", to find the
        ' running row for that pair.
        w_rc = sx_IndexTag(w_file_cdx, "TmpCdx1", "VEND+FAM")
        sx_Close()

    End Function

    ''' <summary>
    ''' Scan invoices and credit notes in the date range and sum the selected families' units per
    ''' salesperson into the temp table. Returns False when no invoice falls in the date range.
    ''' </summary>
    Function xExtraiDados()
        Dim w_DateFrom, w_DateTo As String
        w_DateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        w_DateTo = Format(sDateTo.Value, "yyyyMMdd")
        Dim w_StsFilter As String = ""
        Dim w_DocTypes As String = ""
        Dim w_rec_rct As Object

        ' Collects the allowed F_STATUS letters; with both boxes cleared the string is empty,
        ' InStr returns 0 and every document is rejected.
        If sPend.Checked Then
            w_StsFilter = w_StsFilter & "B"
        End If
        If sClosed.Checked Then
            w_StsFilter = w_StsFilter & "C"
        End If

        ' Same scheme for document types: F for invoices, C for credit notes; with neither checked
        ' nothing passes.
        If sInv.Checked Then
            w_DocTypes = "F"
        End If
        If sNC.Checked Then
            w_DocTypes = w_DocTypes & "C"
        End If

        '…inicializa timer
        Dim vCountRecs As Object
        Start = DateAndTime.Timer

        '======================================================================= Lê registo de facturas
        Dim w_area_FCT = XUSE(fPCFFCT, "SHARE")
        Dim w_rc = sx_SetOrder(sx_TagArea("PCFFCT3"))
        '…Salvaguarda o numero de registos a processar p/ mostrar na % box
        vCountRecs = sx_RecCount()
        ' Soft seek makes a date with no exact key land on the next later invoice instead of at
        ' EOF.
        sx_SetSoftSeek(-1)
        sx_Seek(Format(sDateTo.Value, "yyyyMMdd"))
        Dim w_rec_end As Object
        ' When the end-date seek runs past the end, the record count stands in for the end
        ' position.
        If sx_Eof() = -1 Then
            w_rec_end = sx_RecCount()
        Else
            w_rec_end = sx_RecNo()
        End If

        sx_Seek(Format(sDateFrom.Value, "yyyyMMdd"))
        ' EOF here means no invoice dated on or after the start date; a first invoice dated after the
        ' end date means none in the period (the loop tests the date only from the second one).
        If sx_Eof() = -1 OrElse CDate(xx_GetDateString("F_INV_DT")) > CDate(sDateTo.Value) Then
            sx_SetSoftSeek(0)
            MsgBox("No transactions for the selected dates")
            sx_Close()
            Return False
        End If
        sx_SetSoftSeek(0)
        '…calculo do número de iterações
        vCountRecs = CInt((vCountRecs - w_rec_end) / 4)    '…Cada registo é analisado 4 vezes 

        '----------------------------------------------------------------------- Cria objecto de vendedor
        Dim w_area_VEN = XUSE(fPCFVEN, "SHARE")
        Dim w_rc_VEN = sx_SetOrder(sx_TagArea("PCFVEN1"))

        '----------------------------------------------------------------------- Cria objecto de movimentos
        Dim w_area_MOV = XUSE(fPCFMOV, "SHARE")
        Dim w_rc_MOV = sx_SetOrder(sx_TagArea("PCFMOVA"))

        '----------------------------------------------------------------------- Cria objecto de trabalho
        Dim w_area_sort = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        w_rc_VEN = sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' The invoice area is reselected because the loop reads whatever area is current, and it
        ' keeps the position found by the start-date seek.
        sx_Select(w_area_FCT)

        Dim iCount = 0
        Dim iCountT = 0
        Dim iCountS = 0

        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        ' The pointer gets iCount/10 on every tenth invoice; when iCount reaches 510 it shows 51
        ' and the count restarts, so the gauge wraps rather than tracking real progress.
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = 50

        While sx_Eof() = 0
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                Exit Function
            End If


            iCount += 1
            iCountT += 1
            If iCount Mod 10 = 0 Then
                Gauge2.LinearGauges("Default").Pointers("Default").Value = CInt(iCount / 10)
                Gauge2.Refresh()
                If CInt((iCount / 10)) > 50 Then iCount = 0
            End If
            '…vai buscar a facturasDIC
            mDocTp = sx_GetString("F_TYPE")
            mNumber = sx_GetString("F_NUMBER")

            ' A date whose first character is a space becomes mNodate instead of being parsed.
            Dim w_date As Date = IIf(Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1), mNodate, CDate(xx_GetDateString("F_INV_DT")))
            Dim w_period = IIf(w_date.Month < 10, w_date.Year & "/0" & w_date.Month, w_date.Year & "/" & w_date.Month)
            mStatus = sx_GetString("F_STATUS")
            mVend = sx_GetString("F_VEND")
            ' An empty salesperson code becomes "S/VE", which later receives the no-code label.
            If Len(Trim(mVend)) = 0 Then mVend = "S/VE"
            '….Valida do documento válido
            Dim w_ok = True

            If sVend.EditText <> "" Then
                ' The typed code is trimmed, padded and cut to four characters to compare with
                ' F_VEND; "12" becomes "12  ".
                If mVend <> Mid(Trim(sVend.EditText) + Space(4), 1, 4) Then
                    w_ok = False
                End If
            End If

            ' The type is checked first, and the status only when the type is allowed.
            If InStr(w_DocTypes, mDocTp) <= 0 Then
                w_ok = False
            ElseIf InStr(w_StsFilter, mStatus) <= 0 Then
                w_ok = False
            End If

            If mDocTp = "C" Then
                If sNC.Checked Then
                    If w_rec_rct = "99999999" Then
                        w_ok = False
                    End If
                Else
                    w_ok = False
                End If
            End If

            sx_Select(w_area_FCT)
            If w_ok = True Then
                '…ve se tem movimentos
                sx_Select(w_area_MOV)
                ' PCFMOVA is sought by document number, and the inner loop walks lines while
                ' A_NUMBER still equals it.
                sx_Seek(mNumber)
                Dim w_vend, w_vendnm, w_prod As String
                Dim w_total As Double
                Dim w_prd_fam As Object
                While sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                    ' The family is the first two characters of the product code.
                    w_prod = Mid(sx_GetString("A_PRODUCT"), 1, 2)
                    If InStr(Trim(sFam.Text), w_prod) > 0 Then

                        mQuant = sx_GetDouble("A_QUANT")
                        ' Credit-note units are negated so they reduce the salesperson's total.
                        If mDocTp = "C" Then mQuant = mQuant * -1

                        iCountS += 1

                        sx_Select(w_area_sort)
                        sx_Seek(mVend & w_prod)
                        ' sx_Found = 0 means no row yet for this salesperson and family, so a new
                        ' one is appended with the first quantity.
                        If sx_Found = 0 Then
                            '………………………………………………………………………………lê vendedores
                            sx_Select(w_area_VEN)
                            ' Looks up the name by code; a miss gives the no-code label for "S/VE"
                            ' and the unknown label otherwise.
                            sx_Seek(mVend)
                            If sx_Eof = 0 Then
                                w_vendnm = sx_GetString("A_NAME")
                            Else
                                If mVend = "S/VE" Then
                                    w_vendnm = "SEM CÓDIGO DE VENDEDOR"
                                Else
                                    w_vendnm = "DESCONHECIDO"
                                End If
                            End If

                            sx_Select(w_area_sort)
                            sx_AppendBlank()
                            sx_PutString("VEND", mVend)
                            sx_PutString("VENDNM", w_vendnm)
                            sx_PutString("FAM", w_prod) 'família do produto
                            sx_PutDouble("VALOR", w_total)
                            sx_PutDouble("QUANT", mQuant)
                            sx_Commit()
                        Else

                            ' Existing row: the stored quantity is read and the new line's
                            ' quantity is added to it.
                            w_prd_fam = sx_GetDouble("QUANT")
                            Dim w_val = sx_GetDouble("Value")
                            sx_PutDouble("VALOR", w_total + w_val)
                            sx_PutDouble("QUANT", mQuant + w_prd_fam)
                            sx_Commit()
                        End If
                    End If
                    ' The lines area is reselected before skipping because the temp or salesperson
                    ' area was made current above.
                    sx_Select(w_area_MOV)
                    sx_Skip(1)
                End While


            End If

            sx_Select(w_area_FCT)
            sx_Skip(1)

            ' If the next invoice is dated after the end date, GoBottom plus Skip(1) forces EOF
            ' and ends the loop; a blank date counts as mNodate.
            If sx_Eof() = 0 Then
                Dim w_date1 As Date
                If Trim(sx_GetString("F_INV_DT")) = "" Then
                    w_date1 = mNodate
                Else
                    w_date1 = CDate(xx_GetDateString("F_INV_DT"))
                End If
                If w_date1 > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While
        sx_CloseAll()

        '…fecha os objectos dbf
        xCalculaComissoes()

        '…Termina timer
        TotalTime = DateAndTime.Timer - Start

        ' iCountT counts invoices read and iCountS the matching lines that were added.
        MsgBox("Analisou " & CStr(iCountT) & " registos, seleccionou " & CStr(iCountS) & " registos em " & CStr(Round(TotalTime, 2)) & " segundos")

        Return True

    End Function

    Function xCalculaComissoes()
        '=========================================================================================== xCalculaComissoes
        Dim w_rc = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        w_rc = sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' Rebuilds the TmpCdx1 index before walking the rows.
        sx_Reindex()
        sx_GoTop()
        While sx_Eof() = 0
            Dim w_fam As String = sx_GetString("FAM")
            Dim w_quant = sx_GetDouble("QUANT")
            sx_PutString("G1", "0-4")
            sx_PutString("G2", "5-6")
            sx_PutString("G3", "7-9")
            sx_PutString("G4", "+ de 9")
            ' Any family other than MT gets the second set of amounts.
            If Trim(w_fam) = "MT" Then

                sx_PutDouble("C1", 0)
                sx_PutDouble("C2", 125)
                sx_PutDouble("C3", 150)
                sx_PutDouble("C4", 175)
            Else

                sx_PutDouble("C1", 0)
                sx_PutDouble("C2", 100)
                sx_PutDouble("C3", 120)
                sx_PutDouble("C4", 130)
            End If
            ' Tiers hold 4, 2 and 3 units before the open tier: 12 units give Q1 4, Q2 2, Q3 3, Q4
            ' 3, summing back to 12; 8 units give 4, 2, 2, 0.
            If w_quant > 9 Then
                sx_PutDouble("Q4", w_quant - 9)
                sx_PutDouble("Q3", 3)
                sx_PutDouble("Q2", 2)
                sx_PutDouble("Q1", 4)
            End If

            If w_quant > 6 And w_quant < 10 Then
                sx_PutDouble("Q4", 0)
                sx_PutDouble("Q3", w_quant - 6)
                sx_PutDouble("Q2", 2)
                sx_PutDouble("Q1", 4)
            End If

            If w_quant > 4 And w_quant < 7 Then
                sx_PutDouble("Q4", 0)
                sx_PutDouble("Q3", 0)
                sx_PutDouble("Q2", w_quant - 4)
                sx_PutDouble("Q1", 4)
            End If

            ' Also catches zero and net-negative totals from credit notes, which go whole into Q1;
            ' fractional totals like 6.5 fall into the band above, giving Q2 2.5.
            If w_quant < 5 Then
                sx_PutDouble("Q4", 0)
                sx_PutDouble("Q3", 0)
                sx_PutDouble("Q2", 0)
                sx_PutDouble("Q1", w_quant)
            End If


            sx_Skip(1)
        End While
        sx_CloseAll()
    End Function


End Class
