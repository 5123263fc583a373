' A selection form that fills family and salesperson pick lists from their tables and gathers
' date, document type, status and range filters. It then copies the matching movement lines into a
' temporary table and opens a report print dialog. btnPrint_Click drives the sequence:
' xCriaTempFile rebuilds the temporary table and its index, xExtraiDados fills it, and the report
' opens only if lCancel was not raised. Each sx_ call acts on the current work area, which is
' whatever table was last opened or chosen with sx_Select, so the order of opens and selects
' matters. Report settings go out through mReport, mSummary and the related variables.
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Public Class PCFMAP_195_Sales_Salesperson_Familia
    ''' <summary>
    ''' Base path of the temporary table with no extension; btnPrint_Click sets it, and the table
    ''' routines append ".DBF" or ".CDX" to it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Raised by the Cancel button or when no data is found; btnPrint_Click checks and clears it,
    ''' and the extraction loop polls it between records.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Fills the From and To lists of each pair with the same rows in index order, then sets the
    ''' default filters.
    ''' </summary>
    Private Sub CALVALIX264S_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetToolTips()

        set_prompts(mLang)

        ' Each table is opened, ordered, read from top to bottom and closed before the next one
        ' opens, because the sx_ calls work on the current area.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        sx_GoTop()
        ' One row counter serves both lists, so the From and To lists hold identical rows at the
        ' same positions.
        Dim i = 0
        While sx_Eof() = 0
            sFamFrom.AddRow()
            sFamFrom.set_ItemText(i, 0, sx_GetString("F_CODE"))
            sFamFrom.set_ItemText(i, 1, sx_GetString("F_NAME"))

            sFamTo.AddRow()
            sFamTo.set_ItemText(i, 0, sx_GetString("F_CODE"))
            sFamTo.set_ItemText(i, 1, sx_GetString("F_NAME"))

            i = i + 1
            sx_Skip(1)
        End While
        sx_Close()


        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sVendFrom.MaxVisible = 8
        sVendTo.MaxVisible = 8
        sx_GoTop()
        i = 0
        While sx_Eof() = 0
            sVendFrom.AddRow()
            sVendFrom.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sVendFrom.set_ItemText(i, 1, sx_GetString("A_NAME"))

            sVendTo.AddRow()
            sVendTo.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sVendTo.set_ItemText(i, 1, sx_GetString("A_NAME"))

            i = i + 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Defaults select invoices, credit notes, debit notes and cash sales, with pending and
        ' closed statuses only.
        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sCancelled.Checked = False

        sMapType.CheckedIndex = 0

        ' The default range runs from the first of January of the current year through today.
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        sDateTo.Value = Today

        lExtract.Visible = False

    End Sub

    ''' <summary>
    ''' Setting lCancel lets a running extraction stop at its next record, because its loop calls
    ''' DoEvents.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub



    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Disabled to block a second run; it is re-enabled only on the cancelled path.
        btnPrint.Enabled = False
        w_file = mTempFolder + "T0000264"

        xCriaTempFile(w_file)

        xExtraiDados()

        ' The extraction raised lCancel, either because no data was found or because the operator
        ' cancelled. The flag is cleared so the next click can run. The form may already be
        ' disposed by Cancel, hence the IsDisposed check.
        If lCancel Then
            lCancel = False
            If Not Me.IsDisposed Then btnPrint.Enabled = True
            Exit Sub
        End If

        mReport = mPath8 & "CR_CALVALIX264.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""
        ' mSummary is only ever set to True here and is never reset when the box is unchecked.
        If sSummary.Checked Then
            mSummary = True
        End If

        Me.Cursor = Cursors.Default

        If System.IO.File.Exists(mReport) = False Then
            MsgBox("Report " + mReport + " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The form is disposed before the print dialog is shown.
        Me.Dispose()

        Dim fPrint As New CRPrint
        fPrint = New CRPrint
        fPrint.ShowDialog()

    End Sub

    ''' <summary>
    ''' Deletes any previous table and index and creates the DBF with the report fields, taking the
    ''' UNIT and CUSTO decimals from mDec. It then reopens the table exclusively to build a tag on
    ''' VEND+MES, so rows are ordered by salesperson and then by month.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        System.IO.File.Delete(w_file + ".DBF")
        Dim w_file_cdx As String = w_file + ".CDX"
        System.IO.File.Delete(w_file + ".CDX")

        Dim w_result

        w_result = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, 15)
        sx_CreateField("VEND", "C", 40, 0)
        sx_CreateField("DOCUM", "C", 8, 0)
        sx_CreateField("DOCTP", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 40, 0)
        sx_CreateField("DATA", "D", 10, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PRODUCT", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAMILIA", "C", 30, 0)
        sx_CreateField("QUANT", "N", 12, 2)
        sx_CreateField("UNIT", "N", 12, mDec)
        sx_CreateField("CUSTO", "N", 12, mDec)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("LUCRO", "N", 12, 2)
        sx_CreateField("RATE", "N", 12, 2)

        sx_CreateExec()
        sx_Close()

        w_result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' VEND holds the code and name label, and MES holds year, slash and month, so the tag
        ' groups each salesperson's rows by month.
        w_result = sx_IndexTag(w_file_cdx, "TmpCdx1", "VEND+MES", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Builds filters from the form, soft-seeks the movement table to the start date in PCFMOV5
    ''' order, and walks forward until dates pass the end date. Each matching line is looked up in
    ''' the other tables and copied to the temporary table, then excluded families are deleted and
    ''' the table is packed.
    ''' </summary>
    Function xExtraiDados()

        Dim w_tmp3, w_datefrom, w_dateto, w_StatusX, w_DocTp, w_select
        Dim w_Mes
        Dim w_Fam1, w_Fam2
        Dim w_Vend1, w_Vend2
        Dim w_TmpCdx, w_result
        Dim w_client, mTaxa_Iva, w_ProdFam


        ' A lone From value becomes a one-value range.
        If sVendFrom.EditText <> "" And sVendTo.EditText = "" Then
            sVendTo.EditText = sVendFrom.EditText
        End If
        If sFamFrom.EditText <> "" And sFamTo.EditText = "" Then
            sFamTo.EditText = sFamFrom.EditText
        End If

        ' Only the first four characters of salesperson codes are compared.
        w_Vend1 = Mid(sVendFrom.EditText, 1, 4)
        w_Vend2 = Mid(sVendTo.EditText, 1, 4)

        ' The family prefix length is the length of the typed From family. With "AB", mClassLen is
        ' 2 and product "AB123" yields family "AB". With no family, mClassLen is 1 and w_Fam1
        ' stays empty, so there is no range filter, but the one-character prefix is still used for
        ' lookups and exclusion.
        If Len(Trim(sFamFrom.EditText)) > 0 Then
            mClassLen = Len(Trim(sFamFrom.EditText))
            w_Fam1 = Mid(sFamFrom.EditText, 1, mClassLen)
            w_Fam2 = Mid(sFamTo.EditText, 1, mClassLen)
        Else
            mClassLen = 1
        End If

        ' yyyyMMdd strings sort the same as the dates, so they can be compared as text.
        w_datefrom = Format(sDateFrom.Value, "yyyyMMdd")
        w_dateto = Format(sDateTo.Value, "yyyyMMdd")
        ' Status letters are joined and a record passes if InStr finds its status; the defaults
        ' give "BC".
        w_StatusX = ""
        If sOpen.Checked Then
            w_StatusX = "A"
        End If
        If sPend.Checked Then
            w_StatusX = w_StatusX + "B"
        End If
        If sClosed.Checked Then
            w_StatusX = w_StatusX + "C"
        End If
        If sStatusX.Checked Then
            w_StatusX = w_StatusX + "X"
        End If
        If sCancelled.Checked Then
            w_StatusX = w_StatusX + "D"
        End If

        ' sNC_VD adds a second "C", which InStr ignores; credit notes are split further inside the
        ' loop.
        w_DocTp = ""
        If sInv.Checked Then
            w_DocTp = "F"
        End If
        If sGR.Checked Then
            w_DocTp = w_DocTp + "G"
        End If
        If sNC.Checked Then
            w_DocTp = w_DocTp + "C"
        End If
        If sND.Checked Then
            w_DocTp = w_DocTp + "D"
        End If
        If sVD.Checked Then
            w_DocTp = w_DocTp + "$"
        End If
        If sNC_VD.Checked Then
            w_DocTp = w_DocTp + "C"
        End If


        Dim fMovi = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))


        Dim w_date4 As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_count = sx_RecCount()
        ' Soft seek lands on the first key at or after the start date; Eof means nothing is on or
        ' after it.
        sx_SetSoftSeek(-1)
        sx_Seek(w_date4)
        If sx_Eof() = -1 Then
            sx_SetSoftSeek(0)
            MsgBox("No data for the selected dates", MsgBoxStyle.Information)
            sx_Close()
            lCancel = True
            Exit Function
        End If
        sx_SetSoftSeek(0)
        lExtract.Visible = True
        lExtract.Refresh()

        ' Handles for each area are kept so sx_Select can switch between them inside the loop.
        Dim fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        Dim fProduct = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        Dim fFamilia = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        Dim fVendedor = XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))

        sx_Select(fMovi)
        Dim i = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0

        ' The maximum is the whole table's record count divided by 500, so 10000 records give 20.
        ' The bar advances every 50 records and wraps to zero when it reaches the maximum.
        UltraProgressBar1.Maximum = ((w_count / 50) / 10)
        Dim w_date = sx_GetString("A_DATE")
        Dim xDate As Date
        ' A blank first character marks an empty date, which is replaced by xNodate.
        If Mid(w_date, 1, 1) = Space(1) Then
            xDate = xNodate
        Else
            xDate = xx_GetDateString("A_DATE")
        End If
        w_date = Format(xDate, "yyyyMMdd")

        While w_date <= w_dateTo And sx_Eof() = 0
            ' Lets a Cancel click run so lCancel can be seen here.
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            i = i + 1
            If ((i Mod 50) = 0) Then
                w_Mes = CInt(i / 50)
                If w_Mes >= UltraProgressBar1.Maximum Then
                    i = 50
                    w_Mes = 0
                End If
                UltraProgressBar1.Value = w_Mes
                UltraProgressBar1.Refresh()

            End If
            ' The current record's date is re-read and the loop stops once it passes the end date.
            w_date = sx_GetString("A_DATE")
            If Mid(w_date, 1, 1) = Space(1) Then xDate = xNodate Else xDate = xx_GetDateString("A_DATE")
            w_date = Format(xDate, "yyyyMMdd")
            If w_date > w_dateTo Then Exit While
            mDocTp = sx_GetString("A_DOC_TP")
            mStatus = sx_GetString("A_STATUS")
            mVend = sx_GetString("A_VEND")
            w_client = sx_GetString("A_CLIENT")
            mProduct = sx_GetString("A_PRODUCT")
            w_ProdFam = Mid(mProduct, 1, mClassLen)

            w_select = True

            ' Only lines whose A_TYPE is "2" are kept.
            If sx_GetString("A_TYPE") <> "2" Then w_select = False

            If InStr(w_DocTp, mDocTp) <= 0 Then w_select = False

            If InStr(w_StatusX, mStatus) <= 0 Then w_select = False

            If w_Vend1 <> "" Then
                If (mVend < w_Vend1 Or mVend > w_Vend2) Then w_select = False
            End If

            If w_Fam1 <> "" Then
                If w_ProdFam < w_Fam1 Or w_ProdFam > w_Fam2 Then w_select = False
            End If

            ' Client "99999999" marks cash-sale credit notes. sNC alone keeps the others, sNC_VD
            ' alone keeps only those, and both boxes keep all credit notes.
            If mDocTp = "C" Then
                If Not (sNC.Checked And sNC_VD.Checked) Then
                    If sNC.Checked And Not sNC_VD.Checked Then
                        If w_client = "99999999" Then w_select = False
                    Else
                        If Not sNC.Checked And sNC_VD.Checked Then
                            If w_client <> "99999999" Then w_select = False
                        Else
                            If Not sNC.Checked And Not sNC_VD.Checked Then
                                w_select = False
                            End If
                        End If
                    End If
                End If
            End If

            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mCusto = sx_GetDouble("A_CUSTOS")

            ' Lines with a blank product and zero quantity are skipped.
            If Trim(mProduct) = "" And mQuant = 0 Then w_select = False

            If Trim(sExclude.Text) <> "" Then
                ' Drops a line when its family prefix appears anywhere in the exclusion text.
                If InStr(sExclude.Text, w_ProdFam) > 0 Then
                    w_select = False
                End If
            End If

            If w_select = True Then
                ' The stored label is the code, two spaces and the salesperson name, or a fixed
                ' text when the code is blank.
                If Trim(mVend) = "" Then
                    mVend = Space(6) + "WITHOUT SALESPERSON CODE"

                Else
                    sx_Select(fVendedor)
                    sx_Seek(mVend)
                    If sx_Eof() = 0 Then
                        mVend = mVend + Space(2) + sx_GetString("A_NAME")
                    End If
                End If


                ' When the family is found, w_ProdFam becomes code plus name and is stored in
                ' FAMILIA.
                sx_Select(fFamilia)
                sx_Seek(w_ProdFam)
                If sx_Eof() = 0 Then
                    w_ProdFam = w_ProdFam + Space(2) + sx_GetString("F_NAME")
                End If

                ' Seeks in other areas leave the movement record in place, so the remaining fields
                ' can be read after selecting it again.
                sx_Select(fMovi)

                w_client = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")

                w_Mes = Year(xx_GetDateString("A_DATE")) & "/" & Mid(xx_GetDateString("A_DATE"), 4, 2)
                mMoeda = sx_GetString("A_MOEDA")
                mCambio = sx_GetDouble("A_CAMBIO")

                mUnit = sx_GetDouble("A_UNIT")

                mQuant = sx_GetDouble("A_QUANT")
                ' Credit-note quantities are negated so their value and profit count against the
                ' totals.
                If mDocTp = "C" Then mQuant = mQuant * -1
                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")

                mTaxa_Iva = sx_GetString("A_IVA_TP")
                mTaxaIva = sx_GetDouble("A_IVA")
                mCusto = sx_GetDouble("A_CUSTOS")

                ' VALOR is whatever mLiq holds after xCalcItem runs.
                mLiq = 0
                Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxa_Iva, mTaxaIva, mMoeda, mCambio)
                ' Down-payment type "2" cuts the net by A_DOWN percent; 200 with A_DOWN 10 gives
                ' 180.
                If sx_GetString("A_DOWN_TP") = "2" Then
                    mLiq = mLiq * ((100 - sx_GetDouble("A_DOWN")) / 100)
                End If
                ' Profit is net minus unit cost times quantity; 180 − 15 × 10 gives 30.
                mLucro = mLiq - mCusto * mQuant
                Dim w_rate = sx_GetDouble("A_RATE")

                sx_Select(fProduct)
                sx_Seek(mProduct)

                If sx_Eof() <> 0 Then
                    mProdName = "PRODUCT UNKNOWN"
                Else
                    mProdName = sx_GetString("P_NAME")
                End If

                sx_Select(fTmp)
                sx_AppendBlank()

                sx_PutString("VEND", mVend)
                sx_PutString("DOCUM", mNumber)
                sx_PutString("DOCTP", mDocTp)
                sx_PutString("CLIENTE", w_client)
                sx_PutDateString("DATA", xDate)
                sx_PutString("MES", w_Mes)
                sx_PutString("PRODUCT", mProduct)
                sx_PutString("FAMILIA", w_ProdFam)
                sx_PutString("NOME", mProdName)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT", mUnit)
                ' CUSTO and LUCRO are filled only when opRent is "S" and are left blank otherwise.
                If opRent = "S" Then
                    sx_PutDouble("CUSTO", mCusto)
                    sx_PutDouble("LUCRO", mLucro)
                End If
                sx_PutDouble("VALOR", mLiq)
                sx_PutDouble("RATE", w_rate)
            End If
            ' Movement is reselected before Skip, because the temporary area was current after the
            ' append.
            sx_Select(fMovi)
            sx_Skip(1)
        End While
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        Dim w_exclude As String
        Dim w_leng
        w_exclude = Trim(sExclude.Text)
        If Trim(w_exclude) <> "" Then
            ' The prefix length is the number of characters before the first comma, so "AB,CD"
            ' gives 2 and any FAMILIA starting with "AB" is deleted. With no comma, the whole
            ' trimmed text length is used.
            w_leng = InStr(w_exclude, ",") - 1
            If w_leng < 0 Then
                w_leng = Len(Trim(w_exclude))
            End If
            fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            sx_SetDeleted(-1)
            sx_GoTop()
            While sx_Eof() = 0
                w_ProdFam = sx_GetString("FAMILIA")
                If InStr(w_exclude, Mid(w_ProdFam, 1, w_leng)) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            End While
            sx_Close()

            ' Packing removes the rows marked for deletion.
            fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_Pack()
            sx_Close()
        End If
        ' Packed once more and its record count shown to the operator.
        fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Pack()
        MsgBox(sx_RecCount & " records")

        sx_Close()

        lExtract.Visible = False

    End Function

    ''' <summary>
    ''' Sets English or Spanish captions; any other language code leaves the designer text
    ''' unchanged.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then ' English
            Me.Text = "RobotNet - Selection Criteria"
            UltraLabel1.Text = "Sales by Family"
            lFam1.Text = "Family"
            lFam2.Text = "to"
            lVend1.Text = "Salesperson"
            lVend2.Text = "to"
            lFrom.Text = "From"
            lFrom2.Text = "to"
            lExclude.Text = "Exclude Families"
            lDocTypes.Text = "Document Types"
            sInv.Text = "Invoices"
            sGR.Text = "Shipping"
            sNC.Text = "Credit Notes"
            sND.Text = "Debit Notes"
            sVD.Text = "Cash Sales"
            lStatus.Text = "Status"
            sOpen.Text = "Open"
            sPend.Text = "Pending"
            sClosed.Text = "Closed"
            sStatusX.Text = "Bad Debts"
            sCancelled.Text = "Cancelled"
            lMapType.Text = "Map Type"
            sMapType.Items(0).DisplayText = "Sales Values"
            sMapType.Items(1).DisplayText = "Sales Profit"

            sSummary.Text = "Sumary"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
        ElseIf mLang = "s" Then ' Spanish
            Me.Text = "RobotNet - Criterio de Seleccion"
            UltraLabel1.Text = "Ventas por Familia"
            lFam1.Text = "Family"
            lFam2.Text = "ate"
            lVend1.Text = "Salesperson"
            lVend2.Text = "ate"
            lFrom.Text = "From"
            lFrom2.Text = "ate"
            lExclude.Text = "Excluir Familias"
            lDocTypes.Text = "Tipos de Documents"
            sInv.Text = "Invoices"
            sGR.Text = "Albarrans"
            sNC.Text = "Remarks de Credito"
            sND.Text = "Remarks de Debito"
            sVD.Text = "Ventas al Contado"
            lStatus.Text = "Situaciones"
            sOpen.Text = "Abiertos"
            sPend.Text = "Pendientes"
            sClosed.Text = "Cerrados"
            sStatusX.Text = "Written Off"
            sCancelled.Text = "Doc. Cancelled"
            lMapType.Text = "Map Type"
            sMapType.Items(0).DisplayText = "Value das Ventas"
            sMapType.Items(1).DisplayText = "Lucro sobre las Ventas"

            sSummary.Text = "Sumario"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancelar"
        End If
    End Function

    Function xSetToolTips()
    End Function


End Class
