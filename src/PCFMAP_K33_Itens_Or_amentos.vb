Imports Apollo.ApolloAPI

''' <summary>
''' Report of the quotation lines: quotations dated in the range, of one client or all, with the
''' statuses ticked, and lines whose product starts with the text given. The lines go to the work
''' table T0000K33 (with the quotation's date, client and status), shown by CR_PCFK33.rpt.
''' </summary>
Public Class PCFMAP_K33_Itens_Orçamentos

    ''' <summary>
    ''' Builds a report of quotation lines. Loading the form sets the dates from the first of the
    ''' month to today and ticks all five statuses. Printing validates the dates and creates the
    ''' work table. It walks every quotation in PCFORC3 order, and for each one xOrcPasses accepts
    ''' it seeks its lines in PCFITE through PCFITE1. Lines matching the product prefix are copied
    ''' with the quotation's number, date, client and status. The report file is checked before
    ''' CRPrint is shown, and the form closes afterwards.
    ''' </summary>
    Private Sub PCFMAP_K33_Itens_Orçamentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sDateFrom.Text = New Date(Today.Year, Today.Month, 1).ToShortDateString
        sDateTo.Text = Today.ToShortDateString
        SitA.Checked = True : SitB.Checked = True : SitC.Checked = True : SitD.Checked = True : SitX.Checked = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' An unparseable date on either side stops here, before any table is created.
        If Not IsDate(sDateFrom.Text) Or Not IsDate(sDateTo.Text) Then
            MsgBox(xLang("Data inválida", "The date is not valid", "Fecha no valida", "Date invalide"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' The ticked statuses become a string of letters, for example "AC" when only A and C are
        ' ticked, which is handed to xOrcPasses.
        Dim mSits As String = IIf(SitA.Checked, "A", "") & IIf(SitB.Checked, "B", "") & IIf(SitC.Checked, "C", "") & IIf(SitD.Checked, "D", "") & IIf(SitX.Checked, "X", "")
        ' Both dates become DTOS strings for xOrcPasses; the product prefix is trimmed, and blank
        ' means every product.
        Dim d1 As String = DTOS(CDate(sDateFrom.Text)), d2 As String = DTOS(CDate(sDateTo.Text)), mProd As String = Trim(sProduct.Text)
        Dim w_file As String = mTempFolder & "T0000K33"
        Cursor = Cursors.WaitCursor
        xCriaTempK(w_file, "NUMERO,C,8;DATA,D,8;CLIENTE,C,8;NOME,C,35;SIT,C,1;LINHA,C,3;PRODUTO,C,12;DESCR,C,40;" &
                   "QUANT,N,12,3;UN,C,3;UNIT,N,15,5;DESCT,N,6,2;LIQ,N,14,2;CUSTO,N,14,2;ALT,C,1")
        Dim aT = sx_Use(w_file, "TmpK33", OPEN_EXCLUSIVE, SDEFOX)
        Dim aK = XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        Dim aI = XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        Dim n As Integer = 0
        sx_Select(aK)
        sx_GoTop()
        Do While sx_Eof() = 0
            If xOrcPasses(d1, d2, sCliCode.Text, mSits) Then
                ' Header fields are read before switching areas, because the getters read
                ' whichever area is current.
                Dim mNum As String = Trim(sx_GetString("K_ORCAM")), mDt As Date = xx_GetDateString("K_ORC_DT")
                Dim mCli As String = sx_GetString("K_CLIENT"), mNome As String = sx_GetString("K_NAME"), mSt As String = sx_GetString("K_STATUS")
                sx_Select(aI)
                ' Lines are gathered while trimmed I_ORCAM equals the quotation number, so the
                ' first line of another quotation ends the inner loop.
                sx_Seek(mNum)
                Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mNum
                    ' Prefix match on the untrimmed product: "AB" keeps "AB123" and "ABX" but not
                    ' "XAB".
                    If mProd = "" Or Mid(sx_GetString("I_PRODUCT"), 1, Len(mProd)) = mProd Then
                        Dim q As Double = sx_GetDouble("I_QUANT"), u As Double = sx_GetDouble("I_UNIT")
                        Dim v() As String = {sx_GetString("I_LINHA"), sx_GetString("I_PRODUCT"), sx_GetString("I_DESC_1"), sx_GetString("I_UN"), sx_GetString("I_TYPE")}
                        ' The value returned by xCalcItem is taken as the line's net, computed
                        ' with no currency and a rate of 1.
                        Dim mLiqLin As Double = xCalcItem(q, u, sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"), sx_GetDouble("I_DESCT3"), sx_GetDouble("I_DESCT4"), sx_GetString("I_IVA_TP"), sx_GetDouble("I_IVA"), "", 1)
                        ' Cost is quantity times unit cost rounded to cents; only the first
                        ' discount is kept in DESCT.
                        Dim mCus As Double = Math.Round(q * sx_GetDouble("I_CUSTO"), 2), mDesc As Double = sx_GetDouble("I_DESCT")
                        sx_Select(aT)
                        sx_AppendBlank()
                        sx_PutString("NUMERO", mNum) : sx_PutDateString("DATA", mDt) : sx_PutString("CLIENTE", mCli)
                        sx_PutString("NOME", mNome) : sx_PutString("SIT", mSt) : sx_PutString("LINHA", v(0))
                        sx_PutString("PRODUTO", v(1)) : sx_PutString("DESCR", v(2)) : sx_PutDouble("QUANT", q)
                        sx_PutString("UN", v(3)) : sx_PutDouble("UNIT", u) : sx_PutDouble("DESCT", mDesc)
                        sx_PutDouble("LIQ", mLiqLin) : sx_PutDouble("CUSTO", mCus) : sx_PutString("ALT", v(4))
                        sx_Commit()
                        n += 1
                        ' Back to the lines area so the skip below moves to the next line.
                        sx_Select(aI)
                    End If
                    sx_Skip(1)
                Loop
                ' Back to the quotations area before skipping to the next quotation.
                sx_Select(aK)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Cursor = Cursors.Default
        ' When no line was written the user is warned and nothing is printed.
        If n = 0 Then
            MsgBox(xLang("Não há linhas para essa selecção", "No lines for that selection", "No hay lineas", "???"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        mReport = mPath8 & "CR_PCFK33.rpt"
        mRepName = xLang("Linhas de Orçamentos", "Quotation Items", "Lineas de Ofertas", "Lignes de devis") & " " & sDateFrom.Text & " - " & sDateTo.Text
        mPrtFilter = "" : mSubRep = "" : mSelectedSort = "" : mChangeSeq = True
        ' The report file is checked only after the work table is filled; if it is missing, the
        ' table is left built but not shown.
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
