' Builds a day-by-day sales summary for the chosen date range and then opens the print form. Print
' runs three steps in a fixed order: xCriaTempFile makes an empty temporary DBF table indexed by
' date, xCriaRegistos adds one row for each day, and xExtraiDados scans the document table and
' adds amounts into those day rows. The extract step only updates rows it finds by seeking the
' date key, so it must come after the rows exist. The form-level fields w_file and lCancel connect
' the steps: w_file names the table, and lCancel reports either no data or an interruption.
Imports System.IO
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.AppStyling
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.Misc
Imports Apollo.ApolloAPI

Public Class PCFMAP_197_Sales_Diarias
    ''' <summary>
    ''' Base path of the temporary table, without extension. btnPrint sets it before any step uses
    ''' it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Set by the Cancel button or by xExtraiDados when nothing is found. The extract loop checks
    ''' it after each DoEvents call.
    ''' </summary>
    Dim lCancel As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PCFMAP_Sales_Diarias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = False
        sNC_VD.Checked = True
        ' The default range runs from the first day of the current month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is set before Dispose so that an extract loop still running inside DoEvents
        ' sees it and stops.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The button is disabled because DoEvents in the extract loop would otherwise let a second
        ' click start a new run.
        btnPrint.Enabled = False

        mPrtFilter = ""
        mRepName = "Daily Sales between " + sDateFrom.Text + " and " + sDateTo.Text

        ' The .DBF and .CDX extensions are added in xCriaTempFile.
        w_file = mTempFolder + "T0000197"
        xCriaTempFile(w_file)
        xCriaRegistos()
        xExtraiDados()
        '
        'call the printing form
        '
        If lCancel Then
            ' nothing found (or interrupted): Print can run again, on other dates
            lCancel = False
            ' If Cancel disposed the form during extraction, its controls must not be touched.
            If Not IsDisposed Then btnPrint.Enabled = True
        Else
            mReport = mPath8 + "CR_PCF197.rpt"
            '
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSelectedSort = ""

            Cursor = Cursors.Default
            ' The report file is checked before the form is disposed, so the message shows while
            ' the form is still open.
            If Not File.Exists(mReport) Then
                MsgBox("Report " + mReport + " does not exist", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Me.Dispose()
            Dim CRSFrm As New CRPrint
            Dim CRSFrm1 As New CRPrint
            CRSFrm1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and CDX, defines the seven fields, and then reopens the table to
    ''' build the TmpCdx1 tag that both later steps seek on.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_num As Integer
        Dim w_cdx As String
        Dim w_counter As Object
        Dim result As Object

        ' função que cria ficheiro temporario

        'apaga o temporário se ele existir
        File.Delete(w_file + ".DBF")
        w_cdx = w_file + ".CDX"
        File.Delete(w_cdx)
        w_num = 7
        result = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_num)
        ' VALOR1 to VALOR3 receive total minus tax, tax, and total. XDATA holds the same yyyyMMdd
        ' key as the index.
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("XDATA", "C", 8, 0)
        sx_CreateField("DIA", "C", 16, 0) ' Segunda-feira
        sx_CreateField("MES", "C", 7, 0) ' Junho
        sx_CreateField("VALOR1", "N", 12, 2)
        sx_CreateField("VALOR2", "N", 12, 2)
        sx_CreateField("VALOR3", "N", 12, 2)
        sx_CreateExec()
        sx_Close()

        result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS(DATA) gives a yyyyMMdd key, so seeks with DTOS(date) in xExtraiDados land on the
        ' matching day.
        result = sx_IndexTag(w_cdx, "TmpCdx1", "DTOS(DATA)", 0, 0, "")
        sx_Close()
        Return w_counter
    End Function


    ''' <summary>
    ''' Adds a blank row for each day, counting both ends: for example, the 1st to the 3rd gives 3
    ''' rows. If the From date is after the To date, no rows are added. Amounts stay empty until the
    ''' extract step fills them.
    ''' </summary>
    Function xCriaRegistos()
        Dim w_counter As Object
        Dim result As Object
        Dim w_diadasemana As Object
        Dim w_data As Date
        Dim w_xdata, w_mes As Object

        ' função que cria os totais

        result = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        w_data = CDate(sDateFrom.Value)
        Do While w_data <= sDateTo.Value
            ' Both calls use Sunday as the first day, so the weekday number and the name it looks
            ' up agree.
            w_diadasemana = WeekdayName(Weekday(w_data, FirstDayOfWeek.Sunday), False, FirstDayOfWeek.Sunday)
            w_xdata = DTOS(w_data)
            sx_AppendBlank()
            sx_PutDateString("DATA", w_data)
            sx_PutString("XDATA", w_xdata)
            sx_PutString("DIA", w_diadasemana)
            w_data = DateAdd(DateInterval.Day, 1, w_data)
        Loop
        sx_Close()
        Return w_counter
    End Function

    ''' <summary>
    ''' Positions on the first document at or after the start date and adds each qualifying amount
    ''' into its day row. It stops when the next record's invoice date is past the end date, when
    ''' the table runs out, or when cancelled.
    ''' </summary>
    Function xExtraiDados()
        Dim w_counter As Object
        Dim w_dt_de, w_dt_ate As Object
        Dim w_documents As Object
        Dim result As Object
        Dim w_doctp As Object
        Dim w_client As Object
        Dim w_number As Object
        Dim w_status As Object
        Dim w_totliq As Object
        Dim w_iva As Object
        Dim w_xdata As Date
        Dim w_data As Object
        Dim w_xdata2 As Object
        Dim w_mes As Object
        Dim w_dia As Object
        Dim w_temp_file As Object
        Dim w_counter_ficheiro As Object
        Dim w_counter_temp As Object
        Dim w_pcffct As Object
        Dim w_valor1 As Object
        Dim w_valor2 As Object
        Dim w_valor3 As Object
        Dim w_usa_pcffct As Object
        Dim w_incl_rec As Object
        Dim w_number_old As Object
        Dim w_triagem As Object
        Dim w_soma As Object

        'função que carrega o ficheiro de trabalho temporario
        w_counter = 0
        w_temp_file = 0
        w_dt_de = Format(sDateFrom.Value, "yyyyMMdd")
        w_dt_ate = Format(sDateTo.Value, "yyyyMMdd")

        '
        'generate the documents string
        '
        w_documents = ""
        ' Each checked box adds a type letter, and InStr later checks the record type against this
        ' string. Both credit note boxes add "C", and the repeat makes no difference.
        If sInv.Checked Then w_documents = "F"
        If sGR.Checked Then w_documents = w_documents & "G"
        If sNC.Checked Then w_documents = w_documents & "C"
        If sND.Checked Then w_documents = w_documents & "D"
        If sVD.Checked Then w_documents = w_documents & "$"
        If sGT.Checked Then w_documents = w_documents & "T"
        If sNC_VD.Checked Then w_documents = w_documents & "C"

        w_pcffct = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        w_dt_de = Format(sDateFrom.Value, "yyyyMMdd")
        w_counter_ficheiro = sx_RecCount()
        w_incl_rec = False

        sx_SetSoftSeek(-1)
        ' With soft seek on, the seek stops at the first key at or after w_dt_de instead of
        ' failing.
        sx_Seek(w_dt_de)

        ' End of file here means no key is at or after the start date.
        If sx_Eof() = True Then
            sx_SetSoftSeek(0)
            MsgBox("No transactions for the selected dates", MsgBoxStyle.Information)
            sx_Close()
            lCancel = True
            'return to private sub
        Else
            sx_SetSoftSeek(0)
            lExtract.Visible = True
            lExtract.Refresh()

            w_number_old = 0
            w_counter_temp = 0

            w_temp_file = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            sx_Select(w_pcffct)

            w_counter = 0
            UltraProgressBar1.Visible = True
            UltraProgressBar1.Maximum = 0
            ' The bar counts in steps of 50 records, scaled by the whole table's record count. It
            ' is therefore set to full at the end.
            UltraProgressBar1.Maximum = w_counter_ficheiro / 50

            Do While sx_Eof() = False
                Application.DoEvents()
                '
                'quit function
                '
                If lCancel Then
                    sx_CloseAll()
                    MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                '
                w_counter = w_counter + 1
                If w_counter Mod 50 = 0 Then
                    UltraProgressBar1.Value = w_counter / 50
                    UltraProgressBar1.Refresh()
                End If

                mDocTp = sx_GetString("F_TYPE")
                w_client = sx_GetString("F_CLIENT")
                mNumber = sx_GetString("F_NUMBER")
                mStatus = sx_GetString("F_STATUS")
                mTotLiq = sx_GetDouble("F_TOTLIQ")
                w_iva = sx_GetDouble("F_IVA")
                ' A blank first character means there is no invoice date, and xNodate is used
                ' instead.
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    w_xdata = xNodate
                Else
                    w_xdata = xx_GetDateString("F_INV_DT")
                End If

                ' Both statements belong to the If, so a credit note reduces total and tax alike.
                If mDocTp = "C" Then mTotLiq = mTotLiq * -1 : w_iva = w_iva * -1

                w_soma = True

                If InStr(w_documents, mDocTp) <= 0 Then w_soma = False
                '
                'soma Credit Notes
                '
                If mDocTp = "C" AndAlso Not (sNC.Checked And sNC_VD.Checked) Then
                    If sNC.Checked And Not sNC_VD.Checked Then
                        If w_client = "99999999" Then w_soma = False
                    ElseIf Not sNC.Checked And sNC_VD.Checked Then
                        If Not w_client = "99999999" Then w_soma = False
                    ElseIf Not sNC.Checked And Not sNC_VD.Checked Then
                        w_soma = False
                    End If
                End If

                ' Documents with status "D" are never added.
                If mStatus = "D" Then
                    w_soma = False
                End If

                '
                'update null records
                '
                If w_soma = True Then
                    sx_Select(w_temp_file)
                    ' Dates outside the range find no day row, so nothing is added, although
                    ' w_counter_temp still goes up.
                    sx_Seek(DTOS(w_xdata))
                    If sx_Eof() = False Then
                        w_valor1 = sx_GetDouble("VALOR1") + mTotLiq - w_iva
                        w_valor2 = sx_GetDouble("VALOR2") + w_iva
                        w_valor3 = sx_GetDouble("VALOR3") + mTotLiq
                        sx_PutDouble("VALOR1", w_valor1)
                        sx_PutDouble("VALOR2", w_valor2)
                        sx_PutDouble("VALOR3", w_valor3)
                    End If
                    w_counter_temp = w_counter_temp + 1
                End If

                sx_Select(w_pcffct)
                sx_Skip(1)
                If sx_Eof() = False Then
                    ' This looks ahead to the next record. If its date is past sDateTo, moving
                    ' past the bottom ends the loop. A blank date becomes 1900 and never ends it.
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        w_xdata = "1/1/1900"
                    Else
                        w_xdata = xx_GetDateString("F_INV_DT")
                    End If
                    If CDate(w_xdata) > CDate(sDateTo.Value) Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If
            Loop

            ' This also closes the temporary table. lCancel stays False, so btnPrint goes on to
            ' print.
            sx_CloseAll()
            UltraProgressBar1.Value = UltraProgressBar1.Maximum
            UltraProgressBar1.Refresh()
        End If

    End Function

End Class
