' Totals net sales and profit from the invoice table over the same day-and-month window in three
' consecutive years, and charts the three pairs of totals. On load and on the calculate button,
' xCalcFct fills TotVen and TotLuc. xShowGraph then reads those totals, together with the display
' settings that the popup menu changes, to rebuild the chart and the tooltip texts. The client and
' salesperson combo boxes switch between a narrow code list and a wide name list, and the box
' width itself is the mode flag. xPosCli and xPosVendCode must turn a chosen name back into a code
' before the calculation filters on it. Dragging on the chart rotates its 3D view.
Imports VB = Microsoft.VisualBasic
Imports VFPToolkit.strings
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Apollo.ApolloAPI

Public Class PCFGRA_182_Total_Invoices
    ''' <summary>
    ''' Narrow width of the client and salesperson boxes, used while they list codes. mWid2 is the
    ''' wide width, used while they list names. Each handler tests a box's width against these two
    ''' values to tell which mode the box is in.
    ''' </summary>
    Private mWid1 As Integer = 104
    Private mWid2 As Integer = 312
    ''' <summary>
    ''' Vertical positions of the client (mTop1) and salesperson (mTop2) toggle buttons. mLef and
    ''' mRig are the x positions of those buttons in code mode and in name mode.
    ''' </summary>
    Private mTop1 As Integer = 480
    Private mTop2 As Integer = 504
    Private mLef As Integer = 184
    Private mRig As Integer = 396
    ''' <summary>
    ''' Display settings changed by the popup menu and applied by xShowGraph on every redraw.
    ''' mTemplate is a file name that is appended to mRobotNetFolder.
    ''' </summary>
    Private mGraphType As String = "Bar"
    Private mFrame As String = "Square"
    Private mTemplate As String = "\Sales1.xml"
    Private m3D As Boolean = True
    Private mLabels As Boolean = False
    Private mLegendas As Boolean = False
    Private mPal As String = "Azul"
    ''' <summary>
    ''' Totals per year window. Index 0 is two years before the From date's year, 1 is one year
    ''' before it, and 2 is the From year itself. xCalcFct resets and fills these arrays, and
    ''' xShowGraph binds them to the chart.
    ''' </summary>
    Private TotVen(2) As Double
    Private TotLuc(2) As Double
    ''' <summary>
    ''' Tooltip texts built by xShowGraph, indexed like the totals and read by the tooltip handler.
    ''' </summary>
    Private xTipsVen(2) As String
    Private xTipsLuc(2) As String
    ''' <summary>
    ''' Point colours set in xInitializeGraph. xShowGraph and the tooltip handler paint the sales
    ''' points with mCor1 to mCor3 and the profit points with mCor4 to mCor6.
    ''' </summary>
    Private mCor0 As Color
    Private mCor1 As Color
    Private mCor2 As Color
    Private mCor3 As Color
    Private mCor4 As Color
    Private mCor5 As Color
    Private mCor6 As Color
    Private mCor7 As Color
    Private mCor8 As Color
    Private mCor9 As Color
    ''' <summary>
    ''' Empty means no drag is in progress. MouseDown sets this point and MouseUp clears it, so
    ''' MouseMove rotates the chart only between the two.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    ''' <summary>
    ''' The 3D angles when the drag began. MouseMove offsets from these rather than from the current
    ''' angles, so the rotation follows the total drag distance.
    ''' </summary>
    Private origYAngle As Integer = 0
    Private origXAngle As Integer = 0

    Private Sub PCF180_Total_Invoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim xMes = VFPToolkit.dates.Month(Today())
        Dim xAno = VFPToolkit.dates.Year(Today())
        ' "1/1/" reads as the first of January whether the culture puts the day or the month
        ' first, so the default window runs from the start of the current year to today.
        Dim mDateA = "1/1/" & xAno

        cbFrom.Value = CDate(mDateA)
        cbTo.Value = Today()

        Me.StartPosition = FormStartPosition.CenterScreen

        btnCopy.Visible = False

        ' The boxes start in code mode, so the client box is filled with codes in PCFCLI1 order
        ' and the salesperson box with codes in PCFVEN1 order.
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        ' Setting both widths to mWid1 makes the width tests in the other handlers start out in
        ' code mode.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' The chart is set up before the first calculation. That calculation uses the default
        ' window and filters only if the boxes already hold text.
        xInitializeGraph()

        btnCopy.Visible = True
        Chart1.Visible = True
        Me.StartPosition = FormStartPosition.CenterScreen

        If mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

        xCalcFct()
        xShowGraph()

    End Sub

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click

        ' Closing is done by disposing the form itself.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Turns the client box from name mode back to code mode. It moves the button to its code
    ''' position and narrows the box, seeks the box text as a name in PCFCLI2 order, and writes the
    ''' found C_CLIENT into both mCliCode and the box. The item list keeps the names until the next
    ''' toggle rebuilds it.
    ''' </summary>
    Function xPosCli()

        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim xDescr = sCliCode.Text
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        ' Mid of the text plus 35 spaces yields exactly 35 characters. A 10-character name, for
        ' example, gets 25 trailing spaces, and a longer name is cut to 35.
        sx_Seek(VB.Mid(xDescr + Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Salesperson counterpart of xPosCli. It finds the record with sx_Locate on an A_NAME
    ''' expression instead of an index seek, then puts that record's A_CODE into the box.
    ''' </summary>
    Function xPosVendCode()

        VendControl.Location = New Point(mLef, mTop2)
        sVendCode.Width = mWid1
        Dim xDescr = sVendCode.Text
        Dim sTipo As Object
        XUSE(fPCFVEN, "SHARE")
        ' A name containing an apostrophe is wrapped in double quotes, so the apostrophe does not
        ' end the string literal inside the locate expression.
        Dim mQuote As String = If(InStr(xDescr, "'") > 0, """", "'")
        sx_Locate("A_NAME = " & mQuote & xDescr & mQuote, 0, 0)
        sTipo = sx_GetString("A_CODE")
        sx_Close()
        sVendCode.Text = sTipo
        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' Moving into the salesperson box while the client box shows a name converts that name to a
    ''' code first.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter

        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If

    End Sub

    ''' <summary>
    ''' Both boxes are converted to codes when the calculate button gets focus, because xCalcFct
    ''' compares F_CLIENT and F_VEND with the box text.
    ''' </summary>
    Private Sub btncalcula_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcula.GotFocus

        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        If sVendCode.Width = mWid2 Then
            xPosVendCode()
        End If

    End Sub

    ''' <summary>
    ''' Toggles the client box. In code mode it widens the box and moves the button to mRig. In name
    ''' mode it converts the name back with xPosCli and sends focus to the salesperson box, whose
    ''' Enter handler then finds the client box already narrow.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        ' The list is rebuilt to match the new width: codes in PCFCLI1 order when narrow, names in
        ' PCFCLI2 order when wide.
        sCliCode.Items.Clear()

        XUSE(fPCFCLI, "SHARE")

        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If

        sx_Close()

    End Sub

    ''' <summary>
    ''' Same toggle for the salesperson box, except that focus is not moved.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVendCode()
        End If

        sVendCode.Items.Clear()

        XUSE(fPCFVEN, "SHARE")

        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            ' No index order is set before reading the names, unlike the code list above.
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If

        sx_Close()

    End Sub

    ''' <summary>
    ''' Recomputes and redraws with the current dates, filters and display settings.
    ''' </summary>
    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click

        btnCopy.Visible = True
        Chart1.Visible = True
        Me.StartPosition = FormStartPosition.CenterScreen
        xCalcFct()
        xShowGraph()

    End Sub

    ''' <summary>
    ''' Sums net sales and profit into three windows. Each window starts at a soft seek on its From
    ''' date string and reads records in PCFFCT3 order until the invoice date string passes that
    ''' window's end. Label2 shows each date as a progress indicator, and the wait cursor covers the
    ''' whole scan.
    ''' </summary>
    Function xCalcFct()

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' The windows keep the chosen day and month but shift the year. If the From date falls in
        ' year Y, window 0 starts in Y-2, window 1 in Y-1 and window 2 in Y, and each To date
        ' shifts the same way.
        Dim xFrom1 = DTOS(DateAdd(DateInterval.Year, -2, CDate(cbFrom.Value)))
        Dim xFrom2 = DTOS(DateAdd(DateInterval.Year, -1, CDate(cbFrom.Value)))
        Dim xFrom3 = DTOS(DateAdd(DateInterval.Year, 0, CDate(cbFrom.Value)))

        Dim xTo1 = DTOS(DateAdd(DateInterval.Year, -2, CDate(cbTo.Value)))
        Dim xTo2 = DTOS(DateAdd(DateInterval.Year, -1, CDate(cbTo.Value)))
        Dim xTo3 = DTOS(DateAdd(DateInterval.Year, 0, CDate(cbTo.Value)))

        TotVen(0) = 0
        TotVen(1) = 0
        TotVen(2) = 0

        TotLuc(0) = 0
        TotLuc(1) = 0
        TotLuc(2) = 0

        XUSE(fPCFFCT, "SHARE")
        Dim mLuc
        ' In xBase, $ tests containment, so the type must be one of F, C, D or $ and the status
        ' one of B, C or X. Invoices dated before the start of 2000 are excluded.
        Dim xExp As String = "F_TYPE $ 'FCD$' .AND. F_STATUS $ 'BCX' .AND. " & _
                        "DTOS(F_INV_DT) >= '" & "20000101" & "'"
        ' The client and salesperson filters are added only when their box is non-empty. A record
        ' passes when its trimmed code equals the typed text.
        If sCliCode.Text <> "" Then
            xExp = xExp & ".AND. TRIM(F_CLIENT) == '" & Trim(sCliCode.Text) & "'"
        End If
        If sVendCode.Text <> "" Then
            xExp = xExp & ".AND. TRIM(F_VEND) == '" & Trim(sVendCode.Text) & "'"
        End If
        sx_Query(xExp)
        ' The stop test compares DTOS strings, so the scan relies on PCFFCT3 returning records in
        ' ascending invoice-date order.
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        ' Soft seek leaves the pointer on the first record at or after the From key when no record
        ' matches it exactly.
        sx_SetSoftSeek(-1)
        sx_Seek(xFrom1)
        ' When the seek lands past the end, control jumps straight to the test without reading a
        ' date.
        If sx_Eof() <> 0 Then GoTo teste1
        mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        GoTo teste1
' The GoTo jumps turn each block into a while loop. The body at DO1 adds the current record, skips
' to the next one and reads its date, then the test at teste1 jumps back to DO1 while the date is
' still within the window. The Do While itself never repeats.
DO1:
        Label2.Text = mInvDt
        Label2.Refresh()
        mType = sx_GetString("F_TYPE")
        ' Net sales exclude VAT, and profit also subtracts cost. For example, F_TOTLIQ 1230, F_IVA
        ' 230 and F_TOTCUS 600 give mLiq 1000 and mLuc 400.
        mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        mLuc = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
        ' Type C records are subtracted. With the numbers above, such a record lowers TotVen by
        ' 1000 and TotLuc by 400.
        If mType = "C" Then
            TotVen(0) = TotVen(0) - mLiq
            TotLuc(0) = TotLuc(0) - mLuc
        Else
            TotVen(0) = TotVen(0) + mLiq
            TotLuc(0) = TotLuc(0) + mLuc
        End If
        sx_Skip(1)
        mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
teste1:
        Do While mInvDt <= xTo1 And Not sx_Eof()
            GoTo DO1
        Loop

        ' Second window, one year back, summed into index 1 in the same way.
        sx_SetSoftSeek(-1)
        sx_Seek(xFrom2)
        If sx_Eof() <> 0 Then GoTo teste2
        mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        GoTo teste2
DO2:
        Label2.Text = mInvDt
        Label2.Refresh()
        mType = sx_GetString("F_TYPE")
        mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        mLuc = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
        If mType = "C" Then
            TotVen(1) = TotVen(1) - mLiq
            TotLuc(1) = TotLuc(1) - mLuc
        Else
            TotVen(1) = TotVen(1) + mLiq
            TotLuc(1) = TotLuc(1) + mLuc
        End If
        sx_Skip(1)
        mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
teste2:
        Do While mInvDt <= xTo2 And Not sx_Eof()
            GoTo DO2
        Loop

        ' Third window, in the From year itself, summed into index 2.
        sx_SetSoftSeek(-1)
        sx_Seek(xFrom3)
        If sx_Eof() <> 0 Then GoTo teste3
        mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
        GoTo teste3
DO3:
        Label2.Text = mInvDt
        Label2.Refresh()
        mType = sx_GetString("F_TYPE")
        mLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        mLuc = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")
        If mType = "C" Then
            TotVen(2) = TotVen(2) - mLiq
            TotLuc(2) = TotLuc(2) - mLuc
        Else
            TotVen(2) = TotVen(2) + mLiq
            TotLuc(2) = TotLuc(2) + mLuc
        End If
        sx_Skip(1)
        mInvDt = DTOS(xx_GetDateString("F_INV_DT"))
teste3:
        Do While mInvDt <= xTo3 And Not sx_Eof()
            GoTo DO3
        Loop

        ' Soft seek is switched back off before the table is closed.
        sx_SetSoftSeek(0)
        sx_Close()

        ' Spaces clear the progress date from Label2.
        Label2.Text = Space(20)
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Function

    ''' <summary>
    ''' Loads the chosen template and sets titles, axis fonts, point sizes and the colour set. It
    ''' runs once on load, before the first xShowGraph.
    ''' </summary>
    Function xInitializeGraph()

        Chart1.LoadTemplate(mRobotNetFolder & mTemplate)
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "RobotNet"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = System.Drawing.ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        ' Only the first five characters of each date's displayed text are kept. For a text shaped
        ' like dd/mm/yyyy, that leaves the day and month.
        Chart1.Titles(2).Text = "Sales last 3 years between " & VB.Mid(cbFrom.Text, 1, 5) & " and " & VB.Mid(cbTo.Text, 1, 5)
        Chart1.Titles(2).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = System.Drawing.ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Enabled = True
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        ' C0 formats the Y axis labels as currency with no decimals.
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"
        ' xShowGraph later sets PixelPointWidth to 80 for both series. The depth settings made
        ' here are not changed again in this code.
        Chart1.Series("Sales")("PixelPointWidth") = "30"
        Chart1.Series("Sales")("PixelPointDepth") = "25"
        Chart1.Series("Sales")("PixelPointGapDepth") = "60"
        Chart1.Series("Profit")("PixelPointWidth") = "30"
        Chart1.Series("Profit")("PixelPointDepth") = "25"
        Chart1.Series("Profit")("PixelPointGapDepth") = "60"

        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15

        mCor0 = Color.RosyBrown
        mCor1 = Color.Khaki
        mCor2 = Color.DarkSeaGreen
        mCor3 = Color.Chocolate
        mCor4 = Color.Firebrick
        mCor5 = Color.Olive
        mCor6 = Color.Tan
        mCor7 = Color.Beige
        mCor8 = Color.SaddleBrown
        mCor9 = Color.Sienna

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

    End Function

    ''' <summary>
    ''' Reloads the template every time, so a template picked from the popup takes effect. The
    ''' titles are therefore rebuilt on each call, then the popup settings are applied, the axis
    ''' range is set and the totals are bound as points.
    ''' </summary>
    Function xShowGraph()

        Chart1.LoadTemplate(mRobotNetFolder & mTemplate)

        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = mCompany
        Chart1.Titles(0).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy
        Chart1.Titles.Add(1)
        Chart1.Titles(1).Text = "RobotNet"
        Chart1.Titles(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles(1).Color = Color.Black
        Chart1.Titles(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(1).Alignment = System.Drawing.ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        Chart1.Titles(2).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles(2).Alignment = System.Drawing.ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy

        If mLegendas Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If

        Chart1.Titles(2).Text = "Sales last 3 years between " & VB.Mid(cbFrom.Text, 1, 5) & " and " & VB.Mid(cbTo.Text, 1, 5)

        If mLabels Then
            CType(Chart1.Series("Sales"), Dundas.Charting.WinControl.DataPointAttributes).LabelFormat = "###,###"
            CType(Chart1.Series("Sales"), Dundas.Charting.WinControl.DataPointAttributes).FontAngle = -30
            CType(Chart1.Series("Sales"), Dundas.Charting.WinControl.DataPointAttributes).ShowLabelAsValue = True
            CType(Chart1.Series("Profit"), Dundas.Charting.WinControl.DataPointAttributes).LabelFormat = "###,###"
            CType(Chart1.Series("Profit"), Dundas.Charting.WinControl.DataPointAttributes).FontAngle = -30
            CType(Chart1.Series("Profit"), Dundas.Charting.WinControl.DataPointAttributes).ShowLabelAsValue = True
        Else
            CType(Chart1.Series("Sales"), Dundas.Charting.WinControl.DataPointAttributes).ShowLabelAsValue = False
            CType(Chart1.Series("Profit"), Dundas.Charting.WinControl.DataPointAttributes).ShowLabelAsValue = False
        End If

        If m3D Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        End If

        ' Any graph type or frame name not handled here shows a message box with that value, and
        ' the series type or border skin is not set.
        If mGraphType = "Bar" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            CType(Chart1.Series("Sales"), Dundas.Charting.WinControl.DataPointAttributes)("DrawingStyle") = "Default"
            Chart1.Series("Profit").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            CType(Chart1.Series("Profit"), Dundas.Charting.WinControl.DataPointAttributes)("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cylinder" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            CType(Chart1.Series("Sales"), Dundas.Charting.WinControl.DataPointAttributes)("DrawingStyle") = "Cylinder"
            Chart1.Series("Profit").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            CType(Chart1.Series("Profit"), Dundas.Charting.WinControl.DataPointAttributes)("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Line" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Line
            Chart1.Series("Profit").Type = Dundas.Charting.WinControl.SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Area
            Chart1.Series("Profit").Type = Dundas.Charting.WinControl.SeriesChartType.Area
        ElseIf mGraphType = "Curve" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
            Chart1.Series("Profit").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
        Else
            MsgBox(mGraphType)
        End If

        If mFrame = "Emboss" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Emboss
        ElseIf mFrame = "Raised" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Raised
        ElseIf mFrame = "Sunken" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Sunken
        ElseIf mFrame = "Rounded" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle5
        ElseIf mFrame = "Square" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle3
        ElseIf mFrame = "RoundedInt" Then
            Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle4
        Else
            MsgBox(mFrame)
        End If

        ' Only the sales totals set the axis range. For example, totals of 50000, 80000 and -2000
        ' give Min -2000 and Max 80000, and Max then becomes 88000 below.
        Dim Min = 0
        Dim Max = 0

        If TotVen(0) > Max Then Max = TotVen(0)
        If TotVen(1) > Max Then Max = TotVen(1)
        If TotVen(2) > Max Then Max = TotVen(2)

        If TotVen(0) < Min Then Min = TotVen(0)
        If TotVen(1) < Min Then Min = TotVen(1)
        If TotVen(2) < Min Then Min = TotVen(2)

        Dim xAno1, xAno2, xAno3
        xAno1 = CDate(cbFrom.Value).Year - 2
        xAno2 = CDate(cbFrom.Value).Year - 1
        xAno3 = CDate(cbFrom.Value).Year - 0

        xTipsVen(0) = "Sales " & xAno1 & vbCrLf & Format(TotVen(0), "###,###,###") & " €"
        xTipsVen(1) = "Sales " & xAno2 & vbCrLf & Format(TotVen(1), "###,###,###") & " €"
        xTipsVen(2) = "Sales " & xAno3 & vbCrLf & Format(TotVen(2), "###,###,###") & " €"

        xTipsLuc(0) = "Profit " & xAno1 & vbCrLf & Format(TotLuc(0), "###,###,###") & " €"
        xTipsLuc(1) = "Profit " & xAno2 & vbCrLf & Format(TotLuc(1), "###,###,###") & " €"
        xTipsLuc(2) = "Profit " & xAno3 & vbCrLf & Format(TotLuc(2), "###,###,###") & " €"

        ' When no sales total is positive, Max stays 0 and the axis gets a fixed top of 10000.
        ' Otherwise the top is the largest total plus 10 percent, truncated.
        If Max = 0 Then
            Max = 10000
        Else
            Max = Int(Max * 1.1)
        End If

        Chart1.ChartAreas("Default").AxisY.Minimum = Min
        Chart1.ChartAreas("Default").AxisY.Maximum = Max
        Chart1.Series("Sales")("PixelPointWidth") = "80"
        Chart1.Series("Profit")("PixelPointWidth") = "80"
        Chart1.ChartAreas("Default").AxisX.Interval = 1

        ' The X labels are the three years, in the same order as the totals.
        Dim mMeses() As String = {xAno1, xAno2, xAno3}

        Chart1.Series("Sales").Points.DataBindXY(mMeses, TotVen)
        If opRent = "S" Then
            ' Profit points are bound only when opRent is "S".
            Chart1.Series("Profit").Points.DataBindXY(mMeses, TotLuc)
        End If

        ' The colours are assigned after binding, so they apply to the points that binding has
        ' just produced.
        CType(Chart1.Series("Sales").Points(0), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor1
        CType(Chart1.Series("Sales").Points(1), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor2
        CType(Chart1.Series("Sales").Points(2), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor3
        CType(Chart1.Series("Profit").Points(0), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor4
        CType(Chart1.Series("Profit").Points(1), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor5
        CType(Chart1.Series("Profit").Points(2), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor6

        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' The chart is rendered as a BMP into memory and rebuilt as a Bitmap for the clipboard.
        Dim mStream As New IO.MemoryStream()
        Chart1.SaveAsImage(mStream, System.Drawing.Imaging.ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(mStream))

    End Sub

    ''' <summary>
    ''' When the pointer is over a data point, shows that point's tooltip text and highlights the
    ''' point.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As System.Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText

        ' Alpha 120 makes the highlight colour semi-transparent.
        Dim xCor As Color = Color.FromArgb(120, 0, 155, 155)
        Dim xInd, xSer

        Select Case e.HitTestResult.ChartElementType

            Case Dundas.Charting.WinControl.ChartElementType.DataPoint
                xInd = e.HitTestResult.PointIndex
                xSer = e.HitTestResult.Series.Name

                ' All six points get their normal colour back first, so only the hovered point
                ' stays highlighted.
                CType(Chart1.Series("Sales").Points(0), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor1
                CType(Chart1.Series("Sales").Points(1), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor2
                CType(Chart1.Series("Sales").Points(2), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor3
                CType(Chart1.Series("Profit").Points(0), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor4
                CType(Chart1.Series("Profit").Points(1), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor5
                CType(Chart1.Series("Profit").Points(2), Dundas.Charting.WinControl.DataPointAttributes).Color = mCor6

                ' Any series not named Sales uses the profit texts. Both arrays hold what the last
                ' xShowGraph built.
                If xSer = "Sales" Then
                    e.Text = xTipsVen(xInd)
                    CType(Chart1.Series("Sales").Points(xInd), Dundas.Charting.WinControl.DataPointAttributes).Color = xCor
                Else
                    e.Text = xTipsLuc(xInd)
                    CType(Chart1.Series("Profit").Points(xInd), Dundas.Charting.WinControl.DataPointAttributes).Color = xCor
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Each menu key sets one display setting, and the chart is then redrawn with xShowGraph. A key
    ''' not listed here still causes a redraw, with the settings unchanged.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick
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
                mGraphType = "Bar"
            Case "gCilindros"
                mGraphType = "Cylinder"
            Case "gLinhas"
                mGraphType = "Line"
            Case "gArea"
                mGraphType = "Area"
            Case "gCurva"
                mGraphType = "Curve"
            Case "gEmboss"
                mFrame = "Emboss"
            Case "gDestacado"
                mFrame = "Raised"
            Case "gCavado"
                mFrame = "Sunken"
            Case "gArredondado"
                mFrame = "Rounded"
            Case "gQuadrado"
                mFrame = "Square"
            Case "gArredondadoInt"
                mFrame = "RoundedInt"
            Case "2D"
                m3D = False
            Case "3D"
                m3D = True
            Case "Show Values"
                mLabels = True
            Case "Hide Values"
                mLabels = False
            Case "Show Legends"
                mLegendas = True
            Case "Hide Legends"
                mLegendas = False
        End Select
        xShowGraph()
    End Sub

    ''' <summary>
    ''' Records where the drag started and the 3D angles at that moment.
    ''' </summary>
    Private Sub chart1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown

        Chart1.Cursor = Cursors.NoMove2D
        mouseDownPoint = New Point(e.X, e.Y)

        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle

    End Sub

    Private Sub chart1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp

        Chart1.Cursor = Cursors.Default
        mouseDownPoint = Point.Empty
    End Sub

    Private Sub chart1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove

        Dim dx As Integer
        Dim dy As Integer
        Dim x As Integer
        Dim y As Integer

        If Not mouseDownPoint.IsEmpty Then

            ' Dragging left makes dx positive and raises the Y angle one degree per pixel.
            dx = mouseDownPoint.X - e.X

            x = origYAngle
            Dim o As Integer = 0
            ' The angle steps one degree at a time and wraps within -180 to 180. For example, a
            ' start of 170 with dx 15 reaches 180 after ten steps, jumps to -179, and ends at
            ' -175, the same as 185 taken modulo 360.
            While (o <> dx)
                If (dx > 0) Then
                    If (x >= 180) Then
                        x = -180
                    End If
                    x = x + 1
                Else
                    If (x <= -180) Then
                        x = 180
                    End If
                    x = x - 1
                End If
                If (dx > 0) Then
                    o = o + 1
                Else
                    o = o - 1
                End If
            End While
            Chart1.ChartAreas(0).Area3DStyle.YAngle = x

            ' Dragging down makes dy positive and raises the X angle one degree per pixel.
            dy = e.Y - mouseDownPoint.Y

            y = origXAngle
            o = 0
            ' Same stepping, wrapping within -90 to 90. For example, a start of 80 with dy 20
            ' passes 90, continues from -89, and ends at -80.
            While (o <> dy)
                If (dy > 0) Then
                    If (y >= 90) Then
                        y = -90
                    End If
                    y = y + 1
                Else
                    If (y <= -90) Then
                        y = 90
                    End If
                    y = y - 1
                End If
                If (dy > 0) Then
                    o = o + 1
                Else
                    o = o - 1
                End If
            End While
            Chart1.ChartAreas(0).Area3DStyle.XAngle = y
            ' Invalidate marks the chart for repainting and Update repaints it at once, so the
            ' view follows the mouse during the drag.
            Chart1.Invalidate()
            Chart1.Update()

        End If

    End Sub

End Class
