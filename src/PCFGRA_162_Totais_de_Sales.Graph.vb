' Draws three years of sales on a Dundas chart control, by month, quarter or year, and prints it.
' xInitializeGraph sets up the titles, axis styling, point sizes and the three per-year colours.
' xShowGraph reloads the template, applies the display options held in form fields, works out the
' Y-axis bounds, and binds the chosen series from shared arrays, colouring each point by year. The
' sProject toggle adds projection amounts to the third-year arrays in place, or subtracts them,
' and then redraws. The two branches cancel out only if the projection arrays are unchanged
' between them. Printing opens a landscape preview whose page handler draws a heading and a scaled
' copy of the chart.
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing

Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form

    Public Function xInitializeGraph()
        Chart1.LoadTemplate(mRobotNetFolder & mTemplate)

        ' The titles are cleared first so that the three Add calls fill indexes 0, 1 and 2.
        ' xShowGraph writes the chart caption into Titles(2), so that index must exist before it
        ' runs.
        Chart1.Titles.Clear()

        Chart1.Titles.Add(0)
        Chart1.Titles.Item(0).Text = mCompany
        Chart1.Titles.Item(0).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles.Item(0).Color = Color.Navy
        Chart1.Titles.Item(0).Style = Dundas.Charting.WinControl.TextStyle.Shadow

        Chart1.Titles.Add(1)
        Chart1.Titles.Item(1).Text = "RobotNet"
        Chart1.Titles.Item(1).Font = New Font("Arial", 8, FontStyle.Bold)
        Chart1.Titles.Item(1).Color = Color.Black
        Chart1.Titles.Item(1).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles.Item(1).Alignment = ContentAlignment.BottomRight

        Chart1.Titles.Add(2)
        Chart1.Titles.Item(2).Font = New Font("Arial", 16, FontStyle.Bold)
        Chart1.Titles.Item(2).Docking = Dundas.Charting.WinControl.Docking.Bottom
        Chart1.Titles.Item(2).Alignment = ContentAlignment.BottomCenter

        Chart1.ChartAreas("Default").AxisX.TitleFont = New Font("Times New Roman", 10, FontStyle.Bold)
        Chart1.ChartAreas("Default").AxisX.TitleColor = Color.Navy
        Chart1.ChartAreas("Default").AxisX.LabelStyle.ShowEndLabels = True
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = True
        ' An interval of 1 gives every point its own X label, and the 90-degree angle stacks them
        ' vertically so 36 monthly labels fit.
        Chart1.ChartAreas("Default").AxisX.Interval = 1
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        ' "C0" formats the Y labels as currency with no decimal places.
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"

        ' Dundas custom attributes take string values. xShowGraph overwrites PixelPointWidth for
        ' each series kind.
        Chart1.Series("Sales").Item("PixelPointWidth") = "15"
        Chart1.Series("Sales").Item("PixelPointDepth") = "20"
        Chart1.Series("Sales").Item("PixelPointGapDepth") = "60"

        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15

        ' One colour per year block: mCor1 colours the mAnoC points, mCor2 the mAnoB points and
        ' mCor3 the mAnoA points in xShowGraph.
        mCor1 = Color.RosyBrown
        mCor2 = Color.Khaki
        mCor3 = Color.DarkSeaGreen


        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Chart1.ChartAreas("Default").AxisX.LabelsAutoFit = True
        ' When labels crowd, DecreaseFont makes them fit by shrinking the font.
        Chart1.ChartAreas("Default").AxisX.LabelsAutoFitStyle = Dundas.Charting.WinControl.LabelsAutoFitStyle.DecreaseFont

    End Function

    ''' <summary>
    ''' Rebuilds the chart from the current option fields and the data arrays. mSerie chooses
    ''' monthly ("M"), quarterly ("T") or yearly ("A") data, and any other value binds no new
    ''' points. xTips must hold at least 36 entries for the monthly case.
    ''' </summary>
    Public Function xShowGraph()
        Dim Mini, Maxi


        ' The template is reloaded on every call, so the settings below are applied on top of the
        ' template's defaults.
        Chart1.LoadTemplate(mRobotNetFolder & mTemplate)

        If mLegendas = True Then
            Chart1.Legends("Default").Enabled = True
        Else : Chart1.Legends("Default").Enabled = False
        End If

        ' sTodos chooses between the all-clients caption and the caption naming mCliName; sProject
        ' adds the projections suffix.
        If sTodos.Checked = True Then
            If sProject.Checked = False Then Chart1.Titles(2).Text = "Total Sales Last 3 Years"
            If sProject.Checked = True Then Chart1.Titles(2).Text = "Total Sales Last 3 Years (with Sales Projections)"
        Else
            If sProject.Checked = False Then Chart1.Titles(2).Text = "Sales Last 3 Years for Client " & Trim(mCliName)
            If sProject.Checked = True Then Chart1.Titles(2).Text = "Sales Last 3 Years for Client " & Trim(mCliName) & " (with Sales Projections)"
        End If

        If mLabels = True Then
            Chart1.Series("Sales").LabelFormat = "###,###"
            Chart1.Series("Sales").FontAngle = -45
            Chart1.Series("Sales").ShowLabelAsValue = True
        Else
            Chart1.Series("Sales").ShowLabelAsValue = False
        End If

        If m3D = True Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        End If

        ' Each known mGraphType sets the series type. An unknown value is shown in a message box
        ' and leaves the type the template gave.
        If mGraphType = "Barras" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Sales").Item("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cylinder" Then
            ' Cylinder columns need a 3D area, so 3D is switched on here even when m3D is False.
            If m3D = False Then Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Column
            Chart1.Series("Sales").Item("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Line" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Area
        ElseIf mGraphType = "Curve" Then
            Chart1.Series("Sales").Type = Dundas.Charting.WinControl.SeriesChartType.Spline
        Else : MsgBox(mGraphType)
        End If

        ' mFrame names map to border skins, and an unrecognised name is shown in a message box.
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
        Else : MsgBox(mFrame)
        End If

        If mSerie = "M" Then
            ' Both bounds start at 0, so the axis always includes zero, and Mini only goes lower
            ' when some value is negative.
            Mini = 0
            Maxi = 0
            For X = 0 To 11
                If Mes1(X) > Maxi Then Maxi = Mes1(X)
                If Mes2(X) > Maxi Then Maxi = Mes2(X)
                If Mes3(X) > Maxi Then Maxi = Mes3(X)

                If Mes1(X) < Mini Then Mini = Mes1(X)
                If Mes2(X) < Mini Then Mini = Mes2(X)
                If Mes3(X) < Mini Then Mini = Mes3(X)
            Next
            ' An all-zero maximum becomes 10000 so the axis still has a range. Otherwise the top
            ' gets 10% headroom, truncated by Int; for example, 45,300 becomes 49,830.
            If Maxi = 0 Then
                Maxi = 10000
            Else : Maxi = Int(Maxi * 1.1)
            End If
            Chart1.ChartAreas("Default").AxisY.Minimum = Mini
            Chart1.ChartAreas("Default").AxisY.Maximum = Maxi

            ' The 36 points run in three blocks of 12: Mes1 is labelled with mAnoC, Mes2 with
            ' mAnoB and Mes3 with mAnoA. Each label is the short month name and the year on two
            ' lines.
            Dim Meses_A() As String = New String() {"Jan", "Feb", "Mar", "Abr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
            Dim Meses(35) As String
            Dim Sales(35) As Double

            Dim X1, mInt As Integer
            mInt = 0

            For X = 0 To 35
                If X < 12 Then
                    Sales(X) = Mes1(mInt)
                    Meses(X) = Meses_A(mInt) & vbNewLine & mAnoC
                    xTips(X) = NomMeses(mInt) & "/" & mAnoC & vbCrLf & Format(Mes1(mInt), "##,###,###") & " €"
                ElseIf X < 24 Then
                    Sales(X) = Mes2(mInt)
                    Meses(X) = Meses_A(mInt) & vbNewLine & mAnoB
                    xTips(X) = NomMeses(mInt) & "/" & mAnoB & vbCrLf & Format(Mes2(mInt), "##,###,###") & " €"
                Else
                    Sales(X) = Mes3(mInt)
                    Meses(X) = Meses_A(mInt) & vbNewLine & mAnoA
                    xTips(X) = NomMeses(mInt) & "/" & mAnoA & vbCrLf & Format(Mes3(mInt), "##,###,###") & " €"
                End If

                ' mInt wraps at 12, so it restarts the month index for each block. For example, X
                ' = 13 gives mInt = 1, which is February of mAnoB.
                mInt = mInt + 1
                If mInt = 12 Then mInt = 0
            Next

            Chart1.Series("Sales").Item("PixelPointWidth") = "15"
            ' DataBindXY pairs each label in Meses with the value at the same index in Sales,
            ' which creates the points the colour loops below index into.
            Chart1.Series("Sales").Points.DataBindXY(Meses, Sales)

            ' The colour ranges match the three 12-point year blocks built above.
            For X1 = 0 To 11
                Chart1.Series("Sales").Points(X1).Color = mCor1
            Next
            For X1 = 12 To 23
                Chart1.Series("Sales").Points(X1).Color = mCor2
            Next
            For X1 = 24 To 35
                Chart1.Series("Sales").Points(X1).Color = mCor3
            Next


            Chart1.ChartAreas("Default").AxisX.Interval = 1

        ElseIf mSerie = "T" Then
            Mini = 0
            Maxi = 0
            ' The quarterly case uses the same bounds rule over Tri1 to Tri3, four values each.
            For X1AUX = 0 To 3
                If Tri1(X1AUX) > Maxi Then Maxi = Tri1(X1AUX)
                If Tri2(X1AUX) > Maxi Then Maxi = Tri2(X1AUX)
                If Tri3(X1AUX) > Maxi Then Maxi = Tri3(X1AUX)

                If Tri1(X1AUX) < Mini Then Mini = Tri1(X1AUX)
                If Tri2(X1AUX) < Mini Then Mini = Tri2(X1AUX)
                If Tri3(X1AUX) < Mini Then Mini = Tri3(X1AUX)
            Next
            If Maxi = 0 Then
                Maxi = 10000
            Else : Maxi = Int(Maxi * 1.1)
            End If
            Chart1.ChartAreas("Default").AxisY.Minimum = Mini
            Chart1.ChartAreas("Default").AxisY.Maximum = Maxi

            Dim Meses_A() As String = New String() {"Q1", "Q2", "Q3", "Q4"}
            Dim Meses(11) As String
            Dim Sales(11) As Double

            Dim X1, mInt As Integer
            mInt = 0

            ' Twelve points are built in three blocks of four quarters. Here mInt wraps at 4, and
            ' the tooltip values are formatted with mMask.
            For X = 0 To 11
                If X < 4 Then
                    Sales(X) = Tri1(mInt)
                    Meses(X) = Meses_A(mInt) & "/" & mAnoC
                    xTips(X) = Meses_A(mInt) & "/" & mAnoC & vbCrLf & Format(Tri1(mInt), mMask)
                ElseIf X < 8 Then
                    Sales(X) = Tri2(mInt)
                    Meses(X) = Meses_A(mInt) & "/" & mAnoB
                    xTips(X) = Meses_A(mInt) & "/" & mAnoB & vbCrLf & Format(Tri2(mInt), mMask)
                ElseIf X < 12 Then
                    Sales(X) = Tri3(mInt)
                    Meses(X) = Meses_A(mInt) & "/" & mAnoA
                    xTips(X) = Meses_A(mInt) & "/" & mAnoA & vbCrLf & Format(Tri3(mInt), mMask)
                End If

                mInt = mInt + 1
                If mInt = 4 Then mInt = 0
            Next

            ' With fewer points, the columns are drawn wider: 40 pixels here and 120 for yearly
            ' totals.
            Chart1.Series("Sales").Item("PixelPointWidth") = "40"
            Chart1.Series("Sales").Points.DataBindXY(Meses, Sales)

            For X1 = 0 To 3
                Chart1.Series("Sales").Points(X1).Color = mCor1
            Next
            For X1 = 4 To 7
                Chart1.Series("Sales").Points(X1).Color = mCor2
            Next
            For X1 = 8 To 11
                Chart1.Series("Sales").Points(X1).Color = mCor3
            Next


            Chart1.ChartAreas("Default").AxisX.Interval = 1
        ElseIf mSerie = "A" Then
            Mini = 0
            Maxi = 0
            ' In yearly mode there is one series, Tot1, with three values. Tot1(0) belongs to
            ' mAnoC, Tot1(1) to mAnoB and Tot1(2) to mAnoA, matching the labels and colours below.
            For X1AUX = 0 To 2
                If Tot1(X1AUX) > Maxi Then Maxi = Tot1(X1AUX)
                If Tot1(X1AUX) < Mini Then Mini = Tot1(X1AUX)
            Next
            xTips(0) = mAnoC & vbCrLf & Format(Tot1(0), mMask)
            xTips(1) = mAnoB & vbCrLf & Format(Tot1(1), mMask)
            xTips(2) = mAnoA & vbCrLf & Format(Tot1(2), mMask)

            If Maxi = 0 Then
                Maxi = 10000
            Else : Maxi = Int(Maxi * 1.1)
            End If
            Chart1.ChartAreas("Default").AxisY.Minimum = Mini
            Chart1.ChartAreas("Default").AxisY.Maximum = Maxi

            Chart1.Series("Sales").Item("PixelPointWidth") = "120"
            Chart1.ChartAreas("Default").AxisX.Interval = 1
            Dim Meses(2) As String
            Meses(0) = mAnoC
            Meses(1) = mAnoB
            Meses(2) = mAnoA
            ' Tot1 is bound directly, so its index order decides which year label each total gets.
            Chart1.Series("Sales").Points.DataBindXY(Meses, Tot1)
            Chart1.Series("Sales").Points(0).Color = mCor1
            Chart1.Series("Sales").Points(1).Color = mCor2
            Chart1.Series("Sales").Points(2).Color = mCor3

        End If
        ' DataBind and Refresh make the control redraw with the new points and settings.
        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    ''' <summary>
    ''' A new PrintDocument is created on every click, so pd_PrintPage is attached once per document
    ''' rather than piling up on one. The user sees page setup first and then a landscape preview.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Chart1.Printing.PrintDocument = New Printing.PrintDocument()
        AddHandler Chart1.Printing.PrintDocument.PrintPage, AddressOf pd_PrintPage
        Chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True
        Chart1.Printing.PageSetup()
        Chart1.Printing.PrintPreview()
    End Sub

    ''' <summary>
    ''' Draws a fixed heading at (200, 150). It then draws the chart from the left margin starting
    ''' at y = 200, scaled to fit the remaining printable area.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As System.Object, ByVal ev As PrintPageEventArgs)
        Dim titleRect As New Rectangle(ev.MarginBounds.X, ev.MarginBounds.Y, _
        ev.MarginBounds.Width, ev.MarginBounds.Height)

        Dim titleFont As New Font("Arial", 24)
        Dim titleString As String = "Gráfico de Sales"
        Dim titleSize As SizeF = ev.Graphics.MeasureString(titleString, titleFont)
        titleRect.Height = titleSize.Height
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        ev.Graphics.DrawString(titleString, titleFont, Brushes.Blue, 200, 150)
        titleFont.Dispose()
        stringFormat.Dispose()

        ' The rectangle starts at the chart's on-screen pixel size and is only resized below.
        Dim chartRect As New Rectangle(ev.MarginBounds.X, 200, _
        Chart1.Size.Width, Chart1.Size.Height)


        ' The first ratio is the margin width over the chart width. The second is the space
        ' between y = 200 and the bottom margin over the chart height.
        Dim xScaleCoef As Single = ((ev.MarginBounds.Width / 1.0F) / chartRect.Width)
        Dim yScaleCoef As Single = (((ev.MarginBounds.Bottom - 200) / 1.0F) / chartRect.Height)

        ' The smaller of the two ratios is used so the chart keeps its aspect ratio. For example,
        ' an 800x600 chart with 1000x700 of room below y = 200 gives ratios of 1.25 and 1.167, so it prints at
        ' 933x700.
        chartRect.Width = chartRect.Width * Math.Min(xScaleCoef, yScaleCoef)
        chartRect.Height = chartRect.Height * Math.Min(xScaleCoef, yScaleCoef)

        ' PrintPaint renders the chart into the scaled rectangle on the printer graphics.
        Chart1.Printing.PrintPaint(ev.Graphics, chartRect)
    End Sub

    Private Sub sProject_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sProject.CheckedChanged
        ' On check, the projection dialog runs modally first, and then MMM3, QQQ3 and TTT3 are
        ' added to the third-year data. That data is the mAnoA block in xShowGraph. On uncheck,
        ' the same amounts are subtracted, which restores the data only if those arrays did not
        ' change in between.
        If sProject.Checked = True Then
            Dim mProject As New PCFUTL_Project
            mProject.ShowDialog()
            mProject.Dispose()

            For X3 = 0 To 11
                Mes3(X3) = Mes3(X3) + MMM3(X3)
            Next

            For X3 = 0 To 3
                Tri3(X3) = Tri3(X3) + QQQ3(X3)
            Next

            Tot1(2) = Tot1(2) + TTT3


        Else
            For X3 = 0 To 11
                Mes3(X3) = Mes3(X3) - MMM3(X3)
            Next

            For X3 = 0 To 3
                Tri3(X3) = Tri3(X3) - QQQ3(X3)
            Next

            Tot1(2) = Tot1(2) - TTT3

        End If
        ' The chart is redrawn so the caption and values reflect the new projection state.
        xShowGraph()
    End Sub
End Class
