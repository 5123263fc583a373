' Builds a temporary table of payable records for a cutoff date and then opens the CRPrint report
' dialog. On load, the supplier combo is filled from the supplier table. Print first runs
' xCriaTempFile to recreate an empty indexed table at w_file. It then runs xExtraiDados, which
' walks the payments table, filters and enriches each record, and appends the survivors. Finally
' it sets mRepName, mReport and related variables and shows CRPrint. The combo's width doubles as
' a mode flag: CliControl switches between code-sorted and name-sorted lists, and xPosForn turns a
' chosen name back into a supplier code.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Infragistics
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCF700_Lista_CP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The width of sFornCode is the mode flag: mWid1 means a narrow list by code and mWid2 a wide
    ''' list by name. mLef and mRig are the matching left positions for CliControl.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    ''' <summary>
    ''' Path without extension, set in btnPrint_Click; xCriaTempFile must create the table before
    ''' xExtraiDados opens it here.
    ''' </summary>
    Dim w_file As String

    Private Sub PCF700_Lista_CP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sFornCode.Items.Clear()
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            ' The initial list holds codes only, while CliControl_Click later adds the name after
            ' the code.
            sFornCode.Items.Add(sx_GetString("F_SUPPLIER"))
            sx_Skip(1)
        Loop
        sx_Close()
        sDate.Value = Today
        sNpago.Checked = True
        sPago.Checked = False
        sForn.Checked = True
        sDiv.Checked = True
        sLet.Checked = True
        sMapName.Text = "List of Contas a Pagar em  " & CStr(Today)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        ' Puts the combo back into narrow width before extraction; xExtraiDados compares the first
        ' 8 characters of sFornCode.Text with each account.
        sFornCode.Width = mWid1

        mPrtFilter = ""

        mRepName = sMapName.Text
        w_file = mTempFolder & "T0000700"
        xCriaTempFile(w_file)
        xExtraiDados()
        mReport = mPath8 & "CR_PCF700.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "Account"

        Me.Cursor = Cursors.Default
        ' The check runs after extraction, so a missing report still leaves a filled temp table,
        ' and the form stays open.
        If File.Exists(mReport) = False Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim localReport As New CRPrint
        Dim frmViewer As New CRPrint

        ' ShowDialog blocks until the viewer closes, and only then is this form disposed.
        frmViewer.ShowDialog()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes any old DBF and CDX, then creates a 17-field FoxPro table, which matches the 17
    ''' sx_CreateField calls. It reopens the table exclusively to build the TmpCdx1 tag, so rows are
    ''' ordered by account and then by date.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        System.IO.File.Delete(w_cdx)

        Dim w_return
        Dim w_fieldcount As Integer

        w_fieldcount = 17
        w_return = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_fieldcount)
        sx_CreateField("GRUPO", "C", 1, 0)
        sx_CreateField("TIPO_DOC", "C", 1, 0)
        sx_CreateField("CONTA", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PERIODO", "N", 3, 0)
        sx_CreateField("VENC_DT", "D", 8, 0)
        sx_CreateField("VENC_MES", "C", 7, 0)
        sx_CreateField("PAG_DT", "D", 8, 0)
        sx_CreateField("PAG_MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 6, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("DESCONTO", "N", 12, 2)
        sx_CreateField("PAGO", "N", 12, 2)
        sx_CreateField("DOCUM", "C", 40, 0)
        sx_CreateField("ATRAZO", "N", 5, 0)

        sx_CreateExec()
        sx_Close()

        w_return = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS gives a yyyyMMdd string, so string order on the key matches date order within each
        ' account.
        Dim w_temp = sx_IndexTag(w_cdx, "TmpCdx1", "CONTA+DTOS(DATA)", 0, False, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Walks payments in PCFPAY3 order with three areas open: payments, suppliers and the temp
    ''' table. Each sx_ call acts on whichever area was last chosen with sx_Select.
    ''' </summary>
    Function xExtraiDados()
        Dim w_sit As Object = ""
        Dim w_doc As Object = ""
        If sPago.Checked = True Then w_sit = "P"
        If sNpago.Checked = True Then w_sit = w_sit & "N"
        ' w_doc collects the allowed type letters; for example, Forn and Div checked give "FD".
        ' With none checked, InStr on an empty w_doc returns 0 and every record is dropped.
        If sForn.Checked = True Then w_doc = "F"
        If sLet.Checked = True Then w_doc = w_doc & "L"
        If sDiv.Checked = True Then w_doc = w_doc & "D"

        ' fPCFPAY =================================================================
        Dim w_area_pay = XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY3"))
        sx_GoTop()
        Dim w_param_date = Format(sDate.Value, "yyyyMMdd")
        Dim w_total As Object = sx_RecCount()

        lExtract.Visible = True
        lExtract.Refresh()

        Dim w_area_sup = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        Dim w_area_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_area_pay)

        Dim w_count As Object = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar advances once per 50 records; for example, 1000 records give a maximum of 20.
        UltraProgressBar1.Maximum = w_total / 50

        Do While sx_Eof() = 0

            w_count = w_count + 1

            If w_count Mod 50 = 0 Then
                UltraProgressBar1.Value = w_count / 50
                UltraProgressBar1.Refresh
            End If

            mType = sx_GetString("P_TYPE")

            Dim w_account As Object = sx_GetString("P_ACCOUNT")
            Dim w_name As Object = sx_GetString("P_NAME")
            Dim w_docum As Object = sx_GetString("P_DOCUM")
            Dim w_method As Object = sx_GetString("P_METHOD")
            Dim w_modo As Object = sx_GetString("P_MODO")
            Dim w_periodo As Object = sx_GetDouble("P_PER")

            Dim w_valor As Object = sx_GetDouble("P_TOTAL")
            Dim w_discount As Object = sx_GetDouble("P_DISCOUNT")
            Dim w_pago As Object = sx_GetDouble("P_PAID")

            ' Blank dates become mNodate, so the comparisons below always get a date.
            Dim w_date As Date = IIf(Trim(sx_GetString("P_DATE")) = "", mNodate, xx_GetDateString("P_DATE"))
            Dim w_venc_dt = IIf(Trim(sx_GetString("P_VENC_DT")) = "", mNodate, xx_GetDateString("P_VENC_DT"))
            Dim w_pag_dt = IIf(Trim(sx_GetString("P_DATE_PAY")) = "", mNodate, xx_GetDateString("P_DATE_PAY"))

            ' Method "D" negates all three amounts. For example, a total of 100 with 60 paid and
            ' 10 discount gives a difference of 30 (N/Pago), but as "D" it gives -100-(-70) = -30,
            ' which counts as Paid.
            If w_method = "D" Then
                w_valor = w_valor * -1
                w_discount = w_discount * -1
                w_pago = w_pago * -1
            End If

            Dim w_difer = w_valor - (w_pago + w_discount)
            If w_difer <= 0 Then
                mStatus = "Paid"
            Else
                mStatus = "N/Pago"
            End If

            Dim w_dados As Boolean = True

            If InStr(w_doc, mType) <= 0 Then w_dados = False

            If sFornCode.Text <> "" Then
                If Mid(CStr(w_account & Space(8)), 1, 8) _
                    <> Mid(CStr(sFornCode.Text), 1, 8) Then w_dados = False
            End If

            ' The status filter applies only when exactly one box is ticked; with both or neither
            ' ticked, both statuses pass.
            If sPago.Checked = True And sNpago.Checked = False AndAlso mStatus = "N/Pago" Then w_dados = False
            If sPago.Checked = False And sNpago.Checked = True AndAlso mStatus = "Paid" Then w_dados = False

            If w_date > sDate.Value Then w_dados = False

            ' A payment made before the cutoff drops the row. A payment on or after the cutoff has
            ' paid and discount zeroed, so the row shows its full value as of the cutoff.
            If sPago.Checked = True AndAlso mStatus = "Paid" Then
                If w_pag_dt < sDate.Value Then
                    w_dados = False
                Else
                    w_pago = 0
                    w_discount = 0
                End If
            End If

            Dim w_atrazo

            ' Unpaid records count days from due date to today, or 0 if not yet due; for example,
            ' due 10 days ago gives 10. Paid records count days from due date to payment date.
            If mStatus = "N/Pago" Then
                If w_venc_dt > Today Then
                    w_atrazo = 0
                Else
                    w_atrazo = DateDiff(DateInterval.Day, CType(w_venc_dt, Date), Today)
                End If
            End If
            If mStatus = "Paid" Then
                If w_pag_dt <= w_venc_dt Then
                    w_atrazo = 0
                Else
                    w_atrazo = DateDiff(DateInterval.Day, CType(w_venc_dt, Date), CType(w_pag_dt, Date))
                End If
            End If

            ' A leftover balance under 1, such as 0.50, is treated as settled and the row is
            ' dropped.
            If w_difer > 0 And w_difer < 1 Then w_dados = False

            If w_dados = True Then

                sx_Select(w_area_sup)
                ' Looks up the account in PCFFOR1 order; if it is not found, the name stays blank.
                sx_Seek(w_account)
                Dim w_nome
                If sx_Eof() = 0 Then w_nome = sx_GetString("F_NAME") Else w_nome = ""

                sx_Select(w_area_tmp)
                sx_AppendBlank()
                sx_PutString("GRUPO", mType)
                sx_PutString("TIPO_DOC", w_method)
                sx_PutString("CONTA", w_account)
                sx_PutString("NOME", w_nome)
                sx_PutDateString("DATA", w_date)
                Dim w_mes
                ' Takes characters 4 to 10 of the date's text; with a dd/MM/yyyy format this is
                ' MM/yyyy, so the result depends on the date format.
                w_mes = Mid(CStr(w_date), 4, 7)
                sx_PutString("MES", w_mes)
                sx_PutDateString("VENC_DT", w_venc_dt)
                w_mes = Mid(CStr(w_venc_dt), 4, 7)
                sx_PutString("VENC_MES", w_mes)
                sx_PutDateString("PAG_DT", w_pag_dt)
                w_mes = Mid(CStr(w_pag_dt), 4, 7)
                sx_PutString("PAG_MES", w_mes)
                sx_PutString("SIT", mStatus)
                sx_PutDouble("PERIODO", w_periodo)
                sx_PutDouble("VALOR", w_valor)
                sx_PutDouble("DESCONTO", w_discount)
                sx_PutDouble("PAGO", w_pago)
                sx_PutString("DOCUM", w_docum)
                sx_PutDouble("ATRAZO", w_atrazo)
            End If

            ' Reselecting the payments area is needed because the skip must move the payments
            ' cursor, not the temp or supplier one.
            sx_Select(w_area_pay)
            sx_Skip(1)

        Loop

        ' Closing every area releases the exclusive temp table before the report opens it.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh

    End Function

    Private Sub sDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDate.LostFocus
        sMapName.Text = "List of Contas a Pagar em  " & sDate.Text
    End Sub

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' Switches between a narrow list sorted by supplier code and a wide list sorted by name. The
        ' width is tested again after the switch to pick the order.
        If sFornCode.Width = mWid1 Then
            sFornCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
            ' In the wide mode the value is cleared to 43 spaces for a fresh name search.
            sFornCode.Value = Space(43)
        Else
            ' Leaving the wide mode resolves whatever name is in the combo back into a code.
            xPosForn()
            sDate.Focus()
        End If
        sFornCode.Items.Clear()
        XUSE(fPCFFOR, "SHARE")
        If sFornCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sFornCode.Items.Add(sx_GetString("F_SUPPLIER") & sx_GetString("F_NAME"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                ' Wide items start with the name, so xPosForn can use their first 35 characters as
                ' the PCFFOR2 search key.
                sFornCode.Items.Add(sx_GetString("F_NAME") & sx_GetString("F_SUPPLIER"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Entering the date restores mCliCode into the combo and, in the wide mode, converts it
    ''' through xPosForn.
    ''' </summary>
    Private Sub sDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDate.Enter
        sFornCode.Value = mCliCode
        If sFornCode.Width = mWid2 Then xPosForn()
    End Sub

    Function xPosForn()
        CliControl.Location = New Point(mLef, mTop1)
        sFornCode.Width = mWid1
        Dim w_name As Object
        ' The first 35 characters are taken as a name and padded to 35 for the seek in name order.
        Dim w_code As String = Mid(CStr(sFornCode.Value), 1, 35)
        If Trim(w_code) <> "" Then
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_Seek(Mid(w_code & Space(35), 1, 35))
            If sx_Eof() = 0 Then
                w_name = sx_GetString("F_SUPPLIER")
                mForName = sx_GetString("F_NAME")
                sx_Close()
            Else
                sx_Close()
                w_name = Space(8)
                mForName = Space(40)
            End If
        Else
            ' A blank search clears the code and resets the name to 40 spaces; an unmatched one uses 8 spaces for the code.
            w_name = ""
            mForName = Space(40)
        End If
        ' Both Text and Value receive the code, which is the value xExtraiDados compares with
        ' accounts.
        sFornCode.Text = w_name
        sFornCode.Value = w_name
        sFornCode.Refresh()
    End Function
End Class
