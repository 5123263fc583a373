' Builds a table of monthly sales per client over three years in a temporary DBF with a CDX index,
' and then opens CRPrint for the report file. Load fills the client, salesperson and client-type
' pickers. The toggle buttons switch each picker between codes and names, and xPosCli and xPosVend
' turn a chosen name back into a code. btnPrint_Click calls xCriaTempFile to rebuild the empty
' table and then xExtraiDados. That method walks the clients, sums their movements by year and
' month, and appends three rows per client. It then deletes groups below the minimum value or of
' another type. lCancel is shared by the cancel button, the extraction loop and btnPrint_Click.
Imports Apollo.ApolloAPI
Imports System.IO
Public Class PCFMAP_194_Sales_Mensais
    ''' <summary>
    ''' mWid1 is the narrow width used while a picker lists codes, and mWid2 is the wide width used
    ''' while it lists names. The toggle handlers test the width to know which mode a picker is in.
    ''' </summary>
    Dim mWid1 As Integer = 100
    Dim mWid2 As Integer = 300
    ''' <summary>
    ''' mTop1 and mTop2 are the vertical positions of the client and salesperson toggle buttons.
    ''' mLef and mRig are the x positions those buttons take in code mode and in name mode.
    ''' </summary>
    Dim mTop1 As Integer = 117
    Dim mTop2 As Integer = 141
    Dim mLef As Integer = 430
    Dim mRig As Integer = 630
    ''' <summary>
    ''' Path of the temporary table without its extension. btnPrint_Click sets it, and xCriaTempFile
    ''' and xExtraiDados add ".DBF" and ".CDX" to it or open it directly.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' The three report years, fixed when the form is created: the current year, the previous year
    ''' and the one before that. Only movements in these years are summed.
    ''' </summary>
    Dim mAno1 = Today.Year
    Dim mAno2 = Today.Year - 1
    Dim mAno3 = Today.Year - 2
    ''' <summary>
    ''' Set by the cancel button, by the extraction loop when it is interrupted, and by xExtraiDados
    ''' when no rows remain. btnPrint_Click reads it to skip the report and then clears it.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_194_Sales_Mensais_Cliente_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Call xSetToolTips()
        Me.StartPosition = FormStartPosition.CenterScreen

        ' The client list starts in code mode, in PCFCLI1 order, with 99999999 added last as the
        ' cash-sales entry.
        sCliCode.Items.Clear()
        Call XUSE(fPCFCLI, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFCLI1"))
        Call sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            Call sx_Skip(1)
        Loop
        sCliCode.Items.Add("99999999")
        Call sx_Close()

        sVendCode.Items.Clear()
        Call XUSE(fPCFVEN, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFVEN1"))
        Call sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        Call XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod" & ";" & "Type"
        ' The grid is sized to show every client-type row. Column 0 holds T_CODE, which the
        ' cleanup in xExtraiDados compares with the TIPO field.
        Dim w_num_cli As Object = sx_RecCount()
        sType.MaxVisible = w_num_cli

        Call sx_GoTop()
        Dim I As Object = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(I, 0) = sx_GetString("T_CODE")
            sType.ItemText(I, 1) = sx_GetString("T_NAME")
            I = I + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        With TipoMapa
            .CheckedIndex = 0
        End With

        Gauge2.Visible = False
        ' Index 1 is the mode in which sMapType_ValueChanged pins sDate to 31/12 of the current
        ' year, and xExtraiDados reads that date as no day cutoff.
        sMapType.CheckedIndex = 1

    End Sub


    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Gauge2.Visible = True
        btnPrint.Enabled = False
        ' The temporary table is rebuilt on every print, so rows from an earlier run never reach
        ' the report.
        w_file = mTempFolder & "T0000265"

        Call xCriaTempFile(w_file)
        Call xExtraiDados()

        ' lCancel is True here after an operator interrupt or when xExtraiDados found no rows. In
        ' that case no report is opened and the flag is cleared for the next attempt.
        If lCancel = False Then
            ' The report file, subreport name, filters, sort and title are module-level values not
            ' declared in this class. They are all set before CRPrint is created.
            mReport = mPath8 & "CR_PCF265_Sales.rpt"
            mSubRep = "SubReport1"
            mPrtFilter = ""
            mSubFilter = ""
            mChangeSeq = True
            mSelectedSort = ""
            If sType.EditText = "" Then
                mRepName = "Monthly Sales by Client"
            Else
                mRepName = "Monthly Sales by Client Type " & Trim(sType.EditText)
            End If

            Me.Cursor = Cursors.Default
            If File.Exists(mReport) = False Then
                MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The selection form is disposed before the print dialog opens, so nothing after this
            ' point may use its controls.
            Call Me.Dispose()
            Dim frmPrint As New CRPrint
            frmPrint = New CRPrint
            frmPrint.ShowDialog()
        Else
            ' The cancel button may already have disposed the form, which is why IsDisposed is
            ' checked before the button is re-enabled.
            lCancel = False
            If Not Me.IsDisposed Then btnPrint.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Turns a name chosen in name mode into a client code. It seeks the PCFCLI2 tag with the name
    ''' padded or cut to 35 characters, writes that record's C_CLIENT back into the picker, and
    ''' narrows the picker to code mode again.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim x = sCliCode.Text
        Call XUSE(fPCFCLI, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFCLI2"))
        Call sx_Seek(Mid(x & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        ' The cash-sales entry of the names list has no client record: it stands for the code 99999999.
        If x = "CAS SALES" Then mCliCode = "99999999"
        Call sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Turns a chosen salesperson name into its A_CODE with a locate expression on A_NAME. When no
    ''' record matches, the picker is left blank, and xExtraiDados treats a blank picker as no
    ''' salesperson filter.
    ''' </summary>
    Function xPosVend()
        Dim w_name As String
        VendControl.Location = New Point(mLef, mTop2)
        w_name = Trim(sVendCode.Text)
        Call XUSE(fPCFVEN, "SHARE")
        ' The name is quoted with apostrophes unless it contains one, in which case double quotes
        ' are used: O'Neil becomes A_NAME = "O'Neil".
        Dim w_quote As String = "'"
        If InStr(w_name, "'") > 0 Then
            w_quote = """"
        End If
        If sx_Locate("A_NAME = " & w_quote & w_name & w_quote, 0, False) Then
            w_name = sx_GetString("A_CODE")
        Else
            w_name = ""
        End If
        Call sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = w_name
        sVendCode.Refresh()
    End Function

    ''' <summary>
    ''' Deletes any old DBF and CDX of that name and creates the table with field_count sixteen,
    ''' matching the sixteen fields defined below. It then reopens the table exclusively to build
    ''' the TmpCdx1 tag on CLIENTE+ANO. File.Delete raises no error when the file is absent.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String) As Object
        Dim Reply As Object

        Dim nomeTemp = w_file & ".DBF"
        File.Delete(nomeTemp)

        Dim indexTemp = w_file & ".CDX"
        File.Delete(indexTemp)

        Dim field_count As Integer = 16
        Reply = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, field_count)
        ' CLIENTE holds "code (name)" and NOME holds "name (code)". ANO is the year as text, and
        ' M01 to M12 are the month totals with two decimals.
        sx_CreateField("CLIENTE", "C", 50, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("ANO", "C", 4, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("M01", "N", 12, 2)
        sx_CreateField("M02", "N", 12, 2)
        sx_CreateField("M03", "N", 12, 2)
        sx_CreateField("M04", "N", 12, 2)
        sx_CreateField("M05", "N", 12, 2)
        sx_CreateField("M06", "N", 12, 2)
        sx_CreateField("M07", "N", 12, 2)
        sx_CreateField("M08", "N", 12, 2)
        sx_CreateField("M09", "N", 12, 2)
        sx_CreateField("M10", "N", 12, 2)
        sx_CreateField("M11", "N", 12, 2)
        sx_CreateField("M12", "N", 12, 2)
        sx_CreateExec()
        Call sx_Close()
        Reply = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The tag orders rows by CLIENTE and then ANO, so each client's three year rows sit next
        ' to each other, and the cleanup pass in xExtraiDados reads them as one group.
        Reply = sx_IndexTag(indexTemp, "TmpCdx1", "CLIENTE+ANO", 0, 0, "")
        Call sx_Close()
    End Function

    ''' <summary>
    ''' Fills the temporary table in two passes. The first walks the clients, sums each client's
    ''' type-2 movements into three 12-month arrays, and appends one row per year. After the last
    ''' client, one more pass runs for cash sales under code 99999999. The second pass reads the
    ''' rows in groups of three and deletes each group whose year totals never exceed sMin or whose
    ''' TIPO differs from the chosen type. It then packs the table.
    ''' </summary>
    Function xExtraiDados() As Object
        Dim Reply As Object
        Dim i As Integer
        Dim w_hora_ini As System.DateTime
        Dim w_secs_out As System.TimeSpan
        Dim w_out_string As String

        Dim w_abert As Object
        Dim w_abert_pro As Object
        Dim w_Abert_tmp As Object
        Dim w_temp As Object
        Dim w_cli As Object

        Dim isOK As Object
        Dim w_cash As Object
        Dim w_ano As Object
        Dim w_mes As Object
        Dim w_date1, w_ano1, w_mes1, w_dia1, w_ano1_old, w_mes1_old, w_dia1_old As Object

        Dim y As Object
        Dim w_linhas_tot As Object
        Dim w_iva_tp As Object
        Dim w_peso As Object

        Dim w_t1 As Double
        Dim w_t2 As Double
        Dim k As Object
        Dim w_soma As Object

        Dim acu1 As Object


        w_hora_ini = (TimeValue(Now))

        ' Reply keeps the client work area, which is reselected with sx_Select after the movement,
        ' product and temporary tables have been opened.
        Reply = XUSE(fPCFCLI, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFCLI1"))
        ' The gauge gets one step more than the client count, for the cash-sales pass.
        w_linhas_tot = sx_RecCount() + 1

        Gauge2.LinearGauges("Default").Scales.Item("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales.Item("Default").Maximum = w_linhas_tot

        w_abert = XUSE(fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV7"))

        ' The product table is opened only in the weight mode, so w_abert_pro holds an area only
        ' when TipoMapa index is 2.
        If TipoMapa.CheckedIndex = 2 Then
            w_abert_pro = XUSE(fPCFPRO, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        End If

        w_Abert_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))

        Call sx_Select(Reply)
        ' A blank client runs all clients from the top. Otherwise the seek lands on the chosen
        ' code, taken as its first 8 characters.
        If Trim(sCliCode.Text) = "" Then
            Call sx_GoTop()
        Else
            Call sx_Seek(Mid(sCliCode.Text, 1, 8))
        End If

        w_t1 = 0
        w_t2 = 0
        w_cash = False
        ' The cash-sales code has no client record, so the seek above finds none: its pass runs alone.
        If Mid(sCliCode.Text, 1, 8) = "99999999" Then w_cash = True : Call sx_GoTop()

        Do While sx_Eof() = 0
            ' DoEvents lets a click on the cancel button be handled, and the flag is checked at
            ' the start of each client.
            Windows.Forms.Application.DoEvents()

            If lCancel = True Then
                Call sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                lCancel = True
                Exit Function
            End If

            If w_cash = False Then
                w_cli = sx_GetString("C_CLIENT")
                mCliName = sx_GetString("C_NAME")
                w_temp = sx_GetString("C_TYPE")
                ' When one client is chosen, the loop stops at the first record whose code
                ' differs, so only that client is processed.
                If sCliCode.Text <> "" And w_cli <> Mid(sCliCode.Text, 1, 8) Then
                    Exit Do
                Else
                    GoTo nextc1
                End If
            Else
                w_cli = "99999999"
                mCliName = "CASH SALES"
                w_temp = "$"
                ' If a chosen client was the last record, the end-of-file switch below starts a
                ' cash pass. This check ends that pass without adding cash rows.
                If sCliCode.Text <> "" And w_cli <> Mid(sCliCode.Text, 1, 8) Then
                    Exit Do
                End If
            End If

nextc1:

            w_t1 = w_t1 + 1
            Label5.Text = "Client " & w_cli
            Label6.Text = w_t1 & " of " & w_linhas_tot
            Label5.Refresh()
            Label6.Refresh()

            Gauge2.LinearGauges("Default").Pointers.Item("Default").Value = w_t1
            Gauge2.Refresh()
            ' The arrays are declared again for each client, so each starts at zero. Indexes 0 to
            ' 11 stand for months 1 to 12.
            Dim w_acum1(12) As Double
            Dim w_acum2(12) As Double
            Dim w_acum3(12) As Double

            For k = 0 To 11
                w_acum1(k) = w_acum2(k) = w_acum3(k) = 0
            Next k

            Call sx_Select(w_abert)

            ' Example: client 00001234 gives the key "2" & "00001234" & mAno3 & "0101". The soft
            ' seek lands on the first PCFMOV7 record at or after that key, and the loop runs while
            ' A_TYPE is 2 and A_CLIENT is this client.
            w_soma = "2" & w_cli & mAno3 & "0101"
            Call sx_SetSoftSeek(True)
            Call sx_Seek(w_soma)
            Call sx_SetSoftSeek(False)

            Do While (sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = w_cli) And sx_Eof() = 0

                mDocTp = sx_GetString("A_DOC_TP")
                mStatus = sx_GetString("A_STATUS")
                w_ano = Year(xx_GetDateString("A_DATE"))
                ' Characters 4 and 5 of the date string are used as the month number, so "03"
                ' later becomes array index 2.
                w_mes = Mid(xx_GetDateString("A_DATE"), 4, 2)

                isOK = True
                ' Only document types F, G, C, D and $ count. An empty type also passes, because
                ' InStr finds an empty string at position 1.
                If InStr("FGCD$", mDocTp) = 0 Then
                    isOK = False
                End If
                ' G documents count only when sGuias is ticked and their status is B. Other types
                ' are dropped when their status is D.
                If mDocTp = "G" Then
                    If sGuias.Checked = True Then
                        If mStatus <> "B" Then
                            isOK = False
                        End If
                    Else
                        isOK = False
                    End If
                Else
                    If mStatus = "D" Then
                        isOK = False
                    End If
                End If
                ' Movements before the oldest year are dropped. A year matching none of the three
                ' years is read but added to no array.
                If w_ano < mAno3 Then
                    isOK = False
                End If
                ' The salesperson filter compares the first 4 characters of the picker with
                ' A_VEND.
                If sVendCode.Text <> "" And sx_GetString("A_VEND") <> Mid(sVendCode.Text, 1, 4) Then
                    isOK = False
                End If

                ' Any sDate other than 31/12 of the current year acts as a month-and-day cutoff in
                ' all three years. With 15/03 chosen, a movement on 20/03 is dropped and one on
                ' 10/03 is kept. Month and day come from positions 5-6 and 7-8 of the DTOS strings
                ' and are compared as text.
                If sDate.Value <> (CDate("31/12/" & (Today.Year))) Then
                    w_date1 = DTOS(xx_GetDateString("A_DATE"))
                    Dim w_date2 As Object = DTOS(sDate.Value)

                    w_ano1 = Mid(w_date1, 1, 4)
                    w_mes1 = Mid(w_date1, 5, 2)
                    w_dia1 = Mid(w_date1, 7, 2)
                    w_ano1_old = Mid(w_date2, 1, 4)
                    w_mes1_old = Mid(w_date2, 5, 2)
                    w_dia1_old = Mid(w_date2, 7, 2)

                    If w_mes1 > w_mes1_old Or (w_mes1 = w_mes1_old And w_dia1 > w_dia1_old) Then
                        isOK = False
                    End If
                End If

                If isOK = True Then
                    mLiq = 0
                    mMoeda = sx_GetString("A_MOEDA")
                    mCambio = sx_GetDouble("A_CAMBIO")
                    mUnit = sx_GetDouble("A_UNIT")
                    mQuant = sx_GetDouble("A_QUANT")
                    ' Credit notes (type C) get a negative quantity, so they lower the month
                    ' total.
                    If mDocTp = "C" Then
                        mQuant = mQuant * -1
                    End If
                    mDesct1 = sx_GetDouble("A_DESCT")
                    mDesct2 = sx_GetDouble("A_DESCT2")
                    mDesct3 = sx_GetDouble("A_DESCT3")
                    mDesct4 = sx_GetDouble("A_DESCT4")
                    w_iva_tp = sx_GetString("A_IVA_TP")
                    mTaxaIva = sx_GetDouble("A_IVA")
                    ' mLiq is reset above, and the mode branches below read it after this call.
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, w_iva_tp, mTaxaIva, mMoeda, mCambio)

                    ' Mode 0 applies the A_DOWN percent when A_DOWN_TP is 2: a value of 200 with
                    ' A_DOWN 10 becomes 200 × 90 / 100 = 180.
                    If TipoMapa.CheckedIndex = 0 Then
                        If sx_GetString("A_DOWN_TP") = "2" Then
                            mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
                        End If
                    ElseIf TipoMapa.CheckedIndex = 1 Then
                        If sx_GetString("A_DOWN_TP") = "2" Then
                            mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
                        End If
                        ' Mode 1 then subtracts quantity times A_CUSTOS: for 3 units at cost 40,
                        ' 180 - 3 × 40 = 60.
                        mLiq = mLiq - (mQuant * sx_GetDouble("A_CUSTOS"))
                    ElseIf TipoMapa.CheckedIndex = 2 Then
                        mProduct = sx_GetString("A_PRODUCT")
                        mLiq = 0
                        If Trim(mProduct) <> "" Then
                            Call sx_Select(w_abert_pro)
                            Call sx_Seek(mProduct)
                            If sx_Eof() = 0 Then
                                If sx_GetString("P_CABO") = "S" Then
                                    w_peso = sx_GetDouble("P_WEIGHT") / 100
                                Else
                                    w_peso = 0
                                End If
                            Else
                                w_peso = 0
                            End If
                            mLiq = w_peso * mQuant
                            Call sx_Select(w_abert)
                        End If
                    End If

                    ' Each line is rounded to 2 decimals before it is added, matching the scale of
                    ' the M fields.
                    mLiq = Round(mLiq, 2)
                    ' A March movement in the current year adds to w_acum1(2), which is later
                    ' written to M03 of the mAno1 row.
                    If w_ano = mAno1 Then
                        w_acum1(w_mes - 1) = w_acum1(w_mes - 1) + mLiq
                    ElseIf w_ano = mAno2 Then
                        w_acum2(w_mes - 1) = w_acum2(w_mes - 1) + mLiq
                    ElseIf w_ano = mAno3 Then
                        w_acum3(w_mes - 1) = w_acum3(w_mes - 1) + mLiq
                    End If

                End If

                w_t2 = w_t2 + 1
                Call sx_Skip(1)

            Loop

            ' Three rows are appended even when every total is zero, and the cleanup pass removes
            ' those below the minimum.
            Call sx_Select(w_Abert_tmp)
            Call sx_AppendBlank()

            Call sx_PutString("CLIENTE", Trim(w_cli) & " (" & Trim(mCliName) & ")")
            Call sx_PutString("TIPO", w_temp)
            Call sx_PutString("ANO", mAno1)
            Call sx_PutString("NOME", Trim(mCliName) & " (" & Trim(w_cli) & ")")
            Call sx_PutDouble("M01", w_acum1(0))
            Call sx_PutDouble("M02", w_acum1(1))
            Call sx_PutDouble("M03", w_acum1(2))
            Call sx_PutDouble("M04", w_acum1(3))
            Call sx_PutDouble("M05", w_acum1(4))
            Call sx_PutDouble("M06", w_acum1(5))
            Call sx_PutDouble("M07", w_acum1(6))
            Call sx_PutDouble("M08", w_acum1(7))
            Call sx_PutDouble("M09", w_acum1(8))
            Call sx_PutDouble("M10", w_acum1(9))
            Call sx_PutDouble("M11", w_acum1(10))
            Call sx_PutDouble("M12", w_acum1(11))
            Call sx_Commit()

            Call sx_AppendBlank()
            Call sx_PutString("CLIENTE", Trim(w_cli) & " (" & Trim(mCliName) & ")")
            Call sx_PutString("TIPO", w_temp)
            Call sx_PutString("ANO", mAno2)
            Call sx_PutString("NOME", Trim(mCliName) & " (" & Trim(w_cli) & ")")
            Call sx_PutDouble("M01", w_acum2(0))
            Call sx_PutDouble("M02", w_acum2(1))
            Call sx_PutDouble("M03", w_acum2(2))
            Call sx_PutDouble("M04", w_acum2(3))
            Call sx_PutDouble("M05", w_acum2(4))
            Call sx_PutDouble("M06", w_acum2(5))
            Call sx_PutDouble("M07", w_acum2(6))
            Call sx_PutDouble("M08", w_acum2(7))
            Call sx_PutDouble("M09", w_acum2(8))
            Call sx_PutDouble("M10", w_acum2(9))
            Call sx_PutDouble("M11", w_acum2(10))
            Call sx_PutDouble("M12", w_acum2(11))
            Call sx_Commit()

            Call sx_AppendBlank()
            Call sx_PutString("CLIENTE", Trim(w_cli) & " (" & Trim(mCliName) & ")")
            Call sx_PutString("TIPO", w_temp)
            Call sx_PutString("ANO", mAno3)
            Call sx_PutString("NOME", Trim(mCliName) & " (" & Trim(w_cli) & ")")
            Call sx_PutDouble("M01", w_acum3(0))
            Call sx_PutDouble("M02", w_acum3(1))
            Call sx_PutDouble("M03", w_acum3(2))
            Call sx_PutDouble("M04", w_acum3(3))
            Call sx_PutDouble("M05", w_acum3(4))
            Call sx_PutDouble("M06", w_acum3(5))
            Call sx_PutDouble("M07", w_acum3(6))
            Call sx_PutDouble("M08", w_acum3(7))
            Call sx_PutDouble("M09", w_acum3(8))
            Call sx_PutDouble("M10", w_acum3(9))
            Call sx_PutDouble("M11", w_acum3(10))
            Call sx_PutDouble("M12", w_acum3(11))
            Call sx_Commit()

            Call sx_Select(Reply)
            Call sx_Skip(1)

            ' The loop ends after the cash pass. When the client table reaches its end, the loop
            ' instead starts once more from the top as the cash pass.
            If w_cash = True Then
                Exit Do
            ElseIf sx_Eof() <> 0 Then
                w_cash = True
                Call sx_GoTop()
            End If
        Loop
        Call sx_CloseAll()
        '
        ' Limpar recs a 0
        '
        w_Abert_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' With deleted records hidden, each iteration reads one group of three adjacent rows: the
        ' first row's record number, then two skips for the second and third rows.
        Call sx_SetDeleted(True)
        Call sx_GoTop()
        Do While sx_Eof() = 0
            mCliCode = sx_GetString("CLIENTE")
            w_temp = sx_GetString("TIPO")

            Dim w_show As Object = "s"
            Dim w_recno As Object = sx_RecNo()

            acu1 = 0
            ' i runs from 101 to 112 so that Mid(i, 2, 2) yields a two-digit month: 107 gives "07"
            ' and the field M07.
            For i = 101 To 112
                y = sx_GetDouble("M" & Mid(i, 2, 2))
                acu1 = acu1 + y
            Next i

            Call sx_Skip(1)
            Dim w_recno1 As Object = sx_RecNo()

            ' The totals of the second and third rows are kept in RobotNet2.mTot2 and mTot3,
            ' shared fields that are overwritten here.
            RobotNet2.mTot2 = 0
            For i = 101 To 112
                y = sx_GetDouble("M" & Mid(i, 2, 2))
                RobotNet2.mTot2 = RobotNet2.mTot2 + y
            Next

            Call sx_Skip(1)
            Dim w_recno2 As Object = sx_RecNo()

            RobotNet2.mTot3 = 0
            For i = 101 To 112
                y = sx_GetDouble("M" & Mid(i, 2, 2))
                RobotNet2.mTot3 = RobotNet2.mTot3 + y
            Next

            ' A group is kept when any one of its year totals exceeds sMin. With sMin 1000 and
            ' totals 0, 1500 and 0, it stays.
            If acu1 > sMin.Value Or RobotNet2.mTot2 > sMin.Value Or RobotNet2.mTot3 > sMin.Value Then
                w_show = "n"
            End If

            ' A chosen client type overrides that: groups whose TIPO differs are deleted whatever
            ' their totals.
            If sType.EditText <> "" Then
                If Trim(sType.EditText) <> w_temp Then
                    w_show = "s"
                End If
            End If

            ' All three rows are deleted by record number. In both branches the cursor ends on the
            ' third row, so one skip reaches the next group.
            If w_show = "s" Then
                Call sx_Go(w_recno)
                Call sx_Delete()
                Call sx_Go(w_recno1)
                Call sx_Delete()
                Call sx_Go(w_recno2)
                Call sx_Delete()
                Call sx_Skip(1)
            Else
                Call sx_Skip(1)
            End If

        Loop
        Call sx_Close()
        w_Abert_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ' Packing removes the deleted rows, so the count below is the number of rows the report
        ' gets.
        Call sx_Pack()
        Dim w_recs As Object = sx_RecCount()
        Call sx_Close()

        ' An empty result sets lCancel, so btnPrint_Click skips the report.
        If (w_recs) = 0 Then
            MsgBox("No data for the selected period", MsgBoxStyle.Information)
            lCancel = True
            Exit Function
        End If

        Gauge2.LinearGauges("Default").Pointers.Item("Default").Value = w_linhas_tot
        Gauge2.Refresh()

        ' Seconds between the start and end time of day, shown as a TimeSpan string such as
        ' 00:01:05.
        w_secs_out = System.TimeSpan.FromSeconds(DateDiff(DateInterval.Second, w_hora_ini, (TimeValue(Now)), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
        w_out_string = w_secs_out.ToString
        MsgBox("Duration:" & w_out_string & " seconds", MsgBoxStyle.Information)

        Exit Function
    End Function
    ''' <summary>
    ''' Sets the flag that the extraction loop checks, then closes the form.
    ''' </summary>
    Private Sub btnDesiste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDesiste.Click
        lCancel = True
        Call Me.Dispose()
    End Sub
    ''' <summary>
    ''' Toggles the client picker. From code mode it widens the picker and lists client names in
    ''' PCFCLI2 order, plus "CAS SALES". From name mode, xPosCli turns the chosen name into a code
    ''' and narrows the picker, so the list below is rebuilt as codes.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()
        Call XUSE(fPCFCLI, "SHARE")
        If sCliCode.Width = mWid1 Then
            Call sx_SetOrder(sx_TagArea("PCFCLI1"))
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                Call sx_Skip(1)
            Loop
            sCliCode.Items.Add("99999999")
        Else
            Call sx_SetOrder(sx_TagArea("PCFCLI2"))
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                Call sx_Skip(1)
            Loop
            sCliCode.Items.Add("CAS SALES")
        End If
        Call sx_Close()

    End Sub
    ''' <summary>
    ''' The same toggle for salespeople. Name mode lists A_NAME in the table's current order, and
    ''' xPosVend turns the chosen name back into an A_CODE.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
            sMin.Focus()
        End If

        sVendCode.Items.Clear()
        Call XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            Call sx_SetOrder(sx_TagArea("PCFVEN1"))
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                Call sx_Skip(1)
            Loop
        Else
            Call sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                Call sx_Skip(1)
            Loop
        End If
        Call sx_Close()
    End Sub


    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As EventArgs)
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub sMin_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    ''' <summary>
    ''' Turns any picker still in name mode back into a code before printing, since xExtraiDados
    ''' compares codes.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.GotFocus
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    ''' <summary>
    ''' Escape closes the form without running the report.
    ''' </summary>
    Private Sub PCF265S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Call Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sets captions for language "e" or "s". Any other value keeps the existing texts, and only
    ''' the first two TipoMapa items are relabelled.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)

        If mLang = "e" Then
            Me.Text = "RobotNet - Selection Criteria"
            UltraLabel1.Text = "Monthly Sales by Client"
            GroupBox1.Text = "Map Type"
            Label3.Text = "Client"
            Label2.Text = "Salesperson"
            Label4.Text = "Value"
            btnPrint.Text = "Print"
            btnDesiste.Text = "Cancel"
            With TipoMapa
                .Items(0).DisplayText = "Sales"
                .Items(1).DisplayText = "Profit"
            End With
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Criterio de Seleccion"
            UltraLabel1.Text = "Listado de Ventas"
            GroupBox1.Text = "List of Ventas Mesales por Cliente"
            Label3.Text = "Client"
            Label2.Text = "Salesperson"
            Label4.Text = "Value"
            btnPrint.Text = "Print"
            btnDesiste.Text = "Cancelar"
            With TipoMapa
                .Items(0).DisplayText = "Ventas"
                .Items(1).DisplayText = "Profit"
            End With
        End If
    End Function
    Function xSetToolTips()

    End Function
    ''' <summary>
    ''' Index 0 enables sDate as a cutoff starting at today. Any other index pins sDate to 31/12 of
    ''' the current year and disables it, which xExtraiDados reads as no cutoff.
    ''' </summary>
    Private Sub sMapType_ValueChanged(sender As Object, e As EventArgs) Handles sMapType.ValueChanged
        If sMapType.CheckedIndex = 0 Then
            sDate.Value = Today
            sDate.Enabled = True
        Else
            sDate.Value = CDate("31/12/" & Today.Year)
            sDate.Enabled = False
        End If
        sDate.Refresh()

    End Sub


End Class
