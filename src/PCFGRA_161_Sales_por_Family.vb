' Charts sales or profit per product family over a date range. On load it fills the family filter,
' creates an empty temporary .DBF table with a .CDX index and draws five sample values. The
' calculate button rebuilds that table, xExtraiDados totals value and profit per family from the
' movement file, xPrepValues reads the totals back in descending order into parallel arrays, and
' xShowGraph binds them to the chart. mCount, which holds the last valid array index, and the
' arrays are shared by these steps, so they must run in that order.
Imports System.data.sqlClient
Imports Apollo.ApolloAPI
Imports VB = Microsoft.VisualBasic
Imports Dundas.Charting.WinControl


Public Class PCFGRA_161_Sales_por_Family
    ''' <summary>
    ''' Chart options set from the popup menu and read by xShowGraph. Each is a string compared
    ''' literally, so a menu key and its matching branch in xShowGraph must use the same text.
    ''' </summary>
    Dim mGraphType As String = "Barras"
    Dim mFrame As String = "Quadrado"
    Dim mTemplate As String = "\Sales3.xml"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = True
    Dim mPal As String = "Azul"
    ''' <summary>
    ''' The arrays start with 100 entries, 0 to 99. w_file has no extension; .DBF and .CDX are added
    ''' to it.
    ''' </summary>
    Dim xFam(99) As String, tFam(99) As String, xFam1(99) As String, xFam2(99) As String, xValor(99) As Double, xLucro(99) As Double, xTips(99) As String, w_file As String = RobotNet.mTempFolder & "T0000VFA"
    ''' <summary>
    ''' Drag state for rotating the 3D chart. An empty point means no drag is in progress, and the
    ''' two angles hold the chart's rotation at mouse down.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    Private origYAngle As Integer = 0
    Private origXAngle As Integer = 0
    ''' <summary>
    ''' mCount is the last valid array index, not a count. Its start value of 4 covers the five
    ''' sample families set by xInit5Fam. mCalcDone becomes True after the first calculation, which
    ''' lets sMapType_ValueChanged redraw.
    ''' </summary>
    Dim mCalcDone As Boolean = False, mCount As Integer = 4
    ''' <summary>
    ''' Sums over all bound families, used by xShowGraph as the denominators of the percentage
    ''' labels.
    ''' </summary>
    Dim xTotV As Double = 0
    Dim xTotL As Double = 0

    ''' <summary>
    ''' Loads the family list into the filter combo and draws the sample chart. The temporary table
    ''' must exist before xPrepValues opens it, so xCriaTempFile runs first.
    ''' </summary>
    Private Sub PCFMAP_Sales_por_Family_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xx As Object
        xx = RobotNetX.XUSE(RobotNet.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        sx_GoTop()
        Dim xi As Object = 0
        ' Walks the family file in PCFFAM1 order and adds one combo row per record, with the code
        ' in column 0 and the name in column 1.
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(xi, 0) = sx_GetString("F_CODE")
            sFam.ItemText(xi, 1) = sx_GetString("F_NAME")
            xi = xi + 1
            sx_Skip(1)
        End While
        sx_Close()
        ' The default period runs from January 1 of the current year to today.
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        sDateTo.Value = Today
        ' Index 0 selects sales value and any other index selects profit, wherever sMapType is
        ' checked.
        sMapType.CheckedIndex = 0

        xInit5Fam()
        xCriaTempFile(w_file)
        xPrepValues()
        xInitializeGraph()
        xShowGraph()
        ' Printing stays disabled until a real calculation has been run.
        btnPrint.Enabled = False
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        If RobotNet.mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Dispose()
    End Sub
    ''' <summary>
    ''' Fills entries 0 to 4 with fixed sample families and amounts so the form shows a chart before
    ''' any data is extracted.
    ''' </summary>
    Function xInit5Fam()
        xFam(0) = "Fam 1"
        xFam(1) = "Fam 2"
        xFam(2) = "Fam 3"
        xFam(3) = "Fam 4"
        xFam(4) = "Fam 5"
        tFam(0) = "Family 1"
        tFam(1) = "Family 2"
        tFam(2) = "Family 3"
        tFam(3) = "Family 4"
        tFam(4) = "Family 5"
        xValor(0) = 32345
        xValor(1) = 26781
        xValor(2) = 22222
        xValor(3) = 19000
        xValor(4) = 16778
        xLucro(0) = 12345
        xLucro(1) = 8781
        xLucro(2) = 12222
        xLucro(3) = 9000
        xLucro(4) = 6778
    End Function
    ''' <summary>
    ''' Sets titles, axis fonts, label format, point sizes and legend placement once on load. The
    ''' currency format "C0" shows Y axis labels as whole currency amounts.
    ''' </summary>
    Function xInitializeGraph()
        Chart1.LoadTemplate(RobotNet.mRobotNetFolder & mTemplate)
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = RobotNet.mCompany
        Chart1.Titles(0).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy
        Chart1.Titles(0).Style = Dundas.Charting.WinControl.TextStyle.Shadow
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "RobotNet"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight
        Chart1.Titles.Add(2)
        Chart1.Titles(2).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Enabled = True
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = False
        Chart1.ChartAreas("Default").AxisX.LabelStyle.ShowEndLabels = True
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisX.Interval = 1
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"
        ' Custom series attributes given as strings: bar width and depth in pixels, and the gap
        ' between 3D rows.
        Chart1.Series("Series1")("PixelPointWidth") = "35"
        Chart1.Series("Series1")("PixelPointDepth") = "25"
        Chart1.Series("Series1")("PixelPointGapDepth") = "60"
        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15
        Chart1.ChartAreas("Default").AxisX.Interval = 1
        Chart1.Legends("Default").LegendStyle = Dundas.Charting.WinControl.LegendStyle.Column
        Chart1.Legends("Default").Docking = Dundas.Charting.WinControl.LegendDocking.Right
        Chart1.Legends("Default").Alignment = StringAlignment.Center
        Chart1.Legends("Default").InsideChartArea = ""
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.Normal
    End Function
    ''' <summary>
    ''' Applies the current options, scales the Y axis, builds labels and tooltips, and binds the
    ''' selected measure to Series1. It reads entries 0 to mCount, so xPrepValues must have filled
    ''' them first.
    ''' </summary>
    Function xShowGraph()
        ' The template is reloaded on every redraw, so the settings made after this line are
        ' applied again each time.
        Chart1.LoadTemplate(RobotNet.mRobotNetFolder & mTemplate)
        If mLegendas = True Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If
        If mLabels = True Then
            Chart1.Series("Series1").LabelFormat = "###,###"
            Chart1.Series("Series1").FontAngle = -45
            Chart1.Series("Series1").ShowLabelAsValue = True
        Else
            Chart1.Series("Series1").ShowLabelAsValue = False
        End If
        If m3D = True Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        End If
        If mGraphType = "Barras" Then
            Chart1.Series("Series1").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Series1")("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cylinder" Then
            ' The cylinder drawing style needs 3D, so it is switched on even when the user chose
            ' 2D.
            If m3D = False Then Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            Chart1.Series("Series1").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Series1")("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Line" Then
            Chart1.Series("Series1").Type = Dundas.Charting.WinControl.SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Series1").Type = Dundas.Charting.WinControl.SeriesChartType.Area
        ElseIf mGraphType = "Curve" Then
            Chart1.Series("Series1").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
        ElseIf mGraphType = "Pie" Then
            Chart1.Series("Series1").Type = Dundas.Charting.WinControl.SeriesChartType.Pie
        Else
            MsgBox(mGraphType)
        End If
        If mFrame = "Emboss" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        ElseIf mFrame = "Destacado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Raised
        ElseIf mFrame = "Cavado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Sunken
        ElseIf mFrame = "Arredondado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle5
        ElseIf mFrame = "Quadrado" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle3
        ElseIf mFrame = "ArredondadoInt" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle4
        Else
            MsgBox(mFrame)
        End If

        Dim i, p As Object
        ' xMin starts at 0 and only negative totals, such as families dominated by credit notes,
        ' move the axis below zero.
        Dim xMax As Integer = 0, xMin As Integer = 0
        For g As Integer = 0 To mCount
            If sMapType.CheckedIndex = 0 Then
                If xValor(g) > xMax Then xMax = xValor(g)
                If xValor(g) < xMin Then xMin = xValor(g)
            Else
                If xLucro(g) > xMax Then xMax = xLucro(g)
                If xLucro(g) < xMin Then xMin = xLucro(g)
            End If
        Next g
        If sMapType.CheckedIndex = 0 Then
            For p = 0 To mCount
                xTips(p) = tFam(p) + Chr(13) + Chr(10) + Format(xValor(p), "###,###,###") + " €"
            Next
        Else
            For p = 0 To mCount
                xTips(p) = tFam(p) + Chr(13) + Chr(10) + Format(xLucro(p), "###,###,###") + " €"
            Next
        End If

        ' Adds 10% headroom above the tallest point and truncates to an integer. For example,
        ' 32345 becomes Int(35579.5) = 35579. With no positive value the axis tops out at 10000.
        If xMax = 0 Then
            xMax = 10000
        Else
            xMax = Int(xMax * 1.1)
        End If
        Chart1.ChartAreas("Default").AxisY.Minimum = xMin
        Chart1.ChartAreas("Default").AxisY.Maximum = xMax
        ' Trimming to mCount + 1 entries makes DataBindXY bind only the filled points.
        ' xPrepValues has already sized the arrays so, for any number of families.
        ReDim Preserve xValor(mCount)
        ReDim Preserve xLucro(mCount)
        ReDim Preserve xFam(mCount)
        ReDim Preserve xFam1(mCount)
        ReDim Preserve xFam2(mCount)
        ReDim Preserve tFam(mCount)
        ReDim Preserve xTips(mCount)
        xTotV = 0
        xTotL = 0
        For i = 0 To mCount
            xTotV = xTotV + xValor(i)
            xTotL = xTotL + xLucro(i)
        Next i
        ' Builds labels such as "Family 1 (27.62%)". With the sample data, 32345 out of a total of
        ' 117126 is about 27.6155%, which rounds to 27.62.
        For i = 0 To mCount
            Dim xV, xL
            xV = Round(xValor(i) / xTotV * 100, 2)
            xL = Round(xLucro(i) / xTotL * 100, 2)
            xFam1(i) = tFam(i) + " (" + LTrim(xV) + "%)"
            xFam2(i) = tFam(i) + " (" + LTrim(xL) + "%)"
        Next i
        ' The tooltip handler indexes xTips by point index, so the X labels and values bound here
        ' must keep the same order as xTips.
        If sMapType.CheckedIndex = 0 Then
            Chart1.Series("Series1").Points.DataBindXY(xFam1, xValor)
        Else
            Chart1.Series("Series1").Points.DataBindXY(xFam2, xLucro)
        End If
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 6)
        ' Titles are rebuilt after the template load. Title 2 states the measure and the period
        ' taken from the date pickers.
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = RobotNet.mCompany
        Chart1.Titles(0).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy
        Chart1.Titles(0).Style = Dundas.Charting.WinControl.TextStyle.Shadow
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "Sistema RobotNet"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = ContentAlignment.BottomRight
        Chart1.Titles.Add(2)
        If sMapType.CheckedIndex = 0 Then
            Chart1.Titles(2).Text = "Sales by Family for period from " & sDateFrom.Text & " until " & sDateTo.Text
        Else
            Chart1.Titles(2).Text = "Profit by Family for period from " & sDateFrom.Text & " until " & sDateTo.Text
        End If
        Chart1.Titles(2).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.DataBind()
        Chart1.Refresh()
    End Function
    ''' <summary>
    ''' Runs the full pipeline: an empty temporary table, extraction, reading back, then drawing.
    ''' The temporary table is recreated so totals from an earlier run are not added to again.
    ''' </summary>
    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        Cursor = Cursors.WaitCursor
        w_file = RobotNet.mTempFolder & "T0000VFA"
        xCriaTempFile(w_file)
        xExtraiDados()
        xPrepValues()
        xShowGraph()
        Cursor = Cursors.Default
        btnPrint.Enabled = True
        mCalcDone = True

    End Sub
    ''' <summary>
    ''' Deletes and recreates the temporary table, then builds three index tags. TmpCdx1 on FAM is
    ''' used to find a family's row during extraction, and TmpCdx2 and TmpCdx3 on VALOR and LUCRO
    ''' are used for ranking and descending reads. The ByRef parameter hides the field of the same
    ''' name.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_file2 As String
        ' File.Delete does not throw when the file is absent, so the first run works with no
        ' leftover files.
        System.IO.File.Delete(w_file & ".DBF")
        w_file2 = w_file & ".CDX"
        System.IO.File.Delete(w_file2)
        Dim xRet, xCur
        xRet = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 10)
        sx_CreateField("FAM", "C", 5, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("VALOR", "N", 18, 2)
        sx_CreateField("LUCRO", "N", 18, 2)
        sx_CreateField("SEQ1", "N", 5, 0)
        sx_CreateField("SEQ2", "N", 5, 0)
        sx_CreateField("PER", "N", 6, 0)
        sx_CreateField("RENT", "N", 6, 2)
        sx_CreateField("VAR_V", "N", 6, 2)
        sx_CreateField("VAR_L", "N", 6, 2)
        sx_CreateExec()
        sx_Close()
        ' The table must be opened exclusively to build the index tags. It is closed again so that
        ' later steps can reopen it.
        xCur = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        xRet = sx_IndexTag(w_file2, "TmpCdx1", "FAM", 0, 0, "")
        xRet = sx_IndexTag(w_file2, "TmpCdx2", "VALOR", 0, 0, "")
        xRet = sx_IndexTag(w_file2, "TmpCdx3", "LUCRO", 0, 0, "")
        sx_Close()
    End Function
    ''' <summary>
    ''' Totals discounted sales value and profit per family for qualifying movement records in the
    ''' date range, then stores a value rank in SEQ1 and a profit rank in SEQ2. It leaves mCount at
    ''' the last index, which is the number of families minus one.
    ''' </summary>
    Function xExtraiDados()
        Dim xF1, xF11, xF1C, xF1L, xF1P, xF12, xF13, xF2, xF22, xF9, xMvCur, xFFCur, xA, x1, xFilDat
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        btnPrint.Enabled = False
        btnCalcula.Enabled = False
        btnCopy.Enabled = False
        sMapType.Enabled = False
        ' xShowGraph trims these arrays, so they are emptied back to 100 entries here; xPrepValues
        ' sizes them to the families found before new data is read.
        ReDim xValor(99)
        ReDim xLucro(99)
        ReDim xFam(99)
        ReDim xFam1(99)
        ReDim xFam2(99)
        ReDim tFam(99)
        ReDim xTips(99)
        Dim xDataDe As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim xDataAte As Object = Format(sDateTo.Value, "yyyyMMdd")
        ' Uses the PCFMOV5 tag with soft seek to jump to the first record on or after the start
        ' date. The loop below relies on this order to stop at the first record after the end
        ' date.
        xMvCur = RobotNetX.XUSE(RobotNet.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim xFr As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim xNR As Object = sx_RecCount()
        sx_SetSoftSeek(-1)
        sx_Seek(xFr)
        ' If no record follows the start date, the controls are restored and the function exits
        ' with mCount unchanged.
        If sx_Eof() = -1 Then
            sx_SetSoftSeek(0)
            MsgBox("No transactions for the selected dates")
            sx_Close()
            lExtract.Visible = False
            UltraProgressBar1.Visible = False
            btnCalcula.Enabled = True
            btnCopy.Enabled = True
            sMapType.Enabled = True
            Exit Function
        End If
        sx_SetSoftSeek(0)
        lExtract.Visible = True
        lExtract.Refresh()

        xFilDat = xDataDe & "-" & xDataAte

        x1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        xFFCur = RobotNetX.XUSE(RobotNet.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_Select(xMvCur)
        Dim i As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar's maximum is the record count divided by 500, because the bar steps once per 50
        ' records read. For example, 25000 records give a maximum of 50.
        UltraProgressBar1.Maximum = xNR / 50 / 10
        Dim xType As Object = "FCD"
        Dim xStat As Object = "BC"
        Dim xDtDoc As Date = RobotNetX.xx_GetDateString("A_DATE")
        Dim xDtSt As Object = Format(xDtDoc, "yyyyMMdd")
        Do While xDtSt <= xDataAte And sx_Eof() = 0
            i = i + 1
            If i Mod 50 = 0 Then
                Dim xC As Object = CInt(i / 50)
                ' When the step count reaches the maximum, the bar goes back to zero and i is
                ' reset so that counting starts over.
                If xC >= UltraProgressBar1.Maximum Then
                    i = 50
                    xC = 0
                End If
                UltraProgressBar1.Value = xC
                UltraProgressBar1.Refresh()
            End If
            xDtDoc = RobotNetX.xx_GetDateString("A_DATE")
            xDtSt = Format(xDtDoc, "yyyyMMdd")
            ' Dates are compared as yyyyMMdd strings, so string order matches date order.
            If xDtSt > xDataAte Then Exit Do
            RobotNet.mDocTp = sx_GetString("A_DOC_TP")
            RobotNet.mStatus = sx_GetString("A_STATUS")
            xA = sx_GetString("A_CLIENT")
            RobotNet.mProduct = sx_GetString("A_PRODUCT")
            ' The family code is the first sFamLen characters of the product code.
            Dim xP As Object = Mid(RobotNet.mProduct, 1, Val(sFamLen.Text))
            Dim xVal As Object = True
            ' A record counts only if its type is "2", its document type appears in "FCD", its
            ' status appears in "BC", and its family starts with the text typed in the family
            ' filter.
            If sx_GetString("A_TYPE") <> "2" Then
                xVal = False
            ElseIf InStr(xType, RobotNet.mDocTp) <= 0 Then
                xVal = False
            ElseIf InStr(xStat, RobotNet.mStatus) <= 0 Then
                xVal = False
            ElseIf sFam.EditText <> "" Then
                If Mid(xP, 1, Len(Trim(sFam.EditText))) <> Trim(sFam.EditText) Then
                    xVal = False
                End If
            End If
            RobotNet.mQuant = sx_GetDouble("A_QUANT")
            RobotNet.mUnit = sx_GetDouble("A_UNIT")
            RobotNet.mCusto = sx_GetDouble("A_CUSTOS")
            ' Records with no product, zero quantity or zero unit price are skipped as well.
            If Trim(RobotNet.mProduct) = "" Or RobotNet.mQuant = 0 Or RobotNet.mUnit = 0 Then
                xVal = False
            End If
            If xVal = True Then
                sx_Select(xFFCur)
                sx_Seek(xP)
                Dim xD As Object
                ' Uses the first 12 characters of the family name, or the code when the family is
                ' not in the family file.
                If sx_Found() Then
                    xD = Mid(sx_GetString("F_NAME"), 1, 12)
                Else
                    xD = xP
                End If
                sx_Select(xMvCur)
                xA = sx_GetString("A_CLIENT")
                RobotNet.mQuant = sx_GetDouble("A_QUANT")
                RobotNet.mUnit = sx_GetDouble("A_UNIT")
                ' Applies four discounts in cascade, rounding each result to 5 decimals. For
                ' example, a unit price of 100 with 10% then 5% gives 90, then 85.5.
                RobotNet.mUnit = Round(RobotNet.mUnit * ((100 - sx_GetDouble("A_DESCT")) / 100), 5)
                RobotNet.mUnit = Round(RobotNet.mUnit * ((100 - sx_GetDouble("A_DESCT2")) / 100), 5)
                RobotNet.mUnit = Round(RobotNet.mUnit * ((100 - sx_GetDouble("A_DESCT3")) / 100), 5)
                RobotNet.mUnit = Round(RobotNet.mUnit * ((100 - sx_GetDouble("A_DESCT4")) / 100), 5)
                ' Type "C" documents have their price and cost negated, so they subtract from both
                ' the value and the profit totals.
                If RobotNet.mDocTp = "C" Then
                    RobotNet.mUnit = RobotNet.mUnit * -1
                    RobotNet.mCusto = RobotNet.mCusto * -1
                End If
                ' The value is unit price times quantity, and the profit is the per-unit margin
                ' times quantity. For example, a price of 85.5, a cost of 60 and a quantity of 2
                ' give a value of 171 and a profit of 51.
                Dim xVTr As Object = RobotNet.mUnit * RobotNet.mQuant
                mLucro = (RobotNet.mUnit - RobotNet.mCusto) * RobotNet.mQuant
                sx_Select(x1)
                sx_Seek(xP)
                ' A matching row is updated in place. Otherwise one row per new family is
                ' appended, so each family code ends up with a single row.
                If sx_Found() Then
                    ' Shows a message when the stored code, once trimmed, differs from the seek
                    ' key.
                    If xP <> VB.Trim(sx_GetString("FAM")) Then
                        MsgBox("seek " & xP & " found " & sx_GetString("FAM"))
                    End If
                Else
                    sx_AppendBlank()
                    sx_PutString("FAM", xP)
                    sx_PutString("NOME", xD)
                End If
                Dim xV1 As Object = sx_GetDouble("VALOR")
                Dim xL1 As Object = sx_GetDouble("LUCRO")
                sx_PutDouble("VALOR", xV1 + xVTr)
                sx_PutDouble("LUCRO", xL1 + mLucro)
            End If
            sx_Select(xMvCur)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        lExtract.Visible = False
        ' The temporary table is reopened alone to write ranks. Reading the VALOR index from the
        ' bottom visits the largest value first, so rank 1 goes to the highest total.
        x1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx2"))
        mCount = 1
        sx_GoBottom()
        Do While sx_Bof() = 0
            sx_PutDouble("SEQ1", mCount)
            mCount = mCount + 1
            sx_Skip(-1)
        Loop
        sx_SetOrder(sx_TagArea("TmpCdx3"))
        mCount = 1
        sx_GoBottom()
        Do While sx_Bof() = 0
            sx_PutDouble("SEQ2", mCount)
            mCount = mCount + 1
            sx_Skip(-1)
        Loop
        sx_Close()
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        btnPrint.Enabled = True
        btnCalcula.Enabled = True
        btnCopy.Enabled = True
        sMapType.Enabled = True
        ' After the second ranking loop, mCount equals the row count plus one. Subtracting 2 gives
        ' the last index, so 3 families give 2 and an empty table gives -1.
        mCount = mCount - 2
    End Function
    ''' <summary>
    ''' Resizes the arrays to mCount + 1 entries and fills them from the temporary table, reading
    ''' from the bottom of the VALOR or LUCRO index. Entry 0 is therefore always the largest total
    ''' for the selected measure.
    ''' </summary>
    Function xPrepValues()
        Dim x1 As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ReDim Preserve xFam(mCount), tFam(mCount), xFam1(mCount), xFam2(mCount), xValor(mCount), xLucro(mCount), xTips(mCount)
        If sMapType.CheckedIndex = 0 Then
            sx_SetOrder(sx_TagArea("TmpCdx2"))
        Else
            sx_SetOrder(sx_TagArea("TmpCdx3"))
        End If
        sx_GoBottom()
        Dim i As Object = 0
        While Not sx_Bof()
            xFam(i) = VB.Trim(sx_GetString("FAM"))
            tFam(i) = VB.Trim(sx_GetString("NOME"))
            xValor(i) = sx_GetDouble("VALOR")
            xLucro(i) = sx_GetDouble("LUCRO")
            i = i + 1
            sx_Skip(-1)
        End While
        sx_Close()
    End Function

    ''' <summary>
    ''' Replaces the tooltip of the hovered data point with the prepared text for its index. This
    ''' handler has no Handles clause in this class.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs)
        Dim brush1, toolTipText As Object

        brush1 = Drawing.Color.FromArgb(120, 0, 155, 155)

        ' Check chart element under mouse
        Select Case e.HitTestResult.ChartElementType

            Case Dundas.Charting.WinControl.ChartElementType.DataPoint
                ' Set tooltip text
                toolTipText = e.HitTestResult.PointIndex
                e.Text = xTips(toolTipText)
        End Select
    End Sub

    ''' <summary>
    ''' Each menu key changes one chart option, and the chart is then read back and redrawn. Keys
    ''' that are not listed change nothing but still cause a redraw.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick
        Select Case e.Tool.Key
            Case "TR"
                mTemplate = "\Sales1.xml"
            Case "BG"
                mTemplate = "\Sales3.xml"
            Case "AM"
                mTemplate = "\Sales4.xml"
            Case "AQ"
                mTemplate = "\Sales5.xml"
            Case "TB"
                mTemplate = "\Sales6.xml"
            Case "AZ"
                mTemplate = "\Sales7.xml"
            Case "TC"
                mTemplate = "\Sales8.xml"
            Case "CH"
                mTemplate = "\Sales9.xml"
            Case "EX"
                mTemplate = "\Sales10.xml"
            Case "gBarras"
                mGraphType = "Barras"
            Case "gCilindros"
                mGraphType = "Cylinder"
            Case "gPie"
                mGraphType = "Pie"
            Case "gLinhas"
                mGraphType = "Line"
            Case "gArea"
                mGraphType = "Area"
            Case "gCurve"
                mGraphType = "Curve"
            Case "gEmboss"
                mFrame = "Emboss"
            Case "gDestacado"
                mFrame = "Destacado"
            Case "gCavado"
                mFrame = "Cavado"
            Case "gArredondado"
                mFrame = "Arredondado"
            Case "gQuadrado"
                mFrame = "Quadrado"
            Case "gArredondadoInt"
                mFrame = "ArredondadoInt"
            Case "2D"
                m3D = False
            Case "3D"
                m3D = True
            Case "Show Values"
                mLabels = True
            Case "Hide Values"
                mLabels = False
            Case "Mostra Legenda"
                mLegendas = True
            Case "Esconde Legenda"
                mLegendas = False
        End Select
        xPrepValues()
        xShowGraph()
    End Sub

    ''' <summary>
    ''' Records where the drag started and the current rotation, which chart1_MouseMove uses as its
    ''' base. This handler has no Handles clause in this class.
    ''' </summary>
    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Set cursor icon
        Chart1.Cursor = Cursors.NoMove2D
        ' Set mouse down point
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle
    End Sub 'chart1_MouseDown
    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Set cursor icon
        Chart1.Cursor = Cursors.Default
        ' Reset mouse down point
        mouseDownPoint = Point.Empty
    End Sub 'chart1_MouseUp

    ''' <summary>
    ''' Rotates the 3D view by one degree per pixel of drag. Horizontal movement changes YAngle
    ''' within -180 to 180, and vertical movement changes XAngle within -90 to 90, wrapping at each
    ''' end.
    ''' </summary>
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tmpAngle As Integer, count As Integer
        ' If left mouse button is pressed...
        If Not mouseDownPoint.IsEmpty Then


            ' Rotate along the y axis

            Dim moveX As Integer = mouseDownPoint.X - e.X
            tmpAngle = origYAngle
            Dim i As Integer = 0
            ' Each step wraps before it adds or subtracts. For example, a start of 178 with moveX
            ' 5 passes through 179 and 180, then -179, -178 and ends at -177. Dragging left gives
            ' a positive moveX and raises the angle.
            Do While i <> moveX
                If moveX > 0 Then
                    If tmpAngle >= 180 Then
                        tmpAngle = -180
                    End If
                    tmpAngle = tmpAngle + 1
                Else
                    If tmpAngle <= -180 Then
                        tmpAngle = 180
                    End If
                    tmpAngle = tmpAngle - 1
                End If
                If moveX > 0 Then
                    i = i + 1
                Else
                    i = i - 1
                End If
            Loop
            Chart1.ChartAreas(0).Area3DStyle.YAngle = tmpAngle

            ' Rotate along the x axis
            Dim moveY As Integer = e.Y - mouseDownPoint.Y
            tmpAngle = origXAngle
            i = 0
            Do While i <> moveY
                If moveY > 0 Then
                    If tmpAngle >= 90 Then
                        tmpAngle = -90
                    End If
                    tmpAngle = tmpAngle + 1
                Else
                    If tmpAngle <= -90 Then
                        tmpAngle = 90
                    End If
                    tmpAngle = tmpAngle - 1
                End If
                If moveY > 0 Then
                    i = i + 1
                Else
                    i = i - 1
                End If
            Loop
            Chart1.ChartAreas(0).Area3DStyle.XAngle = tmpAngle

            ' Update chart
            Chart1.Invalidate()
            Chart1.Update()
        End If
    End Sub

    ''' <summary>
    ''' The report name is passed through the shared RobotNet field before the report form is shown
    ''' modally.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        RobotNet.mRepName = "Sales Analysis by Family"
        Dim obj As New PCFMAP_198_Analise_Vendas_Familia
        obj.ShowDialog()
    End Sub

    ''' <summary>
    ''' Switching between value and profit re-reads the table in the other index order and redraws,
    ''' but only after a calculation has run.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If mCalcDone = True Then
            xPrepValues()
            xShowGraph()
        End If
    End Sub

    ''' <summary>
    ''' Renders the chart to a bitmap in memory and places it on the clipboard.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim ms1 As New System.IO.MemoryStream
        Chart1.SaveAsImage(ms1, System.Drawing.Imaging.ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(ms1))
    End Sub

End Class
