' Builds a price analysis for one client. Each qualifying movement line and each budget line dated
' on or after a chosen date is priced through RobotNet.xCalcItem and compared with the product's
' list prices. The results go into a temporary indexed DBF, and that file is copied into a
' DataTable shown in Grid2. xCarregaPreços drives the flow: xLoadPreçosCliente rebuilds the temp
' file F0000ANP, fills it in up to two passes, trims each product to the count in sNumero and
' returns the surviving record count, and then the rows are loaded into DT4. Once bound, the grid
' is formatted and coloured, and it can be previewed through a shared PrintDocument or exported to
' an Excel file.
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.Office.Interop

Public Class PCFCLI_Análise_de_Preços
    ''' <summary>
    ''' In-memory table bound to Grid2. Its columns mirror the fields of the temporary DBF in the
    ''' same order of prices and percentages, and it is cleared and refilled on every load that
    ''' returns rows.
    ''' </summary>
    Dim DT4 As New DataTable("Prices")
    Dim mSelectedClient As String = ""
    Dim mSelectedClientName As String = ""
    ''' <summary>
    ''' Read by xCarregaPreços: when it holds "S", the price columns are copied to the grid
    ''' multiplied by 1000, while the percentage columns are copied unchanged.
    ''' </summary>
    Dim mCaboIndic As String
    ''' <summary>
    ''' Shared by the page setup dialog and the print preview, so the paper and margins chosen in
    ''' the dialog carry into the preview.
    ''' </summary>
    Dim c_pdSetup As New PrintDocument
    ''' <summary>
    ''' Holds the tax-type code of the line being processed (A_IVA_TP or I_IVA_TP), which is passed
    ''' to RobotNet.xCalcItem.
    ''' </summary>
    Dim mIvaTp As String

    ''' <summary>
    ''' Defines the DT4 schema before any load, fills the client combo and sets a default start
    ''' date. The column keys defined here are the ones Grid2_InitializeLayout and
    ''' AddConditionalFormatting look up once the table is bound.
    ''' </summary>
    Private Sub PCFCLI_Análise_de_Preços_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dc As DataColumn

        Dc = New DataColumn("Group", GetType(String))
        Dc.MaxLength = 40
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Code", GetType(String))
        Dc.MaxLength = 80
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Name", GetType(String))
        Dc.MaxLength = 210
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Docum", GetType(String))
        Dc.MaxLength = 110
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Date", GetType(Date))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Last", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Tab", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Pct1", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Contract", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Pct3", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Net", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Pct4", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Fab", GetType(Double))
        DT4.Columns.Add(Dc)

        Dc = New DataColumn("Pct6", GetType(Double))
        DT4.Columns.Add(Dc)


        ' Each combo entry is the client code followed directly by the name. xCarregaPreços later
        ' takes the first eight characters of the text as the client code, so the two must stay in
        ' step.
        sCli2.Items.Clear()
        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        ' Walks the client file in the order of tag PCFCLI1, so the list appears in that index
        ' order; the work area is closed once the end is reached.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI1"))
        Apollo.ApolloAPI.sx_GoTop()
        Do While Apollo.ApolloAPI.sx_Eof = 0
            sCli2.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT") & Apollo.ApolloAPI.sx_GetString("C_NAME"))
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        sCli2.MaxDropDownItems = 40

        ' The default analysis window starts fifteen days before today. The loaders compare dates
        ' against this text both in the query filter and again for each record.
        sDate.Text = DateAdd(DateInterval.Day, -15, Today)

        If RobotNet.mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.xPrint()
    End Sub

    ''' <summary>
    ''' Same entry point as the miCalc menu item.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        xCarregaPreços()

    End Sub

    ''' <summary>
    ''' Runs the full analysis for the selected client and binds the result. With the flags set
    ''' below, both the movements pass and the budgets pass run inside xLoadPreçosCliente. An empty
    ''' client makes the loader return False, which does not compare greater than 0, so that case
    ''' and a zero record count both reach the message branch.
    ''' </summary>
    Function xCarregaPreços() As Object
        Dim mGrInd As Object = True
        Dim mEncInd As Object = False
        Dim mOrcInd As Object = True
        Dim mtodosInd As Object = False

        ' Mid$ keeps the first eight characters of the combo text, which is the client-code part
        ' of each entry built in the Load handler.
        If xLoadPreçosCliente(mGrInd, mEncInd, mOrcInd, mtodosInd, Mid$(sCli2.Text, 1, 8)) > 0 Then

            ' Clearing first keeps rows from an earlier client or date out of the new result.
            DT4.Clear()

            ' xLoadPreçosCliente closes the temp file before it returns, so the file is reopened
            ' here exclusively and read from the top, with no order set.
            RobotNet.mTmp = Apollo.ApolloAPI.sx_Use(RobotNet.mTempFolder & "F0000ANP", "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
            Apollo.ApolloAPI.sx_GoTop()
            Do While Apollo.ApolloAPI.sx_Eof = 0
                Dim r As DataRow = DT4.NewRow
                r("Group") = Apollo.ApolloAPI.sx_GetString("GRUPO")
                r("Code") = Apollo.ApolloAPI.sx_GetString("CODIGO")
                r("Name") = Apollo.ApolloAPI.sx_GetString("NOME")
                r("Date") = RobotNetX.xx_GetDateString("DATA")
                r("Docum") = Apollo.ApolloAPI.sx_GetString("DOCUM")
                ' Example: a stored ULTIMO of 0.01234 appears as 12.34 when the indicator is "S".
                ' The PCT fields keep the same value in both branches.
                If mCaboIndic = "S" Then
                    r("Last") = Apollo.ApolloAPI.sx_GetDouble("ULTIMO") * 1000
                    r("Tab") = Apollo.ApolloAPI.sx_GetDouble("TAB") * 1000
                    r("Pct1") = Apollo.ApolloAPI.sx_GetDouble("PCT1")
                    r("Contract") = Apollo.ApolloAPI.sx_GetDouble("OBRA") * 1000
                    r("Pct3") = Apollo.ApolloAPI.sx_GetDouble("PCT3")
                    r("Net") = Apollo.ApolloAPI.sx_GetDouble("LIQ") * 1000
                    r("Pct4") = Apollo.ApolloAPI.sx_GetDouble("PCT4")
                    r("Fab") = Apollo.ApolloAPI.sx_GetDouble("FAB") * 1000
                    r("Pct6") = Apollo.ApolloAPI.sx_GetDouble("PCT6")
                Else
                    r("Last") = Apollo.ApolloAPI.sx_GetDouble("ULTIMO")
                    r("Tab") = Apollo.ApolloAPI.sx_GetDouble("TAB")
                    r("Pct1") = Apollo.ApolloAPI.sx_GetDouble("PCT1")
                    r("Contract") = Apollo.ApolloAPI.sx_GetDouble("OBRA")
                    r("Pct3") = Apollo.ApolloAPI.sx_GetDouble("PCT3")
                    r("Net") = Apollo.ApolloAPI.sx_GetDouble("LIQ")
                    r("Pct4") = Apollo.ApolloAPI.sx_GetDouble("PCT4")
                    r("Fab") = Apollo.ApolloAPI.sx_GetDouble("FAB")
                    r("Pct6") = Apollo.ApolloAPI.sx_GetDouble("PCT6")
                End If

                DT4.Rows.Add(r)
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
            ' Closing every area here releases the temp file, so the next run can delete and
            ' recreate it.
            Apollo.ApolloAPI.sx_CloseAll()
            ' Binding raises Grid2_InitializeLayout and Grid2_InitializeRow, which apply the
            ' number formats, captions and row colours.
            Grid2.DataSource = DT4
            Grid2.Focus()

        Else
            MsgBox("does not existm entradas para este Cliente", MsgBoxStyle.Exclamation)
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the temporary analysis file for one client and returns how many records survive.
    ''' The steps run in a fixed order: lock the controls, recreate F0000ANP with its index, run the
    ''' movements pass when GrInd is True and the budgets pass when OrcInd is True, then cut each
    ''' product down to sNumero rows and pack. Apollo calls act on whichever work area was selected
    ''' last, so every switch between the product file, the source file and the temp file goes
    ''' through sx_Select.
    ''' </summary>
    Function xLoadPreçosCliente(ByVal GrInd As Object, ByVal EncInd As Object, ByVal OrcInd As Object, ByVal TodosInd As Object, ByVal mSelectedClient As Object) As Object
        Dim mdate As Object
        Dim mRef As Object
        Dim mNumber As Object
        Dim mDiscount As Object
        Dim mTaxes As Object
        Dim mFilter As String
        Dim mPrice1 As Double
        Dim mPrice2 As Double
        Dim mPrice3 As Double
        Dim mPrice4 As Double
        Dim mPrice5 As Double
        Dim mPrice6 As Double
        Dim mPct1 As Double
        Dim mPct2 As Double
        Dim mPct3 As Double
        Dim mPct4 As Double
        Dim mPct5 As Double
        Dim mPct6 As Double
        Dim mRecCount As Object
        Dim mNumberLast As Object
        Dim mNumberOrc As Object
        Dim mPro As Object
        Dim mMov1 As Object
        Dim mIte As Object
        Dim mProduct As Object
        Dim mCount As Object
        Dim mLoaded As Object
        Dim mArea As Integer

        mArea = 14

        ' This check runs before any control is disabled, so returning here leaves the form
        ' usable. The caller treats the False result the same as having no rows.
        If Trim(mSelectedClient) = "" Then
            MsgBox("Seleccione primeiro um Cliente", MsgBoxStyle.Critical)
            Return False
        End If

        ' The controls stay disabled while the file is built and are enabled again only at the
        ' end. This keeps a second click from starting another run over the same temp file while
        ' Label1 reports progress.
        btnPrint.Enabled = False
        btnCalc.Enabled = False
        btnExcel.Enabled = False
        btnReturn.Enabled = False
        sCli2.Enabled = False
        sDate.Enabled = False
        sNumero.Enabled = False

        Label1.Text = "Cria ficheiro de trabalho"
        Label1.Refresh()

        ' The old DBF and CDX are deleted so that the file is always rebuilt empty, with the
        ' structure defined below.
        Dim mTmp As Object = RobotNet.mTempFolder & "F0000ANP"
        File.Delete(mTmp & ".DBF")
        Dim mTmp1 As Object = mTmp & ".CDX"
        File.Delete(mTmp1)

        ' The field layout matches DT4: price fields are numeric, width 18 with 5 decimals, and
        ' percentage fields are width 8 with 2 decimals. After CreateExec the file is reopened to
        ' build tag TmpCdx1 on CODIGO+DTOS(DATA). That tag groups the rows by product, in
        ' ascending date within each product, and the trimming step at the end depends on that
        ' grouping.
        Apollo.ApolloAPI.sx_CreateNew(mTmp & ".DBF", "Tmp", RobotNet.SDEFOX, mArea)

        Apollo.ApolloAPI.sx_CreateField("GRUPO", "C", 6, 0)
        Apollo.ApolloAPI.sx_CreateField("CODIGO", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 35, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("DOCUM", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("ULTIMO", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("TAB", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("PCT1", "N", 8, 2)
        Apollo.ApolloAPI.sx_CreateField("OBRA", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("PCT3", "N", 8, 2)
        Apollo.ApolloAPI.sx_CreateField("LIQ", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("PCT4", "N", 8, 2)
        Apollo.ApolloAPI.sx_CreateField("FAB", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("PCT6", "N", 8, 2)
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()
        Apollo.ApolloAPI.sx_Use(mTmp, "Tmp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        mTmp1 = Apollo.ApolloAPI.sx_IndexTag(mTmp1, "TmpCdx1", "CODIGO+DTOS(DATA)", 0, 0, "")
        Apollo.ApolloAPI.sx_Close()

        mNumberLast = 0
        mNumberOrc = 0

        ' Movements pass. The filter keeps lines whose product is not blank and does not start
        ' with 99, whose document type is G and whose date is on or after sDate. The seek in tag
        ' PCFMOV4 then positions on the first record with type "2" followed by this client's code.
        If GrInd = True Then
            Label1.Text = "Aplica filtro ao ficheiro de Movimentos"
            Label1.Refresh()
            mFilter = "LEN(TRIM(A_PRODUCT)) > 0 .AND. SUBSTR(A_PRODUCT,1,2) <> '99' .AND. A_DOC_TP = 'G' .AND. A_DATE >= CTOD('" & sDate.Text & "')"
            mPro = RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            mMov1 = RobotNetX.XUSE(RobotNet.fPCFMOV, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOV4"))

            Apollo.ApolloAPI.sx_Query(mFilter)
            Apollo.ApolloAPI.sx_IndexFlip()
            ' The temp file is opened in its own area with tag TmpCdx1 active. Its area number is
            ' kept in RobotNet.mTmp so the loop can select it later.
            RobotNet.mTmp = Apollo.ApolloAPI.sx_Use(mTmp, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx1"))

            Apollo.ApolloAPI.sx_Select(mMov1)
            Apollo.ApolloAPI.sx_Seek("2" + mSelectedClient)

            ' Each pass of the outer loop handles one run of records for the same product. The
            ' inner loop consumes every consecutive record of that product, so when it ends the
            ' current record belongs to the next product or lies past this client, and the outer
            ' condition decides whether to go on.
            Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "2" And Apollo.ApolloAPI.sx_GetString("A_CLIENT") = mSelectedClient And Apollo.ApolloAPI.sx_Eof = 0
                mProduct = Apollo.ApolloAPI.sx_GetString("A_PRODUCT")
                Label1.Text = "Processa produto " & mProduct
                Label1.Refresh()

                ' List prices are read once per product run. When the product is not found, all
                ' six are set to 0, and the guards below then store 0 for every percentage.
                Apollo.ApolloAPI.sx_Select(mPro)
                Apollo.ApolloAPI.sx_Seek(mProduct)
                If Apollo.ApolloAPI.sx_Eof = 0 Then
                    mPrice1 = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
                    mPrice2 = Apollo.ApolloAPI.sx_GetDouble("P_VEN2E")
                    mPrice3 = Apollo.ApolloAPI.sx_GetDouble("P_VEN3E")
                    mPrice4 = Apollo.ApolloAPI.sx_GetDouble("P_VEN4E")
                    mPrice5 = Apollo.ApolloAPI.sx_GetDouble("P_VEN5E")
                    mPrice6 = Apollo.ApolloAPI.sx_GetDouble("P_VEN6E")

                Else
                    mPrice1 = 0
                    mPrice2 = 0
                    mPrice3 = 0
                    mPrice4 = 0
                    mPrice5 = 0
                    mPrice6 = 0
                End If


                Apollo.ApolloAPI.sx_Select(mMov1)
                Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "2" And Apollo.ApolloAPI.sx_GetString("A_CLIENT") = mSelectedClient And _
                        Apollo.ApolloAPI.sx_GetString("A_PRODUCT") = mProduct And Apollo.ApolloAPI.sx_Eof = 0
                    mdate = RobotNetX.xx_GetDateString("A_DATE")
                    ' The date is checked again per record, on top of the query filter, using DTOS
                    ' strings so that the comparison is chronological. A cancelled line (status D)
                    ' is passed over.
                    If RobotNet.DTOS(mdate) >= RobotNet.DTOS(sDate.Text) And Apollo.ApolloAPI.sx_GetString("A_STATUS") <> "D" Then
                        ' The line's values go into RobotNet fields and locals that feed
                        ' RobotNet.xCalcItem. Its net unit price is read back afterwards from
                        ' RobotNet.mUnitAfterDiscount, so the call must come before the percentage
                        ' block.
                        mRef = Apollo.ApolloAPI.sx_GetString("A_DESC_1")
                        mNumber = Apollo.ApolloAPI.sx_GetString("A_NUMBER")
                        RobotNet.mQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                        RobotNet.mUnit = Apollo.ApolloAPI.sx_GetDouble("A_UNIT")
                        mDiscount = Apollo.ApolloAPI.sx_GetDouble("A_DESCT")
                        RobotNet.mDesct2 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT2")
                        RobotNet.mDesct3 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT3")
                        RobotNet.mDesct4 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT4")
                        RobotNet.mMoeda = Apollo.ApolloAPI.sx_GetString("A_MOEDA")
                        mTaxes = Apollo.ApolloAPI.sx_GetDouble("A_IVA")
                        mIvaTp = Apollo.ApolloAPI.sx_GetString("A_IVA_TP")
                        mTaxes = Apollo.ApolloAPI.sx_GetDouble("A_IVA")
                        mIvaTp = Apollo.ApolloAPI.sx_GetString("A_IVA_TP")
                        RobotNet.mRound = Apollo.ApolloAPI.sx_GetDouble("A_ROUND")

                        RobotNet.xCalcItem(RobotNet.mQuant, RobotNet.mUnit, mDiscount, RobotNet.mDesct2, RobotNet.mDesct3, RobotNet.mDesct4, mIvaTp, mTaxes, RobotNet.mMoeda, RobotNet.mCambio)

                        ' Each percentage is the net unit price divided by a list price, minus 1.
                        ' The result is a signed fraction, not a value times 100. Example: a net
                        ' price of 9.00 against a P_VEN1E of 10.00 gives 9 / 10 - 1 = -0.10, which
                        ' the ##0.00 grid format shows as -0.10. A net or list price of zero
                        ' stores 0, so there is no division by zero.
                        If RobotNet.mUnitAfterDiscount > 0 And mPrice1 > 0 Then
                            mPct1 = RobotNet.mUnitAfterDiscount / mPrice1 - 1
                        Else
                            mPct1 = 0
                        End If
                        If RobotNet.mUnitAfterDiscount > 0 And mPrice2 > 0 Then
                            mPct2 = RobotNet.mUnitAfterDiscount / mPrice2
                        End If

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice3 > 0 Then
                            mPct3 = RobotNet.mUnitAfterDiscount / mPrice3 - 1
                        Else
                            mPct3 = 0
                        End If
                        If RobotNet.mUnitAfterDiscount > 0 And mPrice4 > 0 Then
                            mPct4 = RobotNet.mUnitAfterDiscount / mPrice4 - 1
                        Else
                            mPct4 = 0
                        End If
                        If RobotNet.mUnitAfterDiscount > 0 And mPrice5 > 0 Then
                            mPct5 = RobotNet.mUnitAfterDiscount / mPrice5
                        End If

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice6 > 0 Then
                            mPct6 = RobotNet.mUnitAfterDiscount / mPrice6 - 1
                        Else
                            mPct6 = 0
                        End If

                        ' The result is appended to the temp file with group text "Shipping". TAB,
                        ' OBRA, LIQ and FAB hold list prices 1, 3, 4 and 6, each next to its
                        ' percentage.
                        Apollo.ApolloAPI.sx_Select(RobotNet.mTmp)
                        Apollo.ApolloAPI.sx_AppendBlank()
                        Apollo.ApolloAPI.sx_PutString("GRUPO", "Shipping")
                        Apollo.ApolloAPI.sx_PutString("CODIGO", mProduct)
                        Apollo.ApolloAPI.sx_PutString("NOME", mRef)
                        Apollo.ApolloAPI.sx_PutDateString("DATA", mdate)
                        Apollo.ApolloAPI.sx_PutString("DOCUM", mNumber)
                        Apollo.ApolloAPI.sx_PutDouble("ULTIMO", RobotNet.mUnitAfterDiscount)
                        Apollo.ApolloAPI.sx_PutDouble("TAB", mPrice1)
                        Apollo.ApolloAPI.sx_PutDouble("PCT1", mPct1)
                        Apollo.ApolloAPI.sx_PutDouble("OBRA", mPrice3)
                        Apollo.ApolloAPI.sx_PutDouble("PCT3", mPct3)
                        Apollo.ApolloAPI.sx_PutDouble("LIQ", mPrice4)
                        Apollo.ApolloAPI.sx_PutDouble("PCT4", mPct4)
                        Apollo.ApolloAPI.sx_PutDouble("FAB", mPrice6)
                        Apollo.ApolloAPI.sx_PutDouble("PCT6", mPct6)
                        Apollo.ApolloAPI.sx_Commit()
                        mNumberLast = mNumberLast + 1
                    End If
                    ' The movements area must be selected again before Skip, because after an
                    ' append the current area is the temp file; skipping without it would move the
                    ' wrong cursor.
                    Apollo.ApolloAPI.sx_Select(mMov1)
                    Apollo.ApolloAPI.sx_Skip(1)
                Loop
            Loop
            ' CloseAll releases every area, the temp file included, so the budgets pass and the
            ' trimming step reopen what they need.
            Apollo.ApolloAPI.sx_CloseAll()
        End If
        Label1.Text = "Terminou processamento do ficheiro de Movimentos"
        Label1.Refresh()

        ' Budgets pass. It has the same shape as the movements pass, but the filter has no
        ' document-type test, the seek key in tag PCFITE3 is the client code alone, and no status
        ' is checked for each line.
        If OrcInd = True Then
            'agora ficheiro de orçamentos

            Label1.Text = "Aplica filtro ao ficheiro de Orçamentos"
            Label1.Refresh()
            mFilter = "LEN(TRIM(I_PRODUCT)) > 0 .AND. SUBSTR(I_PRODUCT,1,2) <> '99' .AND. I_DATE >= CTOD('" & sDate.Text & "')"
            mPro = RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            mIte = RobotNetX.XUSE(RobotNet.fPCFITE, "SHARE")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFITE3"))
            Apollo.ApolloAPI.sx_Query(mFilter)
            Apollo.ApolloAPI.sx_IndexFlip()
            RobotNet.mTmp = Apollo.ApolloAPI.sx_Use(mTmp, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx1"))
            Apollo.ApolloAPI.sx_Select(mIte)
            Apollo.ApolloAPI.sx_Seek(mSelectedClient)
            Do While Apollo.ApolloAPI.sx_GetString("I_CLIENT") = mSelectedClient And Apollo.ApolloAPI.sx_Eof = 0
                mProduct = Apollo.ApolloAPI.sx_GetString("I_PRODUCT")
                Label1.Text = "Processa produto " & mProduct
                Label1.Refresh()

                Apollo.ApolloAPI.sx_Select(mPro)
                Apollo.ApolloAPI.sx_Seek(mProduct)
                If Apollo.ApolloAPI.sx_Eof = 0 Then
                    mPrice1 = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
                    mPrice2 = Apollo.ApolloAPI.sx_GetDouble("P_VEN2E")
                    mPrice3 = Apollo.ApolloAPI.sx_GetDouble("P_VEN3E")
                    mPrice4 = Apollo.ApolloAPI.sx_GetDouble("P_VEN4E")
                    mPrice5 = Apollo.ApolloAPI.sx_GetDouble("P_VEN5E")
                    mPrice6 = Apollo.ApolloAPI.sx_GetDouble("P_VEN6E")

                Else
                    mPrice1 = 0
                    mPrice2 = 0
                    mPrice3 = 0
                    mPrice4 = 0
                    mPrice5 = 0
                    mPrice6 = 0
                End If


                Apollo.ApolloAPI.sx_Select(mIte)
                Do While Apollo.ApolloAPI.sx_GetString("I_CLIENT") = mSelectedClient And Apollo.ApolloAPI.sx_GetString("I_PRODUCT") = mProduct And Apollo.ApolloAPI.sx_Eof = 0
                    ' This date test repeats the filter's lower bound, using DTOS strings so that
                    ' the comparison is chronological.
                    mdate = RobotNetX.xx_GetDateString("I_DATE")
                    If RobotNet.DTOS(mdate) >= RobotNet.DTOS(sDate.Text) Then

                        mRef = Apollo.ApolloAPI.sx_GetString("I_DESC_1")
                        mNumber = Apollo.ApolloAPI.sx_GetString("I_ORCAM")
                        RobotNet.mQuant = Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
                        RobotNet.mUnit = Apollo.ApolloAPI.sx_GetDouble("I_UNIT")
                        mDiscount = Apollo.ApolloAPI.sx_GetDouble("I_DESCT")
                        RobotNet.mDesct2 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT2")
                        RobotNet.mDesct3 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT3")
                        RobotNet.mDesct4 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT4")
                        RobotNet.mMoeda = Apollo.ApolloAPI.sx_GetString("I_MOEDA")
                        mTaxes = Apollo.ApolloAPI.sx_GetDouble("I_IVA")
                        mIvaTp = Apollo.ApolloAPI.sx_GetString("I_IVA_TP")
                        RobotNet.mRound = Apollo.ApolloAPI.sx_GetDouble("I_ROUND")

                        RobotNet.xCalcItem(RobotNet.mQuant, RobotNet.mUnit, mDiscount, RobotNet.mDesct2, RobotNet.mDesct3, RobotNet.mDesct4, mIvaTp, mTaxes, RobotNet.mMoeda, RobotNet.mCambio)

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice1 > 0 Then
                            mPct1 = RobotNet.mUnitAfterDiscount / mPrice1 - 1
                        Else
                            mPct1 = 0
                        End If
                        If RobotNet.mUnitAfterDiscount > 0 And mPrice2 > 0 Then
                            mPct2 = RobotNet.mUnitAfterDiscount / mPrice2
                        End If

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice3 > 0 Then
                            mPct3 = RobotNet.mUnitAfterDiscount / mPrice3 - 1
                        Else
                            mPct3 = 0
                        End If

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice4 > 0 Then
                            mPct4 = RobotNet.mUnitAfterDiscount / mPrice4 - 1
                        Else
                            mPct4 = 0
                        End If

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice5 > 0 Then
                            mPct5 = RobotNet.mUnitAfterDiscount / mPrice5
                        End If

                        If RobotNet.mUnitAfterDiscount > 0 And mPrice6 > 0 Then
                            mPct6 = RobotNet.mUnitAfterDiscount / mPrice6 - 1
                        Else
                            mPct6 = 0
                        End If

                        ' Budget rows are tagged "ORC" in GRUPO, which keeps them apart from the
                        ' "Shipping" rows of the movements pass.
                        Apollo.ApolloAPI.sx_Select(RobotNet.mTmp)
                        Apollo.ApolloAPI.sx_AppendBlank()
                        Apollo.ApolloAPI.sx_PutString("GRUPO", "ORC")
                        Apollo.ApolloAPI.sx_PutString("CODIGO", mProduct)
                        Apollo.ApolloAPI.sx_PutString("NOME", mRef)
                        Apollo.ApolloAPI.sx_PutDateString("DATA", mdate)
                        Apollo.ApolloAPI.sx_PutString("DOCUM", mNumber)
                        Apollo.ApolloAPI.sx_PutDouble("ULTIMO", RobotNet.mUnitAfterDiscount)
                        Apollo.ApolloAPI.sx_PutDouble("TAB", mPrice1)
                        Apollo.ApolloAPI.sx_PutDouble("PCT1", mPct1)
                        Apollo.ApolloAPI.sx_PutDouble("OBRA", mPrice3)
                        Apollo.ApolloAPI.sx_PutDouble("PCT3", mPct3)
                        Apollo.ApolloAPI.sx_PutDouble("LIQ", mPrice4)
                        Apollo.ApolloAPI.sx_PutDouble("PCT4", mPct4)
                        Apollo.ApolloAPI.sx_PutDouble("FAB", mPrice6)
                        Apollo.ApolloAPI.sx_PutDouble("PCT6", mPct6)
                        Apollo.ApolloAPI.sx_Commit()
                        mNumberOrc = mNumberOrc + 1
                    End If
                    ' The budget area is selected again before Skip for the same reason as in the
                    ' movements pass.
                    Apollo.ApolloAPI.sx_Select(mIte)
                    Apollo.ApolloAPI.sx_Skip(1)
                Loop
            Loop

            Apollo.ApolloAPI.sx_CloseAll()
            Label1.Text = "Terminou processamento do ficheiro de Orçamentos"
            Label1.Refresh()
        End If

        ' cortar os que tem Nnmber > n
        RobotNet.mTmp = Apollo.ApolloAPI.sx_Use(mTmp, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)

        ' Trimming step. Under tag TmpCdx1 the records of each product sit together in ascending
        ' date, and the count starts again for each product. Every record past the first N, where
        ' N is Val(sNumero.Text), gets XXXXXX written into GRUPO. Example: with N = 3 and five
        ' rows for one product, the fourth and fifth rows are marked. An empty or non-numeric
        ' sNumero gives N = 0, which marks every row. GRUPO is not part of the index key, so
        ' marking a record does not change the scan order.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx1"))
        Apollo.ApolloAPI.sx_GoTop()
        Do While Apollo.ApolloAPI.sx_Eof = 0
            RobotNet.mProduct = Apollo.ApolloAPI.sx_GetString("CODIGO")
            mCount = 0
            Do While RobotNet.mProduct = Apollo.ApolloAPI.sx_GetString("CODIGO") And Apollo.ApolloAPI.sx_Eof = 0
                mCount = mCount + 1
                If mCount > Val(sNumero.Text) Then
                    Apollo.ApolloAPI.sx_PutString("GRUPO", "XXXXXX")
                End If
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
        Loop
        ' A second scan flags every marked record as deleted. Pack then removes the deleted
        ' records from the file, so RecCount afterwards counts only the rows that were kept.
        Apollo.ApolloAPI.sx_GoTop()
        Do While Apollo.ApolloAPI.sx_Eof = 0
            If Apollo.ApolloAPI.sx_GetString("GRUPO") = "XXXXXX" Then
                Apollo.ApolloAPI.sx_Delete()
            End If
            Apollo.ApolloAPI.sx_Skip(1)
        Loop

        Apollo.ApolloAPI.sx_Pack()
        ' This count becomes the return value; a count of 0 sends xCarregaPreços to its message
        ' branch.
        mRecCount = Apollo.ApolloAPI.sx_RecCount
        Apollo.ApolloAPI.sx_Close()
        Label1.Text = "Processamento completo: " & mRecCount & " registos"
        Label1.Refresh()
        btnPrint.Enabled = True
        btnCalc.Enabled = True
        btnExcel.Enabled = True
        btnReturn.Enabled = True
        sCli2.Enabled = True
        sDate.Enabled = True
        sNumero.Enabled = True
        mLoaded = mRecCount
        Return mLoaded
    End Function

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Me.xExcel()
    End Sub

    ''' <summary>
    ''' The dialog edits c_pdSetup directly, and the same document is handed to the preview, so the
    ''' chosen page settings apply there. Grid2_InitializePrintPreview fills in the header and
    ''' footer before the preview opens.
    ''' </summary>
    Function xPrint() As Object
        PageSetupDialog1.Document = c_pdSetup
        PageSetupDialog1.ShowDialog()

        Grid2.PrintPreview(Grid2.DisplayLayout, c_pdSetup)
    End Function

    ''' <summary>
    ''' Exports Grid2 to Análise_de_Preços.xls in the user's documents folder and can then open it
    ''' in Excel. Through On Error, any failure, whether in the export or in starting Excel, goes to
    ''' the single message at xError.
    ''' </summary>
    Function xExcel() As Object

        On Error GoTo xError

        Dim mPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim mFile As String
        Dim mName As String = Trim("Análise_de_Preços")
        If mName = "" Then
            mName = "Temp"
        End If

        ' Example: a documents path of 70 characters, plus the backslash and the 21-character file
        ' name, makes 92, which is under the limit of 96. A longer path stops before anything is
        ' exported.
        mFile = mPath + "\" + mName + ".xls"

        If Len(mFile) > 96 Then
            MsgBox("Caminho (path) para o ficheiro em Excel não pode exceder 96 characters", MsgBoxStyle.Critical)
            Exit Function
        End If

        ' Any existing file is removed first, so the export always writes a fresh workbook.
        If File.Exists(mFile) Then File.Delete(mFile)

        Excel1.Export(Grid2, mFile)

        ' Any answer other than Yes ends here, with the file already written.
        If MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, "RobotNet") <> MsgBoxResult.Yes Then
            Exit Function
        End If

        Dim ExcelApp As Excel.ApplicationClass
        Dim ExcelDoc As Excel.Workbook
        Dim ExcelSheet As Excel.Worksheet

        ' Declare an instance of the Excel Application 
        ' and set its visibility.
        ExcelApp = New Excel.ApplicationClass
        ' Excel is left open and visible for the user, with the exported workbook loaded from the
        ' same path.
        ExcelApp.Visible = True

        ' Maximize the Excel window.
        ExcelApp.WindowState = Excel.XlWindowState.xlMaximized

        ' Load an Excel file and set the active worksheet.
        ExcelDoc = ExcelApp.Workbooks.Open(mFile)

        ExcelSheet = ExcelDoc.Worksheets(1)


        ' Exit Function keeps the normal path from falling through into the error message below
        ' it.
        Exit Function
xError:
        MsgBox("Erro de abertura do ficheiro em Excel", MsgBoxStyle.Critical)

    End Function

    Private Sub miCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCalc.Click
        xCarregaPreços()
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        xPrint()
    End Sub

    Private Sub miExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExcel.Click
        xExcel()
    End Sub

    ''' <summary>
    ''' Runs when Grid2 is bound to DT4. Price columns show two decimals when RobotNet.mDec is 2 and
    ''' five otherwise, five matching the decimals of the DBF price fields. Percentage columns
    ''' always show two decimals. The header captions for the price columns depend on the value of
    ''' RobotNet.mContrib.
    ''' </summary>
    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles Grid2.InitializeLayout

        If RobotNet.mDec = 2 Then
            Grid2.DisplayLayout.Bands(0).Columns("Last").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Contract").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Net").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Format = "##,###,##0.00"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Last").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Contract").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Net").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Format = "###,##0.00000"
        End If
        Grid2.DisplayLayout.Bands(0).Columns("Pct1").Format = "##0.00"
        Grid2.DisplayLayout.Bands(0).Columns("Pct3").Format = "##0.00"
        Grid2.DisplayLayout.Bands(0).Columns("Pct4").Format = "##0.00"
        Grid2.DisplayLayout.Bands(0).Columns("Pct6").Format = "##0.00"

        If Trim(RobotNet.mContrib) = "999999990" Then
            Grid2.DisplayLayout.Bands(0).Columns("Last").Header.Caption = "Ultimo Prº"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Header.Caption = "Tabela"
            Grid2.DisplayLayout.Bands(0).Columns("Contract").Header.Caption = "Contract"
            Grid2.DisplayLayout.Bands(0).Columns("Net").Header.Caption = "Líquido"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Header.Caption = "Fábrica"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Last").Header.Caption = "Ultimo Prº"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Header.Caption = "Price 1"
            Grid2.DisplayLayout.Bands(0).Columns("Contract").Header.Caption = "Price 3"
            Grid2.DisplayLayout.Bands(0).Columns("Net").Header.Caption = "Price 4"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Header.Caption = "Price 6"
        End If

    End Sub
    ''' <summary>
    ''' Picks one colour from the row's Group cell, light yellow when its trimmed value equals
    ''' "Shipping" and light cyan for any other value, then paints every cell of the row with that
    ''' colour.
    ''' </summary>
    Private Sub AddConditionalFormatting(ByRef RowName As Infragistics.Win.UltraWinGrid.UltraGridRow)
        Dim X As Object
        Dim gCell As Infragistics.Win.UltraWinGrid.UltraGridCell
        For Each gCell In RowName.Cells
            If gCell.Column.Key = "Group" Then
                If Trim(gCell.Value) = "Shipping" Then
                    X = Color.LightYellow
                Else
                    X = Color.LightCyan
                End If
            End If
        Next

        For Each gCell In RowName.Cells
            gCell.Appearance.BackColor = X
        Next
    End Sub

    ''' <summary>
    ''' Sets the page layout for Grid2.PrintPreview. The grid is scaled to one page wide, the header
    ''' repeats the selected client text, and the footer's &lt;#&gt; token is replaced by the page
    ''' number.
    ''' </summary>
    Private Sub Grid2_InitializePrintPreview(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CancelablePrintPreviewEventArgs) Handles Grid2.InitializePrintPreview
        e.DefaultLogicalPageLayoutInfo.FitWidthToPages = 1
        e.DefaultLogicalPageLayoutInfo.PageHeader = "Ultimos Preços para o Cliente " & sCli2.Text
        e.DefaultLogicalPageLayoutInfo.PageHeaderHeight = 40
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.FontData.SizeInPoints = 14
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageHeaderBorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        e.DefaultLogicalPageLayoutInfo.PageFooter = "Page <#>."
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 40
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.FontData.Italic = Infragistics.Win.DefaultableBoolean.True
        e.DefaultLogicalPageLayoutInfo.PageFooterBorderStyle = Infragistics.Win.UIElementBorderStyle.Raised

        e.DefaultLogicalPageLayoutInfo.ClippingOverride = Infragistics.Win.UltraWinGrid.ClippingOverride.Yes

        e.PrintDocument.DocumentName = "Análise de Preços"

    End Sub

    ''' <summary>
    ''' Runs for each row as the grid initializes it, so the row colouring is applied every time the
    ''' rows are created after binding.
    ''' </summary>
    Private Sub Grid2_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles Grid2.InitializeRow
        AddConditionalFormatting(e.Row)
    End Sub

    ''' <summary>
    ''' Keeps the panel title in step with the combo, so the screen title and the printed header
    ''' show the same client text.
    ''' </summary>
    Private Sub sCli2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCli2.ValueChanged
        NicePanel1.HeaderText = "Ultimos Preços para o Cliente " & sCli2.Text
        NicePanel1.Refresh()
    End Sub
End Class
