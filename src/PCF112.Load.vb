' Opens one sales document on form load and shows its header, client, totals, profit chart and
' lines. The Load handler sets up the line table and lookup lists, then calls xLoadDocumentData
' and then xLoadClientData, and only then builds the caption. xLoadDocumentData fills module
' variables such as mNumber, mStatus, mType and mCliCode, which the caption, xLoadClientData and
' the toolbar handler all read later. Each table is opened with xUse, read through SX_ calls and
' closed with SX_Close before the next table is opened.
Imports Apollo.ApolloAPI

Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    Private Sub PCF112_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()


        ' Line is the primary key, so two movement records with the same A_LINHA for one document
        ' would make Rows.Add throw.
        xTable2.PrimaryKey = New DataColumn() {xTable2.Columns.Add("Line")}
        xTable2.Columns.Add("Product")
        xTable2.Columns.Add("Name")
        xTable2.Columns.Add("Quant")
        xTable2.Columns.Add("Value")

        ' These lookup lists are loaded before xLoadDocumentData, which later sets EditText on
        ' several of these combos.
        Call xLoadDepts()
        Call xLoadLocais()
        Call xLoadRegions()
        Call xLoadMoedas()
        Call xLoadMethods()
        Call xLoadVends()

        ' Regional detection is turned off, so the symbols set here decide how the exchange rate
        ' is parsed and shown, with five decimals.
        Me.sCambio.NumberDetectRegionalOptions = False
        Me.sCambio.NumberDigitGroupingSymbol = "~"
        Me.sCambio.NumberDecimalSymbol = mDecSym
        Me.sCambio.NumberDigitGroupingSymbol = mDecSep
        Me.sCambio.NumberOfDecimalDigits = 5

        Call xLoadDocumentData()
        Call xLoadClientData()

        ' mType is only known after xLoadDocumentData, so the document name and the caption must
        ' come after it.
        Call xDefineDocName(mType)

        Me.NicePanel2.HeaderText = mDocName & " " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")"

        ' xLoadDocumentData enables the name from mDocTp, but this check on mType can disable it
        ' again.
        If mType <> "$" Then Me.sName.Enabled = False
        If mAutorizaRentabilidades <> "S" Then Me.Chart1.Visible = False

        Me.cbContasReceber.Checked = False
        If mDocTp = "F" Or mDocTp = "C" Or mDocTp = "D" Then Me.cbContasReceber.Visible = False

        Me.Cursor = Cursors.Default
        If mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)

        If e.Tool.Key = "Return" Then

            ' InStr is above zero when mType is F, C or D, and also when mType is empty, because
            ' InStr returns 1 for an empty search string. Closing is only offered for open (A)
            ' documents.
            If InStr("FCD", mType) > 0 And mStatus = "A" Then
                If MsgBox("Close the Document " & mDocName & "?", MsgBoxStyle.YesNo, "Post to A/R") = MsgBoxResult.Yes Then
                    Call xFecha(mNumber)
                End If
            End If

            ' The form is disposed whether or not the user agreed to close the document.
            Me.Dispose()
            Exit Sub
        End If
        ' Every other tool key goes to the shared toolbar handler, with this form passed in.
        xToolBar1Click(Nothing, e.Tool.Key, Nothing, Me)

    End Sub

    Private Sub sMoeda_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Sterling needs no rate, so the field is hidden and forced to 1.
        If Me.sMoeda.Text = "GBP" Then
            Me.sCambio.Visible = False
            Me.lblCambio.Visible = False
            Me.sCambio.Text = 1
        Else
            Me.sCambio.Visible = True
            Me.lblCambio.Visible = True
        End If

    End Sub

    Public Function xLoadDocumentData()

        ' For type $ the address fields become editable with END USER and UK as defaults, but the
        ' header read below overwrites both sName and sCountry.
        If mDocTp = "$" Then

            sName.Enabled = True
            sAddr1.Enabled = True
            sAddr2.Enabled = True
            sCity.Enabled = True
            sPostal.Enabled = True
            sPtlNm.Enabled = True
            sCountry.Enabled = True

            sCountry.Text = "UK"
            btnSaveCli.Visible = False
            btnCliObs.Visible = False

            sName.Text = "END USER"
        Else
            sName.Enabled = False
            sAddr1.Enabled = False
            sAddr2.Enabled = False
            sCity.Enabled = False
            sPostal.Enabled = False
            sPtlNm.Enabled = False
            sCountry.Enabled = False


        End If

        xUse(fPCFFCT, "SHARE")

        ' Moves to record number mPointer1, which must already point at the document's header
        ' record.
        SX_GO(mPointer1)

        mCliCode = SX_GETSTRING("F_CLIENT")
        mCliName = SX_GETSTRING("F_NAME")

        sName.Text = SX_GETSTRING("F_NAME")
        sSin.Text = SX_GETSTRING("F_SIN")
        sAddr1.Text = SX_GETSTRING("F_ADDR_1")
        sAddr2.Text = SX_GETSTRING("F_ADDR_2")
        sCity.Text = SX_GETSTRING("F_CITY")
        sPostal.Text = SX_GETSTRING("F_POSTAL")
        sPtlNm.Text = SX_GETSTRING("F_PTL_NM")
        sCountry.Text = SX_GETSTRING("F_COUNTRY")

        mNumber = SX_GETSTRING("F_NUMBER")
        mStatus = SX_GETSTRING("F_STATUS")
        mType = SX_GETSTRING("F_TYPE")

        If mType = "P" Then
            Label20.Text = "% Proforma"""
        End If

        sNumber.Text = mNumber
        sCompany.Text = mCliName

        sContact.Text = SX_GETSTRING("F_CONTACT")
        ' mDataF is kept for the save-permission checks at the end of this method.
        Dim mDataF As Date = xx_GetDateString("F_INV_DT")
        sDate.Text = xx_GetDateString("F_INV_DT")
        sRef.Text = SX_GETSTRING("F_REF")

        sPrazo.Text = SX_GETDOUBLE("F_DAYS_PP")

        sMethod.EditText = SX_GETSTRING("F_METHOD")
        sVend.EditText = SX_GETSTRING("F_VEND")
        sClass.EditText = SX_GETSTRING("F_CLASS")
        sGroup.Text = SX_GETSTRING("F_GROUP")
        sDown.Text = SX_GETDOUBLE("F_DOWN")
        sDownX.Text = SX_GETSTRING("F_DOWN_X")

        ' Only S selects the first option. Any other value, blank included, selects the second,
        ' and the raw value is kept in mStocksOriginal.
        If SX_GETSTRING("F_STOCK_TP") = "S" Then
            sStocks.CheckedIndex = 0
        Else
            sStocks.CheckedIndex = 1
        End If

        mStocksOriginal = SX_GETSTRING("F_STOCK_TP")

        sName.Text = mCliName

        sMoeda.EditText = SX_GETSTRING("F_MOEDA")
        sCurrency.Text = sMoeda.EditText
        sCambio.Text = SX_GETDOUBLE("F_CAMBIO")

        sDept.EditText = SX_GETSTRING("F_DEPT")
        sRegion.Text = SX_GETSTRING("F_REGION")
        sTransp.Text = SX_GETSTRING("F_TRANSP")
        sLocCarg.Text = SX_GETSTRING("F_CARG")
        sCargDt.Text = xx_GetDateString("F_CARG_DT")
        sCargHr.Text = SX_GETSTRING("F_CARG_HR")
        sLocDecarg.Text = SX_GETSTRING("F_DCARG")
        sObs1.Text = SX_GETSTRING("F_COMM_1")
        sObs2.Text = SX_GETSTRING("F_COMM_2")
        sObs3.Text = SX_GETSTRING("F_COMM_3")
        ' Blank date fields show xNodate instead of being converted.
        sPrevDt.Text = IIf(Trim(SX_GETSTRING("F_PREV_DT")) = "", xNodate, xx_GetDateString("F_PREV_DT"))
        sRecvdDt.Text = IIf(Trim(SX_GETSTRING("F_RECVD_DT")) = "", xNodate, xx_GetDateString("F_RECVD_DT"))

        Dim mUltima, mUltima2 As Object
        ' Closed (C) and bad-credit (X) documents count the delay up to the received date, and
        ' others count up to today. If the expected date is ten days before today, sAtrazo shows
        ' 10, and a negative value means the document is not yet due.
        If mStatus = "C" Or mStatus = "X" Then
            mUltima = IIf(Trim(SX_GETSTRING("F_RECVD_DT")) = "", mNodate, xx_GetDateString("F_RECVD_DT"))
            mUltima2 = IIf(Trim(SX_GETSTRING("F_PREV_DT")) = "", mNodate, xx_GetDateString("F_PREV_DT"))
        Else
            mUltima = Today
            mUltima2 = IIf(Trim(SX_GETSTRING("F_PREV_DT")) = "", mNodate, xx_GetDateString("F_PREV_DT"))
        End If

        ' Profit is total minus VAT minus cost: a total of 120 with VAT 20 and cost 70 gives 30.
        ' mLeft is the amount still unpaid, total minus received.
        mLucro = SX_GETDOUBLE("F_TOTLIQ") - SX_GETDOUBLE("F_IVA") - SX_GETDOUBLE("F_TOTCUS")

        Dim mLeft As Double = SX_GETDOUBLE("F_TOTLIQ") - SX_GETDOUBLE("F_RECVD")

        Dim mSemIva As Double = SX_GETDOUBLE("F_TOTLIQ") - SX_GETDOUBLE("F_IVA")

        sAtrazo.Text = DateDiff(DateInterval.Day, mUltima2, mUltima)

        sRecNum.Text = SX_GETSTRING("F_RECNUM")

        Me.sTotCom.Text = Format(SX_GETDOUBLE("F_TOTLIQ"), "###,###,##0.00")
        Me.sTotIva.Text = Format(SX_GETDOUBLE("F_IVA"), "###,###,##0.00")
        Me.sTotSem.Text = Format(mSemIva, "###,###,##0.00")
        Me.sTotCus.Text = Format(SX_GETDOUBLE("F_TOTCUS"), "###,###,##0.00")
        Me.sLucro.Text = Format(mLucro, "###,###,##0.00")

        Me.sRecvd.Text = Format(SX_GETDOUBLE("F_RECVD"), "###,###,##0.00")
        Me.sMissing.Text = Format(mLeft, "###,###,##0.00")

        sLocal.EditText = SX_GETSTRING("F_LOCAL")

        sEntregaLocal.Text = SX_GETSTRING("F_LOCAL")
        sEntregaAddr1.Text = SX_GETSTRING("F_LADDR_1")
        sEntregaAddr2.Text = SX_GETSTRING("F_LADDR_2")
        sEntregaCity.Text = SX_GETSTRING("F_LCITY")
        sEntregaPostal.Text = SX_GETSTRING("F_LPOSTAL")
        sEntregaPtlNm.Text = SX_GETSTRING("F_LPTL_NM")
        sEntregaCountry.Text = SX_GETSTRING("F_LCOUNTRY")

        sMotivoAnula.Text = SX_GETSTRING("F_MOTIVO")

        sControlo.Text = SX_GETSTRING("F_HASH_STR")

        ' The header table is closed before the notes are read.
        SX_Close()

        Call xGetNotes("F", mNumber)
        sNotes.Text = mNotesText
        mOrigNotes = mNotesText

        mMargem = 0

        If mStatus = "A" Then
            lblStatus.Text = "Open"
        ElseIf mStatus = "B" Then
            lblStatus.Text = "Pending"
        ElseIf mStatus = "C" Then
            lblStatus.Text = "Closed"
        ElseIf mStatus = "X" Then
            lblStatus.Text = "Bad Credit"
        ElseIf mStatus = "D" Then
            lblStatus.Text = "Cancelled"
        Else
            lblStatus.Text = mStatus
        End If

        ' The totals shown below are the module values mTotLiq, mTotIva, mTotComIva, mTotCusto,
        ' mTotLucro and mMargem as they stand after this call.
        Call xCalcDocCli(mNumber)
        mMargem = Round(mMargem, 2)

        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")

        Margem.Text = Format(mMargem, "###0.00") & " %"

        Dim mValor(1) As Double

        mMargem = Round(mMargem, 2)

        ' The pie splits 100 between cost and profit: a margin of 23.45 gives Cost 76.55 and
        ' Profit 23.45.
        mValor(0) = 100 - mMargem
        mValor(1) = mMargem

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True

        Chart1.Legends("Default").Enabled = False

        Dim mXValues(1) As String

        mXValues(0) = "Cost"
        mXValues(1) = "Profit"

        Chart1.Series("Series1").Points.DataBindXY(mXValues, mValor)

        Chart1.DataBind()
        Chart1.Refresh()

        xTable2.Clear()

        xUse(fPCFMOV, "SHARE")

        ' Seeks the first movement with key "2" plus the document number. The loop reads records
        ' in index order until the type or number changes or end of file is reached.
        SX_SetOrder(sx_TagArea("PCFMOVB"))
        SX_SetDeleted(-1)
        Call sx_seek("2" & mNumber)
        Do While SX_GETSTRING("A_TYPE") = "2" And SX_GETSTRING("A_NUMBER") = mNumber And SX_EOF() = 0
            Dim xRow As DataRow = xTable2.NewRow

            mQuant = SX_GETDOUBLE("A_QUANT")
            mUnit = SX_GETDOUBLE("A_UNIT")

            ' The line value is worked out as quantity times unit price, not read from the file.
            Dim mTotal As Double = mQuant * mUnit

            xRow("Line") = SX_GETSTRING("A_LINHA")
            xRow("Product") = SX_GETSTRING("A_PRODUCT")
            xRow("Name") = SX_GETSTRING("A_DESC_1")
            ' This format drops decimals, and a zero quantity shows as empty text.
            xRow("Quant") = Format(SX_GETDOUBLE("A_QUANT"), "###,###,###")
            xRow("Value") = Format(mTotal, "###,###,##0.00")


            xTable2.Rows.Add(xRow)

            sx_skip(1)
        Loop
        SX_Close()

        Grid2.DataSource = xTable2

        ' Tab index 3 is hidden for type G documents.
        If mType = "G" Then
            UltraTabControl1.Tabs(3).Visible = False
        Else
            UltraTabControl1.Tabs(3).Visible = True
        End If

        xUse(fPCFCNF, "SHARE")
        SX_GoTop()
        ' The closing date is read from the first record of the configuration table.
        Dim mMovFech As Date = xx_GetDateString("R_FOR_CLO")
        SX_Close()

        ' Save starts visible, and each later rule can only hide it. For non-open documents the
        ' year is compared as text, so a 2011 date hides Save and a 2009 date does not.
        btnSave.Visible = True
        If mStatus = "A" Then
            btnSave.Visible = True
        Else
            If Mid(DTOS(mDataF), 1, 4) > "2010" Then
                btnSave.Visible = False
            End If
        End If

        ' Any document dated before the configured closing date, or on or before mMthClo, cannot
        ' be saved, whatever its status.
        If mDataF < mMovFech Then btnSave.Visible = False
        If mDataF <= mMthClo Then btnSave.Visible = False

        ' Operators limited by opOperLim cannot save G, T or $ documents.
        If opOperLim = "S" And InStr("GT$", mType) > 0 Then
            btnSave.Visible = False
        End If

        ' The final visibility of Save decides whether the fields are opened for editing or
        ' protected.
        If btnSave.Visible = True Then xOpenEdit() Else xProtect()

        If mType = "$" Then
            sPrazo.Visible = False
        Else
            sPrazo.Visible = True
        End If

        ' The cancellation reason and its label appear only for cancelled (D) documents.
        If mStatus = "D" Then
            sMotivoAnula.Visible = True
            Label2.Visible = True
        Else
            sMotivoAnula.Visible = False
            Label2.Visible = False
        End If

        Dim xErrMsg As Object
        If Trim(xErrMsg) <> "" Then
            MsgBox(xErrMsg, MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        End If

    End Function
    Public Function xLoadClientData()

        xUse(fPCFCLI, "SHARE")

        ' Looks up the client by the code read from the document header. If the code is not found,
        ' the contact fields are left unchanged, and the credit limits show whatever mPlafond and
        ' mPlafInt already held.
        SX_SetOrder(SX_TagArea("PCFCLI1"))
        Call sx_seek(mCliCode)

        Dim mWarn As Object
        If sx_Found() = True Then
            mCliCode = SX_GETSTRING("C_CLIENT")
            mCliName = SX_GETSTRING("C_NAME")

            sPhone.Text = SX_GETSTRING("C_PHONE1")
            sFax.Text = SX_GETSTRING("C_PHONE2")
            ' The third phone field is shown as the email address, in lower case.
            sEmail.Text = SX_GETSTRING("C_PHONE3").ToLower
            sMovel.Text = SX_GETSTRING("C_PHONE4")

            mWarn = SX_GETSTRING("C_WARN")

            mNivel = SX_GETSTRING("C_NIVEL")
            mPlafMoe = SX_GETSTRING("C_PLAF_MOE")
            mPlafond = SX_GETDOUBLE("C_PLAFOND")
            mPlafInt = SX_GETDOUBLE("C_PLAF_INT")
        End If

        ' The pound sign is always added, whatever currency is in mPlafMoe.
        sPlafond.Text = Format(mPlafond, "###,###,##0") & " £"
        sPlafInt.Text = Format(mPlafInt, "###,###,##0") & " £"

        ' The record number is stored after the seek, found or not, and before the table is
        ' closed.
        mPointerP2 = SX_RECNO()

        SX_Close()

        ' The locations are reloaded now that the client code is final, although Load already
        ' loaded them once.
        Call xLoadLocais()

        ' Any non-blank client warning is shown once the client table is closed.
        If Trim(mWarn) <> "" Then
            MsgBox(mWarn, MsgBoxStyle.Information, mSystemName)
        End If

    End Function
End Class
