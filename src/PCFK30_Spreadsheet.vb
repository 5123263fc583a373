' Loads the item lines of one quote (mNumber) from the Apollo table fPCFITE into a 16-column
' FarPoint sheet. Formulas in the sheet derive each line's net unit price, value, cost, profit and
' profitability, and the user may edit quantities, unit prices and four discounts. xRecalc
' rewrites every unit price, either by a percentage or from cost to reach a target margin chosen
' on the gauge, and then rebuilds the totals panel and a cost/profit pie chart. btnPMC can first
' replace the prices with average costs from fPCFPRO, and btnSave writes changed values back to
' the matching records. Every loop depends on mRow from Load, with the totals row at index mRow
' and mTaxas holding one VAT rate per row in the same order.
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Windows.Forms
Imports System.Windows.Forms.Cursors
Imports System.Data
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports Apollo
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Imports ElteVan.RobotNet


Public Class PCFK30_Spreadsheet

    ''' <summary>
    ''' Number of item lines loaded, and so the sheet index of the totals row; every row loop runs 0
    ''' to mRow - 1.
    ''' </summary>
    Dim mRow As Integer
    ''' <summary>
    ''' Percentage pending from the gauge, from -100 to 100 in whole steps; xRecalc applies it and
    ''' then sets it back to 0, so a later recalc does not apply it again.
    ''' </summary>
    Dim mPercentagem As Double
    Dim mDetectChange As Boolean = False
    ' VAT rate (I_IVA) of each item line, by sheet row, for the VAT totals of xRecalc.
    Dim mTaxas As New ArrayList

    ''' <summary>
    ''' Builds the sheet layout, fills one row per item record with values and per-row formulas,
    ''' adds the totals row, colours and locks cells, shows the stored totals, and prepares the
    ''' gauge. mRow must be final before any other handler runs, because they all loop up to it.
    ''' </summary>
    Private Sub PCFK30_Spreadsheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' gives the option to modify percentage
        sVaria.Checked = True

        ' Sets numbers of columns and initial values
        FpSpread1.Sheets(0).ColumnCount = 16
        ' The totals row goes at index mRow. The load loop adds rows when 100 are not enough
        ' for the item lines plus that row.
        FpSpread1.Sheets(0).RowCount = 100
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 0).Text = "Lin"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 1).Text = "Product"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 2).Text = "Tp"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 3).Text = "Description"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 4).Text = "Quant"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 5).Text = "Unit 1"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 6).Text = "Unit 2"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 7).Text = "Cost"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 8).Text = "Value Tot"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 9).Text = "Custo Tot"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 10).Text = "Lucro Tot"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 11).Text = "Rent"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 12).Text = "%1"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 13).Text = "%2"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 14).Text = "%3"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 15).Text = "%4"
        FpSpread1.Sheets(0).Columns(0).Width = 30
        FpSpread1.Sheets(0).Columns(1).Width = 70
        FpSpread1.Sheets(0).Columns(2).Width = 25
        FpSpread1.Sheets(0).Columns(3).Width = 240
        FpSpread1.Sheets(0).Columns(4).Width = 55
        FpSpread1.Sheets(0).Columns(5).Width = 70
        FpSpread1.Sheets(0).Columns(6).Width = 70
        FpSpread1.Sheets(0).Columns(7).Width = 70
        FpSpread1.Sheets(0).Columns(8).Width = 80
        FpSpread1.Sheets(0).Columns(9).Width = 80
        FpSpread1.Sheets(0).Columns(10).Width = 80
        FpSpread1.Sheets(0).Columns(11).Width = 50
        FpSpread1.Sheets(0).Columns(12).Width = 40
        FpSpread1.Sheets(0).Columns(13).Width = 40
        FpSpread1.Sheets(0).Columns(14).Width = 40
        FpSpread1.Sheets(0).Columns(15).Width = 40
        FpSpread1.Sheets(0).Columns(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FpSpread1.Sheets(0).Columns(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right

        ' Unit price and cost columns use mDec decimals, and money totals use 2. Profitability and
        ' discount columns are percent cells, so a stored fraction such as 0.05 shows as 5.0%.
        Dim TypeCol5 = New FarPoint.Win.Spread.CellType.CurrencyCellType
        TypeCol5.DecimalPlaces = Val(mDec)

        Dim TypeCol8 = New FarPoint.Win.Spread.CellType.CurrencyCellType
        TypeCol8.DecimalPlaces = 2

        Dim TypeCol12 = New FarPoint.Win.Spread.CellType.PercentCellType
        TypeCol12.DecimalPlaces = 1

        FpSpread1.Sheets(0).Columns(5).CellType = TypeCol5
        FpSpread1.Sheets(0).Columns(6).CellType = TypeCol5
        FpSpread1.Sheets(0).Columns(7).CellType = TypeCol5
        FpSpread1.Sheets(0).Columns(8).CellType = TypeCol8
        FpSpread1.Sheets(0).Columns(9).CellType = TypeCol8
        FpSpread1.Sheets(0).Columns(10).CellType = TypeCol8
        FpSpread1.Sheets(0).Columns(11).CellType = TypeCol12
        FpSpread1.Sheets(0).Columns(12).CellType = TypeCol12
        FpSpread1.Sheets(0).Columns(13).CellType = TypeCol12
        FpSpread1.Sheets(0).Columns(14).CellType = TypeCol12
        FpSpread1.Sheets(0).Columns(15).CellType = TypeCol12


        ' Opens the item table in shared mode and seeks the first record of the quote on PCFITE1.
        ' The loop below reads on only while I_ORCAM still equals mNumber, so it needs that order
        ' to keep a quote's lines together.
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mNumber)

        mRow = 0
        ' Stops at the first record of another quote or at end of file; a quote with no lines
        ' leaves mRow at 0.
        Do While sx_GetString("I_ORCAM") = mNumber And sx_Eof = 0
            ' Keeps a spare row for the totals after the current line. For example, with mRow 99
            ' and RowCount 100, 100 >= 100 raises RowCount to 101, which leaves row 99 for the
            ' item and row 100 for the totals.
            If mRow + 1 >= FpSpread1.Sheets(0).RowCount Then FpSpread1.Sheets(0).RowCount = mRow + 2

            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")

            ' Calculation to load original values
            Dim mTipo = sx_GetDouble("I_IVA_TP")
            mTaxaIva = sx_GetDouble("I_IVA")
            ' One rate is added per row, in row order, so mTaxas(i) in xRecalc belongs to sheet
            ' row i.
            mTaxas.Add(mTaxaIva)
            Dim mDesct1 = sx_GetDouble("I_DESCT")
            Dim mDesct2 = sx_GetDouble("I_DESCT2")
            Dim mDesct3 = sx_GetDouble("I_DESCT3")
            Dim mDesct4 = sx_GetDouble("I_DESCT4")
            mCusto = sx_GetDouble("I_CUSTO")
            mMoeda = sx_GetString("I_MOEDA")
            mCambio = sx_GetDouble("I_CAMBIO")

            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTipo, mTaxaIva, mMoeda, mCambio)

            FpSpread1.Sheets(0).Cells(mRow, 0).Value = sx_GetString("I_LINHA")
            FpSpread1.Sheets(0).Cells(mRow, 1).Value = sx_GetString("I_PRODUCT")
            FpSpread1.Sheets(0).Cells(mRow, 2).Value = sx_GetString("I_TYPE")
            FpSpread1.Sheets(0).Cells(mRow, 3).Value = sx_GetString("I_DESC_1")
            FpSpread1.Sheets(0).Cells(mRow, 4).Value = mQuant
            FpSpread1.Sheets(0).Cells(mRow, 5).Value = mUnit


            Dim mxRow, mFormula
            ' Formula references are 1-based while sheet indexes are 0-based, so sheet row 0 is
            ' written as "1" in the formulas.
            mxRow = LTrim(Str(mRow + 1))
            ' Column G is the unit price F reduced by the four discounts in cascade. For example,
            ' 100 with 10% and 5% gives 100*0.9*0.95 = 85.5.
            mFormula = "+F" & mxRow & "*(1-M" & mxRow & ")*(1-N" & mxRow & ")*(1-O" & mxRow & ")*(1-P" & mxRow & ")"
            FpSpread1.Sheets(0).Cells(mRow, 6).Formula = mFormula

            FpSpread1.Sheets(0).Cells(mRow, 7).Value = mCusto

            mxRow = LTrim(Str(mRow + 1))
            ' I = quantity times net price (value), J = quantity times cost, K = I - J (profit), L
            ' = 1 - J/I (profitability).
            mFormula = "+E" & mxRow & "* G" & mxRow
            FpSpread1.Sheets(0).Cells(mRow, 8).Formula = mFormula

            mFormula = "+E" & mxRow & "* H" & mxRow
            FpSpread1.Sheets(0).Cells(mRow, 9).Formula = mFormula

            mFormula = "+I" & mxRow & " - J" & mxRow
            FpSpread1.Sheets(0).Cells(mRow, 10).Formula = mFormula

            mFormula = "(1 - (+J" & mxRow & " / I" & mxRow & "))"
            ' For example, value 200 and cost 150 give 1 - 0.75 = 0.25, shown as 25.0%.
            FpSpread1.Sheets(0).Cells(mRow, 11).Formula = mFormula

            ' Discounts are stored as percentages but held in the sheet as fractions; btnSave
            ' multiplies them by 100 before comparing and writing.
            FpSpread1.Sheets(0).Cells(mRow, 12).Value = mDesct1 / 100
            FpSpread1.Sheets(0).Cells(mRow, 13).Value = mDesct2 / 100
            FpSpread1.Sheets(0).Cells(mRow, 14).Value = mDesct3 / 100
            FpSpread1.Sheets(0).Cells(mRow, 15).Value = mDesct4 / 100

            sx_Skip(1)
            mRow = mRow + 1

        Loop

        sx_Close()

        ' ================================================

        ' Grand Total of page
        Dim mRem3 As Object

        ' mRow as text is the last 1-based row of the item lines. With 3 lines the sums cover
        ' I1:I3, J1:J3 and K1:K3 and go in sheet row 3, the fourth row.
        mRem3 = LTrim(Str(mRow))
        Dim mFillIn8 = "SUM(I1:I" & mRem3 & ")"
        Dim mFillIn9 = "SUM(J1:J" & mRem3 & ")"
        Dim mFillIn10 = "SUM(K1:K" & mRem3 & ")"

        ' With no lines there are no sum formulas, but the totals row at index 0 is still labelled
        ' and coloured below.
        If mRow > 0 Then
        FpSpread1.Sheets(0).Cells(mRow, 8).Formula = mFillIn8
        FpSpread1.Sheets(0).Cells(mRow, 9).Formula = mFillIn9
        FpSpread1.Sheets(0).Cells(mRow, 10).Formula = mFillIn10
        End If

        FpSpread1.EditModeReplace = True
        Dim cell1 As FarPoint.Win.Spread.Cell
        Dim cell2 As FarPoint.Win.Spread.Cell
        Dim cell3 As FarPoint.Win.Spread.Cell
        Dim cell4 As FarPoint.Win.Spread.Cell

        ' Yellow unlocked cells (quantity, unit price and the four discounts) are the only
        ' editable ones, as the instructions in sVaria_CheckedChanged say; cyan cells hold record
        ' data or formulas and are locked.
        If mRow > 0 Then
        cell1 = FpSpread1.Sheets(0).Cells(0, 0, mRow - 1, 3)
        cell1.BackColor = Color.LightCyan
        cell1.Locked = True

        cell2 = FpSpread1.Sheets(0).Cells(0, 4, mRow - 1, 5)
        cell2.BackColor = Color.LightGoldenrodYellow
        cell2.Locked = False

        cell3 = FpSpread1.Sheets(0).Cells(0, 6, mRow - 1, 11)
        cell3.BackColor = Color.LightCyan
        cell3.Locked = True

        cell4 = FpSpread1.Sheets(0).Cells(0, 12, mRow - 1, 15)
        cell4.BackColor = Color.LightGoldenrodYellow
        cell4.Locked = False
        End If

        ' The label sits in column H, just left of the three sums in I, J and K.
        FpSpread1.Sheets(0).Cells(mRow, 7, mRow, 7).Text = "Total"

        Dim cell5 As FarPoint.Win.Spread.Cell
        cell5 = FpSpread1.Sheets(0).Cells(mRow, 0, mRow, 15)
        cell5.BackColor = Color.Blue
        cell5.ForeColor = Color.White
        cell5.Locked = True

        NicePanel1.HeaderText = "Orçamento: " & mNumber
        NicePanel2.HeaderText = "Orçamento: " & mNumber

        ' Shows the totals as the stored quote computes them, before any edit in the sheet.
        Call CalcOrcOriginal()

        ' Meter a Área Variável funcional!!!
        Gauge1.LinearGauges("Default").BackFrame.GlassEffect = Dundas.Gauges.WinControl.GlassEffect.Simple
        ' The pointer can be dragged and snaps in whole steps between -100 and 100, starting at 0.
        ' Dragging updates mPercentagem, and releasing the mouse asks to apply it.
        Gauge1.LinearGauges("Default").Pointers("Default").Interactive = True
        Gauge1.LinearGauges("Default").Pointers("Default").SnappingEnabled = True
        Gauge1.LinearGauges("Default").Pointers("Default").SnappingInterval = 1
        Gauge1.LinearGauges("Default").Scales("Default").Maximum = 100
        Gauge1.LinearGauges("Default").Scales("Default").Minimum = -100
        Gauge1.LinearGauges("Default").Pointers("Default").Value = 0
        Gauge1.LinearGauges("Default").ToolTip = "Aumenta ou diminui o desconto"

        ' Permite cálculo automático
        mDetectChange = True
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes the form without saving; edits not saved through btnSave are lost.
        Me.Dispose()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExcelExport()
    End Sub

    ''' <summary>
    ''' After confirmation, compares each sheet row with its record and writes quantity, unit price
    ''' and the four discounts only where some value differs. mMode records whether any record was
    ''' written.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim mMode, i
        Dim mLinha, mDescript, mDesct1, mDesct2, mDesct3, mDesct4

        If MessageBox.Show("Tem a certeza que quer actualizar o Orçamento?", _
         "Actualiza Orçamento", MessageBoxButtons.YesNo) = DialogResult.Yes Then

            mMode = 0

            ' Opened "RW" for writing, on the same order used to load.
            XUSE(fPCFITE, "RW")
            sx_SetOrder(sx_TagArea("PCFITE1"))
            For i = 0 To mRow - 1

                ' mDescript takes column 1, the product code, so the key is quote number, line and
                ' product code concatenated, then sought on PCFITE1.
                mLinha = FpSpread1.ActiveSheet.GetValue(i, 0)
                mDescript = FpSpread1.ActiveSheet.GetValue(i, 1)
                Dim mQuant = FpSpread1.ActiveSheet.GetValue(i, 4)
                Dim mUnit = FpSpread1.ActiveSheet.GetValue(i, 5)
                ' Converts the fractions back to the percentages stored in the record, undoing the
                ' /100 done at load.
                mDesct1 = CDec(FpSpread1.ActiveSheet.GetValue(i, 12)) * 100
                mDesct2 = CDec(FpSpread1.ActiveSheet.GetValue(i, 13)) * 100
                mDesct3 = CDec(FpSpread1.ActiveSheet.GetValue(i, 14)) * 100
                mDesct4 = CDec(FpSpread1.ActiveSheet.GetValue(i, 15)) * 100

                Dim mKey = mNumber & mLinha & mDescript
                sx_Seek(mKey)

                If sx_Eof = False Then
                    ' Rows whose six values all match the record are skipped, so an unedited sheet
                    ' ends with mMode 0.
                    If mQuant <> sx_GetDouble("I_QUANT") Or _
                       mUnit <> sx_GetDouble("I_UNIT") Or _
                       mDesct1 <> sx_GetDouble("I_DESCT") Or _
                       mDesct2 <> sx_GetDouble("I_DESCT2") Or _
                       mDesct3 <> sx_GetDouble("I_DESCT3") Or _
                       mDesct4 <> sx_GetDouble("I_DESCT4") Then


                        ' The current record is locked before its fields are written.
                        sx_Rlock(sx_RecNo)
                        sx_PutDouble("I_QUANT", mQuant)
                        sx_PutDouble("I_UNIT", mUnit)
                        sx_PutDouble("I_DESCT", mDesct1)
                        sx_PutDouble("I_DESCT2", mDesct2)
                        sx_PutDouble("I_DESCT3", mDesct3)
                        sx_PutDouble("I_DESCT4", mDesct4)

                        mMode = 1

                    End If

                Else
                    ' A row with no matching record only shows its key; no record is added.
                    MsgBox("append ? " & mKey)
                End If

            Next i
            sx_Close()

            If mMode = 0 Then
                MsgBox("Nada foi alterado", MsgBoxStyle.Information)
            Else
                MsgBox("Orçamento foi actualizado", MsgBoxStyle.Exclamation)
            End If
        End If

    End Sub

    Private Sub btnRepoe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepoe.Click
        MsgBox("Volta a carregar os valores originais Not Implemented Yet")
    End Sub

    ''' <summary>
    ''' Prints the sheet landscape with a header naming the quote, after the user confirms in the
    ''' print dialog.
    ''' </summary>
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

        Dim PrintMargin As FarPoint.Win.Spread.PrintMargin = New FarPoint.Win.Spread.PrintMargin()
        PrintMargin.Left = 30
        PrintMargin.Right = 10
        PrintMargin.Top = 50
        PrintMargin.Bottom = 40

        Dim PrintInfo As FarPoint.Win.Spread.PrintInfo = New FarPoint.Win.Spread.PrintInfo()
        PrintInfo.PrintType = FarPoint.Win.Spread.PrintType.CurrentPage
        PrintInfo.ColStart = 0
        ' Columns 0 to 13 end at "%2", so "%3" and "%4" are left off the printout.
        PrintInfo.ColEnd = 13
        PrintInfo.RowStart = 0
        ' Covers the item rows, the totals row at index mRow and three rows after it.
        PrintInfo.RowEnd = mRow + 3
        PrintInfo.Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape


        PrintInfo.ShowPrintDialog = True
        PrintInfo.Header = "Orçamento " & mNumber
        PrintInfo.JobName = "Print Orçamento"
        PrintInfo.Margin = PrintMargin
        FpSpread1.Sheets(0).PrintInfo = PrintInfo

        FpSpread1.PrintSheet(0)

    End Sub

    Private Sub miExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExport.Click
        ExcelExport()
    End Sub

    Private Sub miRepoe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRepoe.Click
        MsgBox("Volta a carregar os valores originais Not Implemented Yet")
    End Sub

    ''' <summary>
    ''' After confirmation, saves the sheet as an Excel file at a fixed path, overwriting it, and
    ''' opens that file for the user.
    ''' </summary>
    Private Function ExcelExport()
        Dim ExcelApp
        Dim mExcel As String = "c:\Orçamento.xls"

        If MessageBox.Show("Quer guardar o Orçamento em Excel?", _
                "Exporta para Excel", _
                MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Only custom column header text is included, so the exported columns carry the labels
            ' set in Load.
            FpSpread1.SaveExcel(mExcel, FarPoint.Win.Spread.Model.IncludeHeaders.ColumnHeadersCustomOnly)
            ' GetObject on a file path returns the workbook through COM automation; its
            ' application and first window are made visible so the file appears on screen.
            ExcelApp = GetObject("c:\Orçamento.xls")
            ExcelApp.Application.Visible = True
            ExcelApp.Parent.Windows(1).Visible = True
        End If
    End Function

    Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
        xRecalc()
    End Sub

    ''' <summary>
    ''' Only changes the instruction text; the mode itself is read from sVaria.Checked in xRecalc
    ''' and the gauge handlers.
    ''' </summary>
    Private Sub sVaria_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVaria.CheckedChanged
        If sVaria.Checked = True Then
            mMsg = "Please, introduza a percentagem que pretende aumentar (ou diminuir) o Preço Unitário" & vbCrLf & _
                            "de todos os produtos deste Orçamento. Para alterações individuais, modifique directamente" & vbCrLf & _
                            "a folha de cálculo. Atenção: apenas as áreas a amarelo pode ser modificadas"
            Label4.Text = mMsg
        End If
    End Sub

    ''' <summary>
    ''' Margin mode needs net prices only. If any row has a discount, the user must either clear all
    ''' discounts or stay in percentage mode.
    ''' </summary>
    Private Sub sMargem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMargem.CheckedChanged
        ' Option to change a margin
        Dim mFlag, mR

        If sMargem.Checked = True Then

            mMsg = "Please, introduza a MARGEM com que pretende trabalhar." & vbCrLf & _
                           "Para alterações individuais, modifique directamente a folha de cálculo." & vbCrLf & _
                           "Atenção: apenas as áreas a amarelo pode ser modificadas"
            Label4.Text = mMsg

            ' mFlag stays "S" only when all four discounts of every row are zero.
            mFlag = "S"
            For mR = 0 To mRow - 1
                If FpSpread1.Sheets(0).Cells(mR, 12).Value <> 0.0 Then mFlag = "N"
                If FpSpread1.Sheets(0).Cells(mR, 13).Value <> 0.0 Then mFlag = "N"
                If FpSpread1.Sheets(0).Cells(mR, 14).Value <> 0.0 Then mFlag = "N"
                If FpSpread1.Sheets(0).Cells(mR, 15).Value <> 0.0 Then mFlag = "N"
            Next
            If mFlag = "N" Then
                mMsg = "Esta opção só é possível em Orçamentos em que todas as linhas" & vbCrLf & _
                       "usam Preços Líquidos. Quer limpar os descontos?"
                Dim zMsg = MsgBox(mMsg, MsgBoxStyle.YesNo)
                ' Returns to percentage mode whatever the answer, so margin mode is never left
                ' active over discounted rows.
                sVaria.Checked = True
                ' Any answer but No clears the discounts and recalculates in percentage mode; with
                ' no pending percentage, prices only get rounded and G becomes equal to F.
                If zMsg <> MsgBoxResult.No Then
                    For mR = 0 To mRow - 1
                        FpSpread1.Sheets(0).Cells(mR, 12).Value = 0.0
                        FpSpread1.Sheets(0).Cells(mR, 13).Value = 0.0
                        FpSpread1.Sheets(0).Cells(mR, 14).Value = 0.0
                        FpSpread1.Sheets(0).Cells(mR, 15).Value = 0.0
                    Next
                    xRecalc()
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Applies mPercentagem to every unit price, rebuilds all totals from the sheet, redraws the
    ''' pie chart, fills the totals panel and then sets mPercentagem back to 0. For example, at 10,
    ''' mPerc is 1.1 and mPerc2 is 0.9.
    ''' </summary>
    Function xRecalc()
        Dim mPerc = (100 + Val(mPercentagem)) / 100
        Dim mPerc2 = 1 - (Val(mPercentagem) / 100)

        mTotGross = 0
        mTotDesct = 0
        mTotLiq = 0
        mTotIva = 0
        mTotComIva = 0
        mTotCusto = 0
        mTotSale = 0

        Dim i, mPriceU, mCost, mFxCost

        For i = 0 To mRow - 1

            'Set on Spread
            mPriceU = FpSpread1.ActiveSheet.GetValue(i, 5)
            mCost = FpSpread1.ActiveSheet.GetValue(i, 7)  ' CUSTO

            ' Percentage
            If sVaria.Checked = True Then
                ' Percentage mode scales the price: 50 at 10 gives 55, rounded to mDec decimals.
                mFxCost = Round(mPriceU * mPerc, mDec)
            Else
                ' In margin mode the price is set from cost so that cost/price = 1 - p, e.g.
                ' cost 80 at 20 gives 80/0.80 = 100. With no percentage pending (0), or at 100,
                ' which no price gives, the unit price stays.
                mFxCost = mPriceU
                If mPercentagem <> 0 And mPerc2 <> 0 Then mFxCost = Round(mCost / mPerc2, mDec)
            End If
            FpSpread1.Sheets(0).Cells(i, 5).Value = mFxCost

            ' Sum Cost a find out margin
            Dim mQuant = FpSpread1.ActiveSheet.GetValue(i, 4)
            Dim mUnit = FpSpread1.ActiveSheet.GetValue(i, 5)
            Dim mValue = FpSpread1.ActiveSheet.GetValue(i, 6)

            ' Gross uses the undiscounted price F and net uses G, each rounded to cents per line
            ' before adding. For example, quantity 2 with F 100 and G 85.5 adds 200 to gross and
            ' 171 to net.
            mTotGross = mTotGross + Round((mQuant * mUnit), 2)
            mTotLiq = mTotLiq + Round((mQuant * mValue), 2)
            ' VAT is taken per line on the rounded net and rounded again. For example, 171 at a
            ' rate of 23 adds 39.33.
            mTotIva = mTotIva + Round(Round((mQuant * mValue), 2) * mTaxas(i) / 100, 2)
            mTotSale = mTotSale + FpSpread1.ActiveSheet.GetValue(i, 8)
            mTotCusto = mTotCusto + FpSpread1.ActiveSheet.GetValue(i, 9)

        Next

        mTotDesct = mTotGross - mTotLiq
        mTotComIva = mTotLiq + mTotIva
        mTotLucro = mTotLiq - mTotCusto
        ' For example, cost 80 against sale 100 gives (1 - 0.8)*100 = 20.
        mMargem = (1 - (mTotCusto / mTotSale)) * 100
        mMargem = Round(mMargem, 2)

        ' Draw chart
        Dim yValue() As Double = {(100 - mMargem), mMargem}
        ' Draw a pie chart and label points with point value as percentage
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True
        Chart1.Legends("Default").Enabled = False
        ' Set series members names for the X value and bind data
        Dim xValues() As String = {"Cost", "Profit"}
        Chart1.Series("Series1").Points.DataBindXY(xValues, yValue)
        ' Data bind to the selected data source
        Chart1.DataBind()
        Chart1.Refresh()

        ' Display totals
        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"

        ' Confirms only when a percentage was applied. In margin mode, 100 gives mPerc2 = 0 and
        ' leaves prices unchanged, so no message is shown.
        If mPercentagem <> 0 And (sVaria.Checked = True Or mPerc2 <> 0) Then
            If sVaria.Checked = True Then
                MsgBox("Prices Unitários ajustados em todos os produtos " & Trim(mPercentagem) & " %")
            Else
                MsgBox("Margin ajustada em todos os produtos " & Trim(mPercentagem) & " %")
            End If
        End If

        ' Set Percentage to Zero
        mPercentagem = 0


    End Function

    ''' <summary>
    ''' Takes the totals from xCalcOrcCli for the stored quote rather than from the sheet, then
    ''' shows them and draws the same pie chart as xRecalc.
    ''' </summary>
    Private Function CalcOrcOriginal()
        Call xCalcOrcCli(mNumber)

        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"

        ' Rounded after Margem.Text is set, so only the chart uses the rounded value; the text
        ' shows two decimals either way.
        mMargem = Round(mMargem, 2)

        Dim yValue() As Double = {(100 - mMargem), mMargem}
        ' Draw a pie chart and label points with point value as percentage
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True
        Chart1.Legends("Default").Enabled = False
        ' Set series members names for the X value and bind data
        Dim xValues() As String = {"Cost", "Profit"}
        Chart1.Series("Series1").Points.DataBindXY(xValues, yValue)
        ' Data bind to the selected data source
        Chart1.DataBind()
        Chart1.Refresh()
    End Function

    ''' <summary>
    ''' After confirmation, replaces every unit price with the product's P_EPMC from the product
    ''' table and recalculates.
    ''' </summary>
    Private Sub btnPMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPMC.Click

        mMsg = "Esta opção substitui todos os preços unitários com os Preços Médios de Custo Actuais." & vbCrLf & _
                    "Quer fazer a substituição??"

        Dim i, mCodigo, mEPMC
        If MsgBox(mMsg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            For i = 0 To mRow - 1

                ' OK codigo do Produto
                mCodigo = FpSpread1.Sheets(0).Cells(i, 1).Value

                ' == Read Product
                mEPMC = 0
                ' A blank product code, or a code not found, sets the unit price to 0.
                If Trim$(mCodigo) <> "" Then
                    ' Seeks in the product table opened above on PCFPRO1, not in the item table.
                    Apollo.ApolloAPI.sx_Seek(mCodigo)
                    If sx_Eof() = False Then mEPMC = sx_GetDouble("P_EPMC")
                End If

                FpSpread1.Sheets(0).Cells(i, 5).Value = mEPMC

            Next i
            sx_Close()

            ' xRecalc also applies any percentage still pending in mPercentagem to the new prices.
            xRecalc()

        End If

    End Sub


    ''' <summary>
    ''' Releasing the gauge asks whether to apply mPercentagem, worded for the active mode, and
    ''' recalculates on Yes.
    ''' </summary>
    Private Sub Gauge1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Gauge1.MouseUp
        Dim zMsg
        If sMargem.Checked = True Then
            zMsg = MsgBox("Coloca a margem de todos os items em " & mPercentagem & "% ?", MsgBoxStyle.YesNo)
        Else
            zMsg = MsgBox("Ajusta os preços unitários em " & mPercentagem & "% ?", MsgBoxStyle.YesNo)
        End If
        If zMsg = MsgBoxResult.Yes Then xRecalc()
        ' The pointer returns to 0 whether or not the change was applied.
        Gauge1.LinearGauges("Default").Pointers("Default").Value = 0

    End Sub


    Private Sub Gauge1_PointerPositionChange(ByVal sender As Object, ByVal e As Dundas.Gauges.WinControl.PointerPositionChangeArg) _
        Handles Gauge1.PointerPositionChange

        ' Stores the snapped pointer value as the pending percentage and echoes it in the labels;
        ' nothing changes in the sheet until the mouse is released.
        mPercentagem = e.Value

        If sMargem.Checked = True Then
            Label7.Text = "Coloca a margem de todos os items em " & mPercentagem & "%"

        ElseIf sVaria.Checked = True Then
            Label7.Text = "Ajusta os preços unitários em " & mPercentagem & "%"
        End If

        Label8.Text = mPercentagem


    End Sub

    Private Sub SheetView1_CellChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SheetViewEventArgs) _
        Handles SheetView1.CellChanged

    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click

    End Sub


End Class
