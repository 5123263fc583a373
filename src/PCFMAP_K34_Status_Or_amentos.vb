Imports Apollo.ApolloAPI

''' <summary>
''' Report of the quotations by status: those dated in the range, of one client and one salesperson
''' (blank: all), with the statuses ticked, each with its values, authorization and sending date,
''' in the work table T0000K34, grouped by status with totals by CR_PCFK34.rpt.
''' </summary>
Public Class PCFMAP_K34_Status_Orçamentos

    ''' <summary>
    ''' Builds a report of quotations grouped by status. Loading the form sets the dates from the
    ''' first of January to today and ticks all five statuses. Printing validates the dates and
    ''' creates the work table. It walks PCFORC in PCFORC3 order and keeps quotations accepted by
    ''' xOrcPasses and, when one is given, by salesperson. Each is written with its status name,
    ''' values, authorization and sending date. The report file is checked before CRPrint is shown,
    ''' and the form closes afterwards.
    ''' </summary>
    Private Sub PCFMAP_K34_Status_Orçamentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sDateFrom.Text = New Date(Today.Year, 1, 1).ToShortDateString
        sDateTo.Text = Today.ToShortDateString
        SitA.Checked = True : SitB.Checked = True : SitC.Checked = True : SitD.Checked = True : SitX.Checked = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Not IsDate(sDateFrom.Text) Or Not IsDate(sDateTo.Text) Then
            MsgBox(xLang("Data inválida", "The date is not valid", "Fecha no valida", "Date invalide"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' Ticked statuses become a letter string such as "ABX", passed to xOrcPasses together with
        ' the DTOS dates.
        Dim mSits As String = IIf(SitA.Checked, "A", "") & IIf(SitB.Checked, "B", "") & IIf(SitC.Checked, "C", "") & IIf(SitD.Checked, "D", "") & IIf(SitX.Checked, "X", "")
        Dim d1 As String = DTOS(CDate(sDateFrom.Text)), d2 As String = DTOS(CDate(sDateTo.Text))
        Dim w_file As String = mTempFolder & "T0000K34"
        Cursor = Cursors.WaitCursor
        xCriaTempK(w_file, "SIT,C,1;SITNOME,C,25;NUMERO,C,8;DATA,D,8;CLIENTE,C,8;NOME,C,35;VEND,C,4;LIQ,N,14,2;IVA,N,14,2;" &
                   "TOTAL,N,14,2;CUSTO,N,14,2;AUTORIZA,C,4;ENVIADO,D,8")
        Dim aT = sx_Use(w_file, "TmpK34", OPEN_EXCLUSIVE, SDEFOX)
        Dim aK = XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        sx_GoTop()
        Dim n As Integer = 0
        Do While sx_Eof() = 0
            ' A blank salesperson accepts all; otherwise trimmed K_VEND must equal the trimmed
            ' entry.
            If xOrcPasses(d1, d2, sCliCode.Text, mSits) And (Trim(sVend.Text) = "" Or Trim(sx_GetString("K_VEND")) = Trim(sVend.Text)) Then
                ' Every header value is read while PCFORC is still current, before the work area
                ' is selected.
                Dim s() As String = {sx_GetString("K_STATUS"), sx_GetString("K_ORCAM"), sx_GetString("K_CLIENT"), sx_GetString("K_NAME"), sx_GetString("K_VEND"), sx_GetString("K_AUTORIZA")}
                ' The order date and the sending date, K_ML_DATE, are read into the two-element
                ' array.
                Dim d() As Date = {xx_GetDateString("K_ORC_DT"), xx_GetDateString("K_ML_DATE")}
                Dim mTot As Double = sx_GetDouble("K_TOTLIQ"), mIva As Double = sx_GetDouble("K_IVA"), mCus As Double = sx_GetDouble("K_TOTCUSTO")
                sx_Select(aT)
                sx_AppendBlank()
                ' SITNOME holds the status name from xOrcStatusName next to its letter, for the
                ' report's grouping.
                sx_PutString("SIT", s(0)) : sx_PutString("SITNOME", xOrcStatusName(s(0))) : sx_PutString("NUMERO", s(1))
                sx_PutDateString("DATA", d(0)) : sx_PutString("CLIENTE", s(2)) : sx_PutString("NOME", s(3))
                ' LIQ is K_TOTLIQ minus K_IVA: a total of 123 with VAT 23 gives LIQ 100, IVA 23
                ' and TOTAL 123.
                sx_PutString("VEND", s(4)) : sx_PutDouble("LIQ", mTot - mIva) : sx_PutDouble("IVA", mIva)
                sx_PutDouble("TOTAL", mTot) : sx_PutDouble("CUSTO", mCus) : sx_PutString("AUTORIZA", s(5))
                ' ENVIADO stays blank when the sending date equals mNodate.
                If d(1) <> mNodate Then sx_PutDateString("ENVIADO", d(1))
                sx_Commit()
                n += 1
                ' Back to the quotations area so the skip below advances it.
                sx_Select(aK)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Cursor = Cursors.Default
        ' When no quotation was written the user is warned and nothing is printed.
        If n = 0 Then
            MsgBox(xLang("Não há Orçamentos para essa selecção", "No quotations for that selection", "No hay ofertas", "???"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        mReport = mPath8 & "CR_PCFK34.rpt"
        mRepName = xLang("Orçamentos por Situação", "Quotations by Status", "Ofertas por Situacion", "Devis par statut") & " " & sDateFrom.Text & " - " & sDateTo.Text
        mPrtFilter = "" : mSubRep = "" : mSelectedSort = "" : mChangeSeq = True
        ' The report file is checked after the table is built; if it is missing, the table stays
        ' but no preview opens.
        If Not IO.File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim f As New CRPrint
        f.ShowDialog()
        ' The form is disposed once the print preview closes.
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
