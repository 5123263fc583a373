' Builds a product sales report from the movements table, filtered by the choices on this form. On
' load, the form fills its pick lists from the family, client, agent, operator, terminal, product
' type and region tables. Print runs a fixed sequence: xCriaTempFile rebuilds an empty temporary
' table at w_file, and xExtraiDados copies each qualifying movement line into it and then drops
' excluded families. Print then sets the shared report globals and opens CRPrint. The client and
' agent combos switch between a narrow code list and a wide name list; xPosCli and xPosVend turn a
' chosen name back into a code before extraction compares it.
Imports Apollo.ApolloAPI
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class PCFMAP_190_Sales_Produto

    ''' <summary>
    ''' The width of the client and agent combos also records which mode they are in: mWid1 means
    ''' the combo lists codes, mWid2 means it lists names. The other handlers test sCliCode.Width
    ''' and sVendCode.Width against these values.
    ''' </summary>
    Dim mWid1 As Integer = 100
    Dim mWid2 As Integer = 300
    ''' <summary>
    ''' mTop1 and mTop2 are the rows of the client and agent toggle controls; mLef and mRig place
    ''' those controls beside a narrow or a wide combo.
    ''' </summary>
    Dim mTop1 As Integer = 40
    Dim mTop2 As Integer = 64
    Dim mLef As Integer = 235
    Dim mRig As Integer = 435
    ''' <summary>
    ''' Temporary table path without an extension; btnPrint_Click sets it, xCriaTempFile creates the
    ''' .DBF there, and xExtraiDados reopens it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Set by the Cancel button and by xExtraiDados when the date range is empty; btnPrint_Click
    ''' checks it after extraction, and the extraction loop polls it after each DoEvents.
    ''' </summary>
    Dim lCancel As Boolean = False
    Private Sub PCFMAP_190_Itens_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' rec is the row index for ItemText, reset to 0 before each grid fill, so row n gets the
        ' nth record read.
        Dim rec As Object

        ' sFamLen holds how many leading characters of a product code make up its family, used for
        ' the family filter and the FAMILIA column.
        sFamLen.Text = mClassLen

        ' Familia
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        sx_GoTop()
        rec = 0
        ' Each table is walked from its first record until sx_Eof stops returning 0, then closed
        ' before the next table is opened.
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(rec, 0) = sx_GetString("F_CODE")
            sFam.ItemText(rec, 1) = sx_GetString("F_NAME")
            rec += 1
            sx_Skip(1)
        End While
        sx_Close()

        Dim mCODE As String

        ' Cliente
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))  ' by Code
        sx_GoTop()
        While sx_Eof() = 0
            mCODE = sx_GetString("C_CLIENT")
            sCliCode.Items.Add(mCODE)
            sx_Skip(1)
        End While
        sx_Close()

        ' S/ Pessoa Agente
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            mCODE = sx_GetString("A_CODE")
            sVendCode.Items.Add(mCODE)
            sx_Skip(1)
        End While
        sx_Close()

        ' Operadores
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE1"))
        sOper.MaxVisible = 6
        sx_GoTop()
        rec = 0
        While sx_Eof() = 0
            sOper.AddRow()
            sOper.ItemText(rec, 0) = sx_GetString("O_OPER")
            sOper.ItemText(rec, 1) = sx_GetString("O_NAME")
            rec += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Terminais
        XUSE(fPCFTER, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTER1"))
        sTermid.MaxVisible = 6
        sx_GoTop()
        rec = 0
        While sx_Eof() = 0
            sTermid.AddRow()
            sTermid.ItemText(rec, 0) = sx_GetString("T_TERMID")
            sTermid.ItemText(rec, 1) = sx_GetString("T_LOCAL")
            rec += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Product Types
        XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Type"
        Dim nTot As Object = sx_RecCount()
        ' MaxVisible is set to the record count so the full type list shows without scrolling.
        sType.MaxVisible = nTot
        sx_GoTop()
        rec = 0
        While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(rec, 0) = sx_GetString("T_CODE")
            sType.ItemText(rec, 1) = sx_GetString("T_NAME")
            rec += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Regions
        XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Region"
        nTot = sx_RecCount()
        sRegion.MaxVisible = nTot
        sx_GoTop()
        rec = 0
        While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(rec, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(rec, 1) = sx_GetString("R_NAME")
            rec += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Both combos start narrow, in code mode, matching the code lists just loaded.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' Default
        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = False
        sNC_VD.Checked = True

        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sCancelled.Checked = False

        ' Datas
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today

        ' lExtract stays hidden until xExtraiDados finds movements in the range.
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' lCancel is set before Dispose so an extraction loop still running sees it at its next
        ' DoEvents check and closes its tables.
        lCancel = True
        Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The button stays disabled through extraction so a second click cannot rebuild the
        ' temporary table while it is being filled.
        btnPrint.Enabled = False
        lCancel = False
        mPrtFilter = ""

        mRepName = "Produts Sold between " + sDateFrom.Text + " and " + sDateTo.Text

        ' Abre relatorio temporario
        w_file = mTempFolder + "T0000190"
        xCriaTempFile(w_file)
        xExtraiDados()
        ' lCancel is True here when no movements fell in the range or when the operator
        ' interrupted the loop, and the report is not opened.
        If lCancel Then
            Exit Sub
        End If

        mReport = mPath8 + "CR_PCF190.rpt"
        mSubRep = ""
        mPrtFilter = ""
        ' These globals are set before CRPrint is created; mSelectedSort names the NOME column,
        ' which holds the client code and name.
        mChangeSeq = True
        mSelectedSort = "NOME"
        If sSumario.Checked Then
            mSummary = True
        End If

        Cursor = System.Windows.Forms.Cursors.Default

        ' If the report file is missing, the button is re-enabled so the user can retry; the
        ' temporary table is already filled.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", 16)
            btnPrint.Enabled = True
            Exit Sub
        End If

        ' The filter form is disposed before the report dialog is shown modally, and the dialog is
        ' disposed once it closes.
        Dispose()
        Dim rptObj As CRPrint
        rptObj = New CRPrint
        rptObj.ShowDialog()
        rptObj.Dispose()
    End Sub

    ' Alterar o tamanho dos combos
    Function xPosCli()
        ' Returns the client combo to code mode. The text, a name in wide mode, is padded or cut
        ' to 35 characters to match the indexed field before the seek in PCFCLI2 order. For
        ' example, "ACME" becomes "ACME" plus 31 spaces. A match writes C_CLIENT back into the
        ' combo.
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mCliName As String
        mCliName = sCliCode.Text
        ' Client/Company Code
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        sx_Seek(Mid(mCliName + Space(35), 1, 35))
        If sx_Found() <> 0 Then
            mCliCode = sx_GetString("C_CLIENT")
        Else
            If Trim(mCliName) <> "" Then MsgBox("Client " & Trim(mCliName) & " not found", MsgBoxStyle.Exclamation)
            ' A blank or unmatched entry is kept as typed, so a code entered directly still
            ' reaches the client filter unchanged; only a non-blank miss shows the warning.
            mCliCode = mCliName
        End If
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    Function xPosVend()
        ' Returns the agent combo to code mode by finding the agent whose A_NAME equals the
        ' trimmed combo text and writing its A_CODE back. With no match the combo is cleared, so
        ' the agent filter is dropped and no warning is shown.
        VendControl.Location = New Point(mLef, mTop2)

        Dim mVendName = Trim(sVendCode.Text)
        Dim mVendCode

        ' S/ Pessoa Agente
        XUSE(fPCFVEN, "SHARE")
        Dim mQuote As String = "'"
        ' The locate expression is quoted with apostrophes unless the name itself contains one. A
        ' name such as O'Neil gives A_NAME = "O'Neil", which keeps the expression well formed.
        If InStr(mVendName, "'") > 0 Then
            mQuote = """"
        End If
        If sx_Locate("A_NAME = " + mQuote + mVendName + mQuote, 0, 0) Then
            mVendCode = sx_GetString("A_CODE")
        Else
            mVendCode = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = mVendCode
        sVendCode.Refresh()
    End Function
    Function xCriaTempFile(ByRef w_file As String)
        ' Any earlier table and index at this path are deleted first, so every run starts from an
        ' empty table.
        System.IO.File.Delete(w_file + ".DBF")
        System.IO.File.Delete(w_file + ".CDX")
        Dim w_elem As Object
        ' w_regs equals the number of sx_CreateField calls below (37), and the field list is only
        ' written to disk by sx_CreateExec.
        Dim w_regs As Integer = 37
        w_elem = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_regs)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DOCTP", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        ' PRODUTO and FAMILIA are 12 characters wide, so the family prefix from sFamLen fits
        ' within the product width.
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("FAMILIA", "C", 12, 0)
        sx_CreateField("DESC1", "C", 35, 0)
        sx_CreateField("DESC2", "C", 35, 0)
        sx_CreateField("DESC3", "C", 35, 0)
        sx_CreateField("DESC4", "C", 35, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("TERMID", "C", 2, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("GRUPO", "C", 3, 0)
        sx_CreateField("OBRA", "C", 8, 0)
        sx_CreateField("REGIAO", "C", 4, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("UNIT1", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 6, 2)
        sx_CreateField("DESCT2", "N", 6, 2)
        sx_CreateField("DESCT3", "N", 6, 2)
        sx_CreateField("DESCT4", "N", 6, 2)
        sx_CreateField("UNIT2", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 5)
        sx_CreateField("PONTOS", "N", 8, 0)
        w_elem = sx_CreateExec()
        sx_Close()
    End Function
    Function xExtraiDados()
        ' Collects the filter choices, seeks the first movement on or after the From date, and
        ' walks forward until a record passes the To date. Each line that survives every filter
        ' becomes one row in the temporary table, and excluded families are removed afterwards.
        btnPrint.Enabled = False

        Dim w_status As String
        Dim w_type As String

        Dim w_from As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_to As String = Format(sDateTo.Value, "yyyyMMdd")

        ' Status
        w_status = ""
        If sOpen.Checked Then
            w_status = "A"
        End If
        If sPend.Checked Then
            w_status = w_status + "B"
        End If
        If sClosed.Checked Then
            w_status = w_status + "C"
        End If
        If sStatusX.Checked Then
            w_status = w_status + "X"
        End If
        If sCancelled.Checked Then
            w_status = w_status + "D"
        End If

        ' Document Type
        w_type = ""
        If sInv.Checked Then
            w_type = "F"
        End If
        If sGR.Checked Then
            w_type = w_type + "G"
        End If
        If sNC.Checked Then
            w_type = w_type + "C"
        End If
        If sND.Checked Then
            w_type = w_type + "D"
        End If
        If sVD.Checked Then
            w_type = w_type + "$"
        End If
        If sGT.Checked Then
            w_type = w_type + "T"
        End If
        If sNC_VD.Checked Then
            w_type = w_type + "C"
        End If

        Dim x_movs = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        Dim dat_mov As String
        dat_mov = Format(sDateFrom.Value, "yyyyMMdd")
        ' The total record count of the movements table sets the progress bar scale: one step per
        ' 50 records, so 10,000 records give a maximum of 200.
        Dim w_rec = sx_RecCount()
        ' Soft seek lets the seek land on the first later date when no movement falls exactly on
        ' the From date. Turning it off again keeps the later client and product seeks exact, so a
        ' miss ends at end of file.
        sx_SetSoftSeek(True)
        sx_Seek(dat_mov)
        sx_SetSoftSeek(False)
        ' Eof here means no record on or after the From date, and a first record past the To date
        ' means none in the range. lCancel is set so btnPrint_Click
        ' stops before opening the report.
        If sx_Eof() = -1 OrElse xx_GetDateString("A_DATE") > CDate(sDateTo.Value) Then
            MsgBox("No transactions for the selected dates", vbOKOnly + vbInformation)
            sx_Close()
            btnPrint.Enabled = True
            lCancel = True
            Exit Function
        End If
        lExtract.Visible = True
        lExtract.Refresh()

        Dim w_rec2 = 0
        ' Com barra de progresso
        Dim x_cli = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        Dim x_prod = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim x_work = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' The temporary table was the last area opened, so the movements area is selected again
        ' before the loop reads it.
        sx_Select(x_movs)

        Dim mOK As Boolean

        Dim k As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = w_rec / 50
        While sx_Eof() = 0

            ' DoEvents lets a Cancel click run during the loop; when lCancel is then set, every
            ' open area is closed and the extraction stops.
            System.Windows.Forms.Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", 0 + 48)
                Exit Function
            End If
            k += 1
            If k Mod 50 = 0 Then
                UltraProgressBar1.Value = k / 50
                UltraProgressBar1.Refresh()
            End If
            Dim w_produto
            Dim w_desc1
            Dim w_desc2
            Dim w_desc3
            Dim w_desc4
            Dim w_iva_tp
            Dim w_client
            Dim w_dat_doc As Date
            Dim w_name
            Dim w_oper
            Dim w_dept, w_class
            Dim w_famil
            Dim w_obra, w_regiao
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            mStockTp = sx_GetString("A_STOCK_TP")
            w_produto = sx_GetString("A_PRODUCT")
            w_desc1 = sx_GetString("A_DESC_1")
            w_desc2 = sx_GetString("A_DESC_2")
            w_desc3 = sx_GetString("A_DESC_3")
            w_desc4 = sx_GetString("A_DESC_4")
            w_client = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")
            ' A date field starting with a space is treated as empty and replaced by xNodate
            ' instead of being converted.
            If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                w_dat_doc = xNodate
            Else
                w_dat_doc = xx_GetDateString("A_DATE")
            End If
            mStatus = sx_GetString("A_STATUS")
            mVend = sx_GetString("A_VEND")
            w_oper = sx_GetString("A_OPER")
            mTermId = sx_GetString("A_TERMID")
            w_dept = sx_GetString("A_DEPT")
            w_class = sx_GetString("A_CLASS")
            w_obra = sx_GetString("A_OBRA")
            w_regiao = sx_GetString("A_REGION")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")
            ' Lines with document type C get a negative quantity, which then flows into the price
            ' calculation, PESO and CUSTO.
            If mDocTp = "C" Then
                mQuant = mQuant * -1
            End If
            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            w_iva_tp = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetDouble("A_IVA")
            mCusto = sx_GetDouble("A_CUSTOS")
            mGrupo = sx_GetString("A_GRUPO_P")

            ' The family is the product's first sFamLen characters; with sFamLen 3, product ABC123
            ' gives family ABC.
            w_famil = Mid(w_produto, 1, sFamLen.Text)

            ' mLiq and mUnitAfterDiscount, written to the table below, are not assigned in this
            ' file apart from the discount step, so they hold the values this call leaves.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, w_iva_tp, mTaxaIva, mMoeda, mCambio)
            ' A_DOWN_TP "2" takes A_DOWN as a percentage off the net amount: mLiq 200 with A_DOWN
            ' 10 becomes 180.
            If sx_GetString("A_DOWN_TP") = "2" Then
                mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
            End If

            mOK = True
            ' A_TYPE is compared as a string, so any type sorting before "2" (for example "0" or
            ' "1") is excluded.
            If mType < "2" Then
                mOK = False
            End If

            ' Excluir items a 0
            If mOK = True Then
                If Trim(w_produto) = "" And mQuant = 0 Then
                    mOK = False
                End If
            End If

            ' Pesquisar Clientes
            If mOK = True Then
                If sCliCode.Text <> "" Then
                    ' The filter text is padded or cut to the field width before comparing: 8
                    ' characters for client, 4 for agent and operator, and 2 for terminal.
                    If w_client <> Mid(sCliCode.Text + Space(8), 1, 8) Then
                        mOK = False
                    End If
                End If
            End If

            ' Agente
            If mOK = True Then
                If sVendCode.Text <> "" Then
                    If mVend <> Mid(sVendCode.Text + Space(8), 1, 4) Then
                        mOK = False
                    End If
                End If
            End If

            If mOK = True Then
                If sOper.Text <> "" Then
                    If w_oper <> Mid(sOper.Text + Space(8), 1, 4) Then
                        mOK = False
                    End If
                End If
            End If

            If mOK = True Then
                If sTermid.Text <> "" Then
                    If mTermId <> Mid(sTermid.Text + Space(8), 1, 2) Then
                        mOK = False
                    End If
                End If
            End If

            ' The group and family checks run even when mOK is already False. They can only clear
            ' it, so the result is the same.
            If sGrupo.Text <> "" Then
                If mGrupo <> Mid(sGrupo.Text + Space(3), 1, 3) Then
                    mOK = False
                End If
            End If

            If sFam.EditText <> "" Then
                If w_famil <> Mid(sFam.EditText, 1, sFamLen.Text) Then
                    mOK = False
                End If
            End If

            If mOK = True Then
                ' The status set is checked only after the document type is found in w_type.
                If InStr(w_type, mDocTp) <= 0 Then
                    mOK = False
                Else

                    If InStr(w_status, mStatus) <= 0 Then
                        mOK = False
                    End If
                End If
            End If


            ' Selecao de NC/VD(96/97)
            If mDocTp = "C" Then
                ' Credit notes are split by whether the client is 99999999. With both boxes
                ' checked all are kept. With only sNC, those for 99999999 are dropped; with only
                ' sNC_VD, only those are kept. With neither checked, all are dropped.
                If Not (sNC.Checked And sNC_VD.Checked) Then
                    If sNC.Checked And (Not sNC_VD.Checked) Then
                        If w_client = "99999999" Then
                            mOK = False
                        End If
                    Else
                        If (Not sNC.Checked) And sNC_VD.Checked Then
                            If w_client <> "99999999" Then
                                mOK = False
                            End If
                        Else
                            If (Not sNC.Checked) And (Not sNC_VD.Checked) Then
                                mOK = False
                            End If
                        End If
                    End If
                End If
            End If

            ' Tipo de Cliente
            If sType.EditText <> "" Then
                ' The client's C_TYPE is read by seeking w_client in PCFCLI1 order. A client that
                ' is not found leaves the type empty, so any non-blank type filter rejects the
                ' line.
                Dim type_client = ""
                sx_Select(x_cli)
                sx_Seek(w_client)
                If sx_Eof() = 0 Then
                    type_client = Trim(sx_GetString("C_TYPE"))
                End If
                If sType.EditText <> type_client Then
                    mOK = False
                End If
            End If

            If sRegion.EditText <> "" Then
                If sRegion.EditText <> w_regiao Then
                    mOK = False
                End If
            End If

            ' Only lines that passed every filter are written. The client is looked up again to
            ' build a "code - name" value, which fills both CLIENTE and the NOME sort column.
            If mOK = True Then
                sx_Select(x_cli)
                sx_Seek(w_client)
                If sx_Eof() = 0 Then
                    w_name = Trim(sx_GetString("C_NAME"))
                    w_client = w_client + " - " + w_name
                End If

                Dim Peso
                Dim Ponto
                Peso = 0
                Ponto = 0
                ' Weight applies only to products whose P_CABO is "S": P_WEIGHT is divided by 100
                ' and multiplied by the quantity. P_WEIGHT 250 with quantity 4 gives 10, and a
                ' credit line gives -10.
                If Trim(w_produto) <> "" Then
                    sx_Select(x_prod)
                    sx_Seek(w_produto)
                    If sx_Eof() = 0 Then
                        Ponto = sx_GetDouble("P_PONTOS")
                        If sx_GetString("P_CABO") = "S" Then
                            Peso = sx_GetDouble("P_WEIGHT") / 100
                        Else
                            Peso = 0
                        End If
                    Else
                        Peso = 0
                        Ponto = 0
                    End If
                End If
                Dim w_peso
                w_peso = mQuant * Peso

                sx_Select(x_work)
                ' Each qualifying line becomes one appended row, committed straight away.
                sx_AppendBlank()
                sx_PutString("TIPO", mType)
                sx_PutString("DOCTP", mDocTp)
                sx_PutString("STOCK_TP", mStockTp)
                sx_PutString("PRODUTO", w_produto)
                sx_PutString("FAMILIA", Mid(w_produto, 1, sFamLen.Text))
                sx_PutString("DESC1", w_desc1)
                sx_PutString("DESC2", w_desc2)
                sx_PutString("DESC3", w_desc3)
                sx_PutString("DESC4", w_desc4)
                sx_PutString("CLIENTE", w_client)
                sx_PutString("NOME", Trim(w_client))
                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", w_dat_doc)

                Dim w_mes
                ' MES is year, slash and a two-digit month, so month 3 gives "/03" after the year
                ' and month 11 gives "/11".
                If w_dat_doc.Month < 10 Then
                    w_mes = w_dat_doc.Year & "/0" & w_dat_doc.Month
                Else
                    w_mes = w_dat_doc.Year & "/" & w_dat_doc.Month
                End If

                sx_PutString("MES", w_mes)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutString("OPER", w_oper)
                sx_PutString("TERMID", mTermId)
                sx_PutString("DEPT", w_dept)
                sx_PutString("CLASSE", w_class)
                sx_PutString("GRUPO", mGrupo)
                sx_PutString("OBRA", w_obra)
                sx_PutString("REGIAO", w_regiao)
                sx_PutString("MOEDA", mMoeda)
                sx_PutDouble("CAMBIO", mCambio)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT1", mUnit)
                sx_PutDouble("DESCT1", mDesct1)
                sx_PutDouble("DESCT2", mDesct2)
                sx_PutDouble("DESCT3", mDesct3)
                sx_PutDouble("DESCT4", mDesct4)
                sx_PutDouble("UNIT2", mUnitAfterDiscount)
                sx_PutDouble("LIQ", mLiq)
                ' CUSTO is written as unit cost times signed quantity only when opRent is "S";
                ' otherwise the column is left as appended.
                If opRent = "S" Then
                    sx_PutDouble("CUSTO", mCusto * mQuant)
                End If
                sx_PutDouble("PESO", w_peso)
                sx_PutDouble("PONTOS", Ponto)
                sx_Commit()
                w_rec2 += 1
            End If

            ' The movements area is selected again before skipping, because the loop body last
            ' selected the client, product or temporary area.
            sx_Select(x_movs)
            sx_Skip(1)

            ' Anular pelo Fim
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    w_dat_doc = xNodate
                Else
                    w_dat_doc = xx_GetDateString("A_DATE")
                End If
                If w_dat_doc > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While
        sx_CloseAll()

        ' The exclusion list is applied after all areas are closed, by reopening the temporary
        ' table exclusively.
        Dim w_exclude = Trim(sExclude.Text)
        ' Eliminar as familias excluidas
        If Trim(w_exclude) <> "" Then
            ' The prefix length comes from the first comma-separated entry. For "AB,CD" the comma
            ' is at 3, so pos is 2, and each family's first 2 characters are looked for anywhere
            ' in the whole list. CD123 is deleted, while XY123 stays.
            Dim pos = InStr(w_exclude, ",") - 1
            If pos < 0 Then
                pos = Len(Trim(w_exclude))
            End If
            x_work = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            ' Deleted rows are hidden from the rest of this pass, and the table is then reopened
            ' and packed to remove them for good before the report reads it.
            sx_SetDeleted(True)
            sx_GoTop()
            While sx_Eof() = 0
                Dim w_famil
                w_famil = sx_GetString("FAMILIA")
                If InStr(w_exclude, Mid(w_famil, 1, pos)) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            End While
            sx_Close()
            x_work = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_Pack()
            sx_Close()
        End If
        ' The bar is filled at the end, because its scale came from the whole movements table and
        ' not just the rows in range.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A narrow combo widens and switches to agent names; a wide one is converted back to a
        ' code by xPosVend. The list is then reloaded to match the new width: codes in PCFVEN1
        ' order, or names in the table's default order.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        Dim mVendCode


        ' S/ Pessoa Agente
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                mVendCode = sx_GetString("A_CODE")
                sVendCode.Items.Add(mVendCode)
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                mVendCode = sx_GetString("A_NAME")
                sVendCode.Items.Add(mVendCode)
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Works like the agent toggle, but names are listed in PCFCLI2 order. After converting a
        ' name back to a code, focus moves to the agent combo.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        Dim mCode As String
        Dim mName As String

        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            While sx_Eof() = 0
                mCode = sx_GetString("C_CLIENT")
                sCliCode.Items.Add(mCode)
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            While sx_Eof() = 0
                mName = sx_GetString("C_NAME")
                sCliCode.Items.Add(mName)
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        ' Leaving a wide client combo for the agent combo turns the chosen name into a code first,
        ' so only one combo is in name mode at a time.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub
    ''' <summary>
    ''' This converts a client or salesperson name to a code before Print can run.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' Extraction compares the combo text with fixed-width code fields, so a name left in
        ' either combo would match no movement. The conversion happens as the button takes focus,
        ' before its click runs.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub
End Class
