' Builds a sales-by-client report. The load handler fills the client, salesperson, client-type and
' department pickers from shared tables. The print handler then rebuilds a temporary DBF table,
' folds the invoices in the chosen date range into one row per client and opens the report viewer.
' The sx_ calls act on whichever table area is currently selected, so every block opens, orders,
' positions, reads and closes in sequence, and the extraction loop switches areas by saved handle.
' lCancel is shared between the cancel/Escape handlers and the extraction loop. The width of the
' client and salesperson combos doubles as a mode flag: narrow means codes, wide means names.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_154_Sales_por_Cliente

    ''' <summary>
    ''' The two widths must stay different, because comparisons such as Width = mWid2 are the only
    ''' record of whether a combo is currently showing names instead of codes.
    ''' </summary>
    Dim mWid1 As Integer = 100         ' Largura do Campo diminuto
    Dim mWid2 As Integer = 300         ' Largura do Campo alargado
    ''' <summary>
    ''' Used as the Y coordinate of the client lookup button; mTop2 below is the Y coordinate of the
    ''' salesperson button.
    ''' </summary>
    Dim mTop1 As Integer = 135         ' Coluna onde esta o Campo que e alargado/diminuido
    Dim mTop2 As Integer = 159         ' Coluna onde esta o Campo que e alargado/diminuido
    ''' <summary>
    ''' X coordinate of a lookup button while its combo is narrow; mRig is the X coordinate used
    ''' while the combo is widened.
    ''' </summary>
    Dim mLef As Integer = 480          ' Coluna onde esta o Botao de Lookup
    Dim mRig As Integer = 680          ' Coluna onde o Botao de Lookup e movimentadao
    ''' <summary>
    ''' Path prefix without extension; ".DBF" and ".CDX" are appended when the temporary table and
    ''' its index are created and reopened.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set by the cancel and Escape handlers, and by the extraction when there is nothing to
    ''' report; btnPrint_Click stops when it is True.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_154_Sales_por_Cliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Find Clients
        sCliCode.Items.Clear()
        ' XUSE opens the table, and the following sx_ calls act on it until sx_Close, so the codes
        ' are listed in PCFCLI1 tag order.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        ' Salespersons 
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        ' Client Types
        XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Type"
        ' The row limit is set to the record count so that every type row can be shown.
        Dim lValue As Object = sx_RecCount()
        sType.MaxVisible = lValue
        sx_GoTop()
        ' The row index follows AddRow, so row n receives the nth record read.
        Dim nLin As Object = 0
        While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(nLin, 0) = sx_GetString("T_CODE")
            sType.ItemText(nLin, 1) = sx_GetString("T_NAME")
            nLin += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Departments
        XUSE(fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        lValue = sx_RecCount()
        sDept.MaxVisible = lValue
        sx_GoTop()
        nLin = 0
        While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(nLin, 0) = sx_GetString("A_CODE")
            sDept.ItemText(nLin, 1) = sx_GetString("A_NAME")
            nLin += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Diminuir/alargar Clientes e Vendedores
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' Datas para Filtro - Mes Actual
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today

        ' Progress Bar
        lExtract.Visible = False
        UltraProgressBar1.Visible = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is read by the extraction loop after Application.DoEvents, so pressing Cancel
        ' during a run stops it there.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Disabled so that a second click cannot start another extraction over the same temporary
        ' file.
        btnPrint.Enabled = False
        lCancel = False
        ' A widened client combo holds a name; xPosCli swaps it for the code, because the
        ' extraction filter compares client codes.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' Ficheiro de Saida
        w_file = mTempFolder & "T0000154"

        ' Cria o Temporario
        xCriaTempFile(w_file)

        ' Extrai os Dados
        xExtraiDados()
        ' The cancel handlers dispose the form while the loop is still running, so the button is
        ' re-enabled only if the form still exists.
        If lCancel = True Then
            If Not Me.IsDisposed Then btnPrint.Enabled = True
            Exit Sub
        End If

        ' Cursor estado Inicial
        mReport = mPath8 & "CR_PCF154.rpt"
        mRepName = "Sales by Client between " & sDateFrom.Text & " and " & sDateTo.Text
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""

        Me.Cursor = Cursors.Default

        ' Verifica se o Relatório existe
        If System.IO.File.Exists(mReport) = False Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            Exit Sub
        End If
        ' The form is disposed before the report dialog opens, but this handler keeps running and
        ' shows the dialog modally.
        Me.Dispose()

        ' Faz o Report
        Dim PCFMAP_154_Report = New CRPrint
        PCFMAP_154_Report.ShowDialog()
        PCFMAP_154_Report.Dispose()

    End Sub

    ''' <summary>
    ''' Puts the lookup button back in its narrow position and resolves the typed text through the
    ''' name index PCFCLI2. On a match the combo receives the client code. Otherwise a warning is
    ''' shown for non-blank text and the text is kept unchanged. Blank text stays blank, which later
    ''' means no client filter.
    ''' </summary>
    Function xPosCli() As Object

        CliControl.Location = New System.Drawing.Point(mLef, mTop1)

        ' Esconde o Campo
        sCliCode.Width = mWid1
        Dim w_Codigo As String = sCliCode.Text

        ' Le o CliCode e Põe Nome
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        ' The text is padded or cut to 35 characters so that it forms a full key for the name
        ' index; a name of 5 letters gets 30 trailing spaces.
        sx_Seek(Mid(w_Codigo & Space(35), 1, 35))
        If sx_Found() <> 0 Then
            mCliCode = sx_GetString("C_CLIENT")
        Else
            If Trim(w_Codigo) <> "" Then MsgBox("Client " & Trim(w_Codigo) & " not found", MsgBoxStyle.Exclamation)
            mCliCode = w_Codigo
        End If
        sx_Close()

        ' Chama no Programa
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Turns the salesperson name in the combo back into its code with sx_Locate on A_NAME, a
    ''' search by expression rather than an index seek. A name that is not found quietly becomes
    ''' blank, which removes the salesperson filter.
    ''' </summary>
    Function xPosVend() As Object

        ' Posiciona o Botao de Lookup
        VendControl.Location = New System.Drawing.Point(mLef, mTop2)

        Dim w_Codigo As String = Trim(sVendCode.Text)
        Dim w_Nome As Object

        ' Le o VendCode e Põe Nome
        XUSE(fPCFVEN, "SHARE")
        ' Chooses a delimiter that is not inside the name: O'Neil gives the expression A_NAME =
        ' "O'Neil", while a name without an apostrophe is wrapped in single quotes.
        Dim w_Delim As String = If(InStr(w_Codigo, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & w_Delim & w_Codigo & w_Delim, 0, 0) <> 0 Then
            w_Nome = sx_GetString("A_CODE")
        Else
            w_Nome = ""
        End If
        sx_Close()

        ' Ajusta Larguras
        sVendCode.Width = mWid1
        sVendCode.Text = w_Nome
        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' Deletes any previous DBF and CDX, defines the result fields and creates the table. It then
    ''' reopens the table exclusively and builds the TmpCdx1 tag on CLIENTE, which xExtraiDados uses
    ''' to find an existing client row.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        Dim w_Ficheiro As String

        ' Cria ou Abre ficheiro e Apaga Detalhe
        System.IO.File.Delete(w_file & ".DBF")
        w_Ficheiro = w_file & ".CDX"
        System.IO.File.Delete(w_Ficheiro)
        Dim lReply As Object
        Dim lFlags As Integer = 16
        lReply = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, lFlags)

        ' Define Campos
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("DEPTNM", "C", 40, 0)
        sx_CreateField("CONTRIB", "C", 14, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("TIPOCLI", "C", 1, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("RECVD", "N", 12, 2)
        sx_CreateField("RENTAB", "N", 7, 2)
        sx_CreateField("LOGO", "C", 30, 0)

        ' Cria o ficheiro Temporário 
        sx_CreateExec()
        sx_Close()

        ' Abre o TMP para reindexar
        lReply = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The tag is built only after sx_CreateExec has written the table and the table has been
        ' reopened exclusively.
        lReply = sx_IndexTag(w_Ficheiro, "TmpCdx1", "CLIENTE", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Walks invoices through tag PCFFCT3 from the start date and stops once an invoice date passes
    ''' the end date, which relies on that tag ordering records by invoice date. Every invoice that
    ''' passes the filters is added into the temporary row for its client. Client, salesperson and
    ''' department tables stay open the whole time, and the loop switches between them by the
    ''' handles XUSE returned.
    ''' </summary>
    Function xExtraiDados()

        Dim lReply As Object
        Dim mRecDec As Object
        Dim FromDate As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim ToDate As String = Format(sDateTo.Value, "yyyyMMdd")

        ' FCT Primeiro
        Dim oldFct As Object = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim lSeek As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim lCount As Object = sx_RecCount()
        ' Soft seek stops on the first record at or after the yyyyMMdd key when there is no exact
        ' match; it is switched off straight away so later seeks need an exact match.
        sx_SetSoftSeek(-1)
        sx_Seek(lSeek)
        sx_SetSoftSeek(0)
        ' If nothing lies at or after the start date, or the first record found is already past
        ' the end date, lCancel tells btnPrint_Click to stop.
        If sx_Eof() <> 0 OrElse CDate(xx_GetDateString("F_INV_DT")) > CDate(sDateTo.Value) Then
            MsgBox("No transactions for the selected dates")
            sx_Close()
            lCancel = True
            Exit Function
        End If

        ' Mostra Progress Bar
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        Me.lExtract.Refresh()

        ' Abre Vendedores por Vendedores
        Dim oldVen As Object = XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))

        ' Abre Depts por Depts
        Dim oldDpt As Object = XUSE(fPCFDPT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDPT1"))

        ' Abre Tabela de Clientes por Clientes
        Dim oldCli As Object = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        ' Abre o Ficheiro Temp
        lReply = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Reindex()
        ' Returns to the invoice area, still positioned on the record found by the soft seek.
        sx_Select(oldFct)
        Dim lCnt As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar moves once per 50 records; a table of 10,000 records gives Maximum 200.
        UltraProgressBar1.Maximum = lCount / 50

        ' Percorre o FCT
        While sx_Eof() = 0

            ' Permite interrupcao
            Application.DoEvents()
            If lCancel = True Then
                ' Closes every open area, the temporary table included, and leaves lCancel True so
                ' that no report is opened.
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            ' Mostra % Progresso
            lCnt += 1
            If (lCnt Mod 50) = 0 Then
                UltraProgressBar1.Value = lCnt / 50
                UltraProgressBar1.Refresh()
            End If

            ' Variaveis do FACTURADO 
            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            Dim mCliente As Object = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            Dim mData As Date
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                mData = mNodate
            Else
                mData = xx_GetDateString("F_INV_DT")
            End If
            mVend = sx_GetString("F_VEND")
            Dim mCont As Object = sx_GetString("F_SIN")
            Dim mMoeda As String = sx_GetString("F_MOEDA")
            Dim mClass As Object = sx_GetString("F_CLASS")
            Dim mDept As Object = sx_GetString("F_DEPT")
            Dim mValor As Object = sx_GetDouble("F_TOTLIQ")
            ' Non-GBP net totals are converted with the stored rate: 100.00 at rate 1.15 gives
            ' 115.00, rounded to 2 decimals.
            If mMoeda <> "GBP" Then
                mCambio = sx_GetDouble("F_CAMBIO")
                mValor = Round(mValor * mCambio, 2)
            End If
            Dim mIva As Object = sx_GetDouble("F_IVA")
            Dim mCustoFct As Object = sx_GetDouble("F_TOTCUS")

            ' Se for Nota de Credito Inverte
            If mDocTp = "C" Then
                mValor = mValor * -1
                mIva = mIva * -1
                mCustoFct = mCustoFct * -1
            End If

            ' Verifica se Cliente esta no Intervalo do Programa
            Dim aceita As Object = True
            If sCliCode.Text <> "" Then
                ' The chosen code is padded to the 8-character field width before the comparison.
                If mCliente <> Mid(sCliCode.Text & Space(8), 1, 8) Then
                    aceita = False
                End If
            End If

            ' Verifica se Vendedor esta no Intervalo do Programa
            If sVendCode.Text <> "" Then
                ' Only the first 4 characters are compared, which matches the 4-character VEND
                ' field.
                If mVend <> Mid(sVendCode.Text & Space(8), 1, 4) Then
                    aceita = False
                End If
            End If

            ' Verifica Se Departamento esta no Intervalo do Programa
            If sDept.EditText <> "" Then
                ' A one-character department such as "A" is padded to "A " to match the
                ' 2-character field.
                If mDept <> Mid(sDept.EditText & Space(1), 1, 2) Then
                    aceita = False
                End If
            End If


            ' Se não for FACTURA, FACTURA DIRECTA ou DEVOLUÇÂO entao fora PCFFCT$
            Dim PCFFCT_Text As String = "FCD$"

            ' Estado de Facturas a ser Consideradas
            Dim FCTx_Text As String = "BCX"

            ' Verifica Intervalos
            If InStr(PCFFCT_Text, mDocTp) <= 0 Then
                aceita = False
            Else
                If InStr(FCTx_Text, mStatus) <= 0 Then
                    aceita = False
                End If
            End If

            Dim mClient As Object
            ' The client's type is read for every invoice, accepted or not, because the type
            ' filter below needs it; a client that cannot be read gets "?".
            sx_Select(oldCli)
            sx_Seek(mCliente)
            If sx_Eof() = 0 Then
                mClient = Trim(sx_GetString("C_TYPE"))
            Else
                mClient = "?"
            End If

            ' Verifica Intervalos
            sx_Select(oldFct)
            If Trim(sType.EditText) <> "" Then
                If Trim(sType.EditText) <> mClient Then
                    aceita = False
                End If
            End If

            ' Aceita -- Verifica se Ja existe cabecalho e Actualiza
            If aceita = True Then

                ' Salesperson and department names are looked up only for accepted invoices, and a
                ' missing entry leaves the name blank.
                Dim mVendNam As Object
                sx_Select(oldVen)
                sx_Seek(mVend)
                If sx_Eof() = 0 Then
                    mVendNam = sx_GetString("A_NAME")
                Else
                    mVendNam = ""
                End If

                Dim mDeptNam As Object
                sx_Select(oldDpt)
                sx_Seek(mDept)
                If sx_Eof() = 0 Then
                    mDeptNam = sx_GetString("A_NAME")
                Else
                    mDeptNam = ""
                End If

                ' Verifica se Ja existe agrupamento
                sx_Select(lReply)
                ' The walk-in code is replaced before the seek, so all such invoices share one row.
                If mCliente = "99999999" Then mCliente = "V.D."
                ' The row is created once per client, so its name, salesperson, department, class,
                ' type and tax number come from the first accepted invoice; later invoices only
                ' add to the amounts.
                sx_Seek(mCliente)
                If sx_Found() = 0 Then
                    sx_AppendBlank()
                    sx_PutString("CLIENTE", mCliente)
                    sx_PutString("NOME", mCliName)
                    sx_PutString("VEND", mVend)
                    sx_PutString("VENDNM", mVendNam)
                    sx_PutString("DEPT", mDept)
                    sx_PutString("DEPTNM", mDeptNam)
                    sx_PutString("CLASSE", mClass)
                    sx_PutString("TIPOCLI", mClient)
                    sx_PutString("CONTRIB", mCont)
                    sx_PutDouble("VALOR", 0)
                    sx_PutDouble("IVA", 0)
                    sx_PutDouble("CUSTO", 0)
                End If

                ' Incrementa Valores
                Dim mValWrk As Object = sx_GetDouble("VALOR")
                Dim mFctWrk As Object = sx_GetDouble("IVA")
                Dim mCusWrk As Object = sx_GetDouble("CUSTO")
                Dim mFctRecd As Object = sx_GetDouble("RECVD")
                sx_PutDouble("VALOR", mValWrk + mValor)
                sx_PutDouble("IVA", mFctWrk + mIva)
                If opRent = "S" Then
                    sx_PutDouble("CUSTO", mCusWrk + mCustoFct)
                End If
                sx_PutDouble("RECVD", mFctRecd + mRecDec)

                ' Calcula a Rentabilidade
                Dim lCalc As Object = sx_GetDouble("VALOR") - sx_GetDouble("IVA")
                If opRent = "S" Then
                    mCusto = sx_GetDouble("CUSTO")
                    Dim lRentab As Object
                    If lCalc <> 0 Then
                        lRentab = 100 - ((mCusto / lCalc) * 100)
                    Else
                        lRentab = 100
                    End If
                    sx_PutDouble("RENTAB", lRentab)
                End If

            End If

            ' Segue
            sx_Select(oldFct)
            ' After the step forward, an invoice dated past the end date moves the pointer to the
            ' bottom and one beyond, so sx_Eof ends the loop.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    mData = xNodate
                Else
                    mData = xx_GetDateString("F_INV_DT")
                End If
                If mData > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        End While
        sx_CloseAll()
        ' Set to full explicitly, because Maximum was based on the whole table while only the date
        ' range is walked.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    ''' <summary>
    ''' Switches modes: a narrow combo widens and lists names, and a wide combo has its name
    ''' resolved to a code by xPosVend and lists codes again. The width after the switch decides
    ''' which list is loaded; the name list uses the table's default order.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        ' Rearranja-se - Posição do Campo e Botão e Controles
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        ' Tabela de Vendedores
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Same switch for clients; the name list is read in PCFCLI2 order. When the combo narrows,
    ''' focus moves to the salesperson combo.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' Rearranja-se - Posição do Campo e Botão e Controles
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        ' Tabela de Clientes
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        ' Leaving the client combo for the salesperson combo resolves a pending client name to its
        ' code.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' Resolves a pending salesperson name when focus reaches Print, so the filter in
        ' xExtraiDados compares a code.
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    Private Sub PCFL32S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape sets lCancel and disposes the form, the same as the Cancel button.
        If e.KeyCode = Keys.Escape Then
            lCancel = True
            Me.Dispose()
        End If
    End Sub

End Class
