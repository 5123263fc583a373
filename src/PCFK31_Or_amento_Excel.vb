' Builds a spreadsheet of copper costs for one quote in the FarPoint grid, and can save it as an
' Excel file. On load, the sx_ table calls scan the quote's item table twice. The first scan
' counts the items to show so the sheet can be sized. The second writes one row per item and looks
' up each item's product record. Shared RobotNet fields carry the quote number in, and carry
' per-item values into xCalcItem and back out. Each item row holds formulas tied to the two
' copper-price cells B8 and B9, so editing either price recalculates every row and the totals.
#Region "Imports"
Imports System.IO
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo.ApolloAPI
#End Region

Public Class PCFK31_Orçamento_Excel
#Region "DefineColumns"
    ''' <summary>
    ''' Zero-based column indexes for columns A to L, so cells written through these match the
    ''' letters used in the text formulas below.
    ''' </summary>
    Dim cA As Integer = 0
    Dim cB As Integer = 1
    Dim cC As Integer = 2
    Dim cD As Integer = 3
    Dim cE As Integer = 4
    Dim cF As Integer = 5
    Dim cG As Integer = 6
    Dim cH As Integer = 7
    Dim cI As Integer = 8
    Dim cJ As Integer = 9
    Dim cK As Integer = 10
    Dim cL As Integer = 11
#End Region

    Private Sub PCFK31_Orçamento_Excel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xpcfite As Object
        Dim rows As Object
        Dim client As Object, nome As Object
        Dim mDate As Object, peso As Object
        Dim validade As Object
        Dim midpc As Object, mProduto As Object
        Dim mSub As Object
        Dim linha1 As Object, linha2 As Object, row1 As Object
        Dim xpcfpro As Object
        Dim descT1 As Object, descT2 As Object, descT3 As Object, descT4 As Object

        ' The sx_ calls act on the current work area, so the table opened here receives the order,
        ' seek and skip calls that follow until another area is selected.
        xpcfite = XUSE(RobotNet.fPCFITE, "SHARE")

        Call sx_SetOrder(sx_TagArea("PCFITE1"))
        Call sx_Seek(RobotNet.mNumber)

        rows = 0
        ' When the prefix is blank (length 0), every item of the quote is counted and later shown.
        ' Otherwise items whose product code starts with that prefix are left out. The body loop
        ' applies the same test, so the count matches the rows written.
        midpc = Len(Trim(RobotNet.mBobId))

        Do While (sx_GetString("I_ORCAM") = RobotNet.mNumber) And (sx_Eof = 0)
            mProduto = sx_GetString("I_PRODUCT")
            If midpc = 0 Then
                rows = rows + 1
            ElseIf Mid(CStr(mProduto), 1, midpc) <> Trim(RobotNet.mBobId) Then
                rows = rows + 1
            End If
            Call sx_Skip(1) : Loop

        Call sx_Close()

        FpSpread1.Sheets(0).ColumnCount = 12
        ' The twenty spare rows cover the 14 header rows, the blank row before the totals and the
        ' totals row. The totals row lands at index rows + 15.
        FpSpread1.Sheets(0).RowCount = rows + 20

        FpSpread1.Sheets(0).Rows(0).Height = 45.0

        FpSpread1.Sheets(0).Columns(0).Width = 150.0
        FpSpread1.Sheets(0).Columns(1).Width = 250.0
        FpSpread1.Sheets(0).Columns(2).Width = 55.0
        FpSpread1.Sheets(0).Columns(3).Width = 90.0
        FpSpread1.Sheets(0).Columns(4).Width = 90.0
        FpSpread1.Sheets(0).Columns(5).Width = 90.0
        FpSpread1.Sheets(0).Columns(6).Width = 90.0
        FpSpread1.Sheets(0).Columns(7).Width = 90.0
        FpSpread1.Sheets(0).Columns(8).Width = 90.0
        FpSpread1.Sheets(0).Columns(9).Width = 90.0
        FpSpread1.Sheets(0).Columns(10).Width = 90.0
        FpSpread1.Sheets(0).Columns(11).Width = 65.0

        FpSpread1.Sheets(0).Columns(0).HorizontalAlignment = CellHorizontalAlignment.Left
        FpSpread1.Sheets(0).Columns(1).HorizontalAlignment = CellHorizontalAlignment.Left
        FpSpread1.Sheets(0).Columns(2).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(3).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(4).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(5).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(6).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(7).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(8).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(9).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(10).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(11).HorizontalAlignment = CellHorizontalAlignment.Right

        FpSpread1.Sheets(0).Cells(0, cA).Text = RobotNet.mCompany
        FpSpread1.Sheets(0).Cells(1, cA).Text = "Client Code"
        FpSpread1.Sheets(0).Cells(2, cA).Text = "Client Name"
        FpSpread1.Sheets(0).Cells(3, cA).Text = "Nº Orçamento"
        FpSpread1.Sheets(0).Cells(4, cA).Text = "Date"
        FpSpread1.Sheets(0).Cells(5, cA).Text = "Validade"

        FpSpread1.Sheets(0).Cells(7, cA).Text = "Price do Cobre (Orçamento)"
        FpSpread1.Sheets(0).Cells(8, cA).Text = "Price do Cobre (Actual)"

        FpSpread1.Sheets(0).Cells(7, cA).Locked = True
        FpSpread1.Sheets(0).Cells(8, cA).Locked = True

        FpSpread1.Sheets(0).Cells(7, cA).BackColor = Color.LightCyan
        FpSpread1.Sheets(0).Cells(8, cA).BackColor = Color.LightCyan

        FpSpread1.Sheets(0).Cells(7, cB).BackColor = Color.Honeydew
        FpSpread1.Sheets(0).Cells(8, cB).BackColor = Color.Honeydew

        ' Both copper prices start at the same value, so the Value and Actual sides of each row
        ' are equal until someone edits B9 (row 8 here is B9 in A1 terms). The column A labels are
        ' locked; these B cells are not.
        FpSpread1.Sheets(0).Cells(7, cB).Value = 7300.0
        FpSpread1.Sheets(0).Cells(8, cB).Value = 7300.0

        FpSpread1.Sheets(0).Cells(11, cH).Text = "Value"
        FpSpread1.Sheets(0).Cells(11, cJ).Text = "Actual"

        FpSpread1.Sheets(0).Cells(12, cA).Text = "Cod Produto"
        FpSpread1.Sheets(0).Cells(12, cB).Text = "Nome Produto"
        FpSpread1.Sheets(0).Cells(12, cC).Text = "Quant"
        FpSpread1.Sheets(0).Cells(12, cD).Text = "Price Unitº/Km"
        FpSpread1.Sheets(0).Cells(12, cE).Text = "Value w/oTax"
        FpSpread1.Sheets(0).Cells(12, cF).Text = "Value do Cobre"
        FpSpread1.Sheets(0).Cells(12, cG).Text = "Kg Cobre"

        FpSpread1.Sheets(0).Cells(12, cH).Text = "Acrescentado"
        FpSpread1.Sheets(0).Cells(12, cI).Text = "Value do Cobre"
        FpSpread1.Sheets(0).Cells(12, cJ).Text = "Price Unitª/Km"
        FpSpread1.Sheets(0).Cells(12, cK).Text = "Value w/oTax"
        FpSpread1.Sheets(0).Cells(12, cL).Text = "Peso/Km"

        '--------- Header ------------------
        Dim xpcfot As Object

        xpcfot = XUSE(RobotNet.fPCFORC, "SHARE")

        Call sx_SetOrder(sx_TagArea("PCFORC1"))
        Call sx_Seek(RobotNet.mNumber)
        ' The quote number read from the header is stored in shared RobotNet state as well as
        ' shown in the sheet.
        RobotNet.mOrcam = sx_GetString("K_ORCAM")
        client = sx_GetString("K_CLIENT")
        nome = sx_GetString("K_NAME")
        mDate = sx_GetString("K_ORC_DT")
        validade = sx_GetString("K_VALID") & " dias"

        Call sx_Close()

        FpSpread1.Sheets(0).Cells(1, cB).Text = client
        FpSpread1.Sheets(0).Cells(2, cB).Text = nome
        FpSpread1.Sheets(0).Cells(3, cB).Text = RobotNet.mOrcam
        FpSpread1.Sheets(0).Cells(4, cB).Text = mDate
        FpSpread1.Sheets(0).Cells(5, cB).Text = validade

        '--------- Body ------------------

        xpcfite = XUSE(RobotNet.fPCFITE, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFITE1"))
        xpcfpro = XUSE(RobotNet.fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))

        Call sx_Select(xpcfite)
        Call sx_Seek(RobotNet.mNumber)
        ' Zero-based row 14 is spreadsheet row 15, which is the first row the SUM formulas at the
        ' end add up.
        row1 = 14
        Do While sx_GetString("I_ORCAM") = RobotNet.mNumber And (sx_Eof = 0)
            mProduto = sx_GetString("I_PRODUCT")
            ' Matching items fall into the empty branch and are skipped, leaving no gap in the
            ' sheet because row1 only advances for rows that are written.
            If midpc > 0 And Mid(CStr(mProduto), 1, midpc) = Trim(RobotNet.mBobId) Then
            Else
                Call sx_Select(xpcfpro)
                Call sx_Seek(CStr(mProduto))
                ' A product counts toward copper weight only when it is found and flagged "S" in
                ' P_CABO. Missing or unflagged products get weight 0, so their copper columns come
                ' out as zero.
                If sx_Eof = 0 Then
                    If sx_GetString("P_CABO") = "S" Then
                        peso = sx_GetDouble("P_WEIGHT") * 10.0
                    Else
                        peso = 0
                    End If
                Else
                    peso = 0
                End If
                ' Reselects the item table after the product lookup; without this, the item fields
                ' and the sx_Skip below would read the product table.
                Call sx_Select(xpcfite)
                RobotNet.mQuant = sx_GetDouble("I_QUANT")
                RobotNet.mUnit = sx_GetDouble("I_UNIT")
                mSub = sx_GetDouble("I_IVA_TP")
                RobotNet.mTaxaIva = sx_GetDouble("I_IVA")
                descT1 = sx_GetDouble("I_DESCT")
                descT2 = sx_GetDouble("I_DESCT2")
                descT3 = sx_GetDouble("I_DESCT3")
                descT4 = sx_GetDouble("I_DESCT4")
                RobotNet.mCusto = sx_GetDouble("I_CUSTO")
                RobotNet.mMoeda = sx_GetString("I_MOEDA")
                RobotNet.mCambio = sx_GetDouble("I_CAMBIO")
                ' The unit price written to column D is read back from RobotNet.mUnitAfterDiscount
                ' after this call.
                Call xCalcItem(RobotNet.mQuant, RobotNet.mUnit, descT1, descT2, descT3, descT4, CStr(mSub), RobotNet.mTaxaIva, RobotNet.mMoeda, RobotNet.mCambio)
                FpSpread1.Sheets(0).Cells(row1, cA).Value = sx_GetString("I_PRODUCT")
                FpSpread1.Sheets(0).Cells(row1, cB).Value = sx_GetString("I_DESC_1")
                FpSpread1.Sheets(0).Cells(row1, cC).Value = RobotNet.mQuant
                FpSpread1.Sheets(0).Cells(row1, cD).Value = RobotNet.mUnitAfterDiscount * 1000.0
                FpSpread1.Sheets(0).Cells(row1, cL).Value = peso        '--> Peso/Km
                ' Str puts a leading space before positive numbers, so LTrim is needed to build
                ' cell references such as "C15".
                linha1 = LTrim(Str(row1 + 1))
                ' Worked example for row1 = 14 (row 15): quantity 500 and a per-km price of 2000
                ' in D give E = 500 * 2000 / 1000 = 1000.
                linha2 = "+C" & linha1 & "* D" & linha1 & "/1000"
                FpSpread1.Sheets(0).Cells(row1, cE).Formula = linha2    '--> Value w/oTax
                ' With a weight of 100 per km and quantity 500, G = 500 * 100 / 1000 = 50. This is
                ' a fixed value, not a formula.
                FpSpread1.Sheets(0).Cells(row1, cG).Value = (RobotNet.mQuant * peso) / 1000  '--> Kg Cobre
                linha2 = "+B8 * G" & linha1 & "/1000"
                ' F prices the copper at the quote price in B8: 7300 * 50 / 1000 = 365. H then
                ' keeps the non-copper part, 1000 - 365 = 635.
                FpSpread1.Sheets(0).Cells(row1, cF).Formula = linha2    '--> Value do cobre
                linha2 = "+E" & linha1 & "- F" & linha1
                FpSpread1.Sheets(0).Cells(row1, cH).Formula = linha2
                linha2 = "+B9 * G" & linha1 & "/1000"
                FpSpread1.Sheets(0).Cells(row1, cI).Formula = linha2
                linha2 = "+I" & linha1 & "+ H" & linha1
                FpSpread1.Sheets(0).Cells(row1, cK).Formula = linha2
                linha2 = "+K" & linha1 & "/ C" & linha1 & "*1000"
                FpSpread1.Sheets(0).Cells(row1, cJ).Formula = linha2
                row1 = row1 + 1
            End If
            Call sx_Skip(1)
        Loop

        Call sx_CloseAll()

        Dim tt As Object
        ' After the loop, row1 is the zero-based index one past the last item, which equals the
        ' last item's spreadsheet row number. With 3 items written from row 14, row1 is 17 and the
        ' sums run over E15:E17.
        tt = LTrim(Str(row1))
        Dim linha3 As Object, linha4 As Object
        linha3 = "SUM(E15:E" & tt & ")"
        linha4 = "SUM(K15:K" & tt & ")"

        ' The totals go one row below that end index, leaving one blank row after the items.
        FpSpread1.Sheets(0).Cells(row1 + 1, cD).Text = "Totais sem IVA"
        FpSpread1.Sheets(0).Cells(row1 + 1, cE).Formula = linha3
        FpSpread1.Sheets(0).Cells(row1 + 1, cK).Formula = linha4
        FpSpread1.Sheets(0).Cells(row1 + 1, cE).HorizontalAlignment = CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Cells(row1 + 1, cK).HorizontalAlignment = CellHorizontalAlignment.Right

        Dim Cell As Cell

        Cell = FpSpread1.Sheets(0).Cells(0, 0, 6, 1)
        Cell.BackColor = Color.LightCyan
        Cell.Locked = True

        Cell = FpSpread1.Sheets(0).Cells(11, 0, 12, cL)
        Cell.BackColor = Color.LightYellow
        Cell.Locked = True

        Cell = FpSpread1.Sheets(0).Cells(row1 + 1, 0, row1 + 1, cL)
        Cell.BackColor = Color.LightYellow
        Cell.Locked = True

        Cell = FpSpread1.Sheets(0).Cells(14, 0, row1 - 1, cL)
        Cell.BackColor = Color.LightCyan
        Cell.Locked = True

        Cell = FpSpread1.Sheets(0).Cells(14, cI, row1 - 1, cL)
        Cell.BackColor = Color.Honeydew
        Cell.Locked = True

        Cell = FpSpread1.Sheets(0).Cells(0, 0, 0, 0)
        Cell.Font = New Font("Arial", 18, FontStyle.Bold)
        Cell.ForeColor = Color.Red
        Cell.Locked = True

        Dim ctcCurrency As CurrencyCellType

        ctcCurrency = New CurrencyCellType
        ctcCurrency.CurrencySymbol = ("€")
        ctcCurrency.DecimalPlaces = 2
        ctcCurrency.FixedPoint = True
        ctcCurrency.LeadingZero = LeadingZero.Yes
        ctcCurrency.NegativeFormat = CurrencyNegativeFormat.MinusSymbolSpaceNumber
        ctcCurrency.NegativeRed = True
        ctcCurrency.PositiveFormat = CurrencyPositiveFormat.NumberSpaceSymbol
        ctcCurrency.ShowCurrencySymbol = True
        ctcCurrency.ShowSeparator = True

        Dim ctcNumber As NumberCellType
        ctcNumber = New NumberCellType
        ctcNumber.DecimalPlaces = 5

        FpSpread1.Sheets(0).Cells(14, cE, row1 - 1, cF).CellType = ctcCurrency '--> Value w/oTax
        FpSpread1.Sheets(0).Cells(14, cH, row1 - 1, cK).CellType = ctcCurrency
        FpSpread1.Sheets(0).Cells(14, cE, row1 + 1, cK).CellType = ctcCurrency
        FpSpread1.Sheets(0).Cells(14, cD, row1 + 1, cD).CellType = ctcCurrency
        FpSpread1.Sheets(0).Cells(14, cJ, row1 + 1, cJ).CellType = ctcCurrency

        ' Stops the form sizer from scaling fonts, so the 18-point bold company name set above
        ' keeps its size.
        C1SizerLight1.ResizeFonts = False

        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it and discards the sheet without saving.
        MyBase.Dispose()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExcelExport()
    End Sub

    Private Function ExcelExport()
        Dim sFile As String

        ' The file name comes from the quote number. An existing file is deleted only once the
        ' answer is Yes, so answering No keeps it.
        sFile = "c:\" & RobotNet.mNumber & ".xls"

        If MessageBox.Show("Quer guardar o Orçamento em Excel?", "Exporta para Excel", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            If File.Exists(sFile) Then
                File.Delete(sFile)
            End If

            ' Save to Excel
            FpSpread1.SaveExcel(sFile)
            Dim oBkt As Object

            ' GetObject opens the saved file through COM automation. The next two lines make the
            ' application and the workbook window visible, so the user sees the exported file
            ' straight away.
            oBkt = GetObject(sFile)
            oBkt.Application.Visible = True
            oBkt.Parent.Windows(1).Visible = True
        End If
    End Function
End Class
