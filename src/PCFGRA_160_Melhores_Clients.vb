' Ranks clients by sales or by profit over a chosen date range and charts the top ten. The Load
' handler fills the family and type pickers, creates an empty temp table at w_file and draws a
' first chart. On a calculation, xExtraiDados scans movement records into per-client totals in
' that temp table and numbers each client by descending VALOR into SEQ1 and by descending LUCRO
' into SEQ2. xPrepValues then reads the ten highest records of the chosen index into the shared
' arrays, and xShowGraph binds them to Chart1. The tooltip handler and the print report read that
' same state.
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports System.IO

Public Class PCFGRA_160_Melhores_Clients
#Region "3D effect variables"

    ''' <summary>
    ''' Point.Empty means no drag is in progress. MouseDown sets this point, MouseUp clears it, and
    ''' MouseMove rotates the chart only while it is set.
    ''' </summary>
    Dim mouseDownPoint As Point = Point.Empty
    ''' <summary>
    ''' Both angles are captured at MouseDown, so each MouseMove computes rotation from the drag
    ''' start rather than adding to the previous move.
    ''' </summary>
    Dim origYAngle As Integer = 0
    Dim origXAngle As Integer = 0

#End Region

    ''' <summary>
    ''' xShowGraph matches these option strings literally. An unmatched value only raises a message
    ''' box and keeps whatever the template set. sPopup_ToolClick assigns them.
    ''' </summary>
    Dim mGraphType As String = "Barras"
    Dim mFrame As String = "Quadrado"
    ''' <summary>
    ''' This is appended directly to RobotNet.mRobotNetFolder, so it carries its own leading
    ''' backslash.
    ''' </summary>
    Dim mTemplate As String = "\Sales1.xml"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = False
    Dim mPal As String = "Azul"

    ''' <summary>
    ''' These are ten parallel slots, 0 to 9. Slot 0 holds the top client because xPrepValues fills
    ''' them walking backward from the bottom of an ascending index. xClient gives the axis label
    ''' and tClient the name shown in tooltips.
    ''' </summary>
    Dim xClient(9) As String
    Dim tClient(9) As String
    Dim xValor(9) As Double
    Dim xLucro(9) As Double
    ''' <summary>
    ''' xShowGraph builds these tooltip texts, and Chart1_GetToolTipText reads them by the hovered
    ''' point's index.
    ''' </summary>
    Dim xTips(9) As String

    ''' <summary>
    ''' These colours are set in xInitializeGraph and reapplied per point in xShowGraph and in the
    ''' tooltip handler, where they undo the hover highlight.
    ''' </summary>
    Dim mCor0 As Color
    Dim mCor1 As Color
    Dim mCor2 As Color
    Dim mCor3 As Color
    Dim mCor4 As Color
    Dim mCor5 As Color
    Dim mCor6 As Color
    Dim mCor7 As Color
    Dim mCor8 As Color
    Dim mCor9 As Color

    ''' <summary>
    ''' This path has no extension. xCriaTempFile appends .DBF and .CDX to it, while sx_Use takes it
    ''' bare. The print filters refer to {T0000BST.SEQ1} and {T0000BST.SEQ2}, so the file name and
    ''' the report must agree.
    ''' </summary>
    Dim w_file As String = RobotNet.mTempFolder & "T0000BST"

    ''' <summary>
    ''' This flag is set only by btnCalcula_Click. Until then, changing sMapType does not redraw the
    ''' chart.
    ''' </summary>
    Dim mCalcDone As Boolean = False

    Private Sub PCFMAP_L37_Melhores_Clients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XUSE(RobotNet.FPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        sx_GoTop()
        Dim I As Integer = 0
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(I, 0) = sx_GetString("F_CODE")
            sFam.ItemText(I, 1) = sx_GetString("F_NAME")
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' The type table fills sTypes the same way, starting again at row 0.
        XUSE(RobotNet.FPCFTIP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTIP1"))
        sTypes.MaxVisible = 8
        sx_GoTop()
        I = 0
        While sx_Eof() = 0
            sTypes.AddRow()
            sTypes.ItemText(I, 0) = sx_GetString("T_CODE")
            sTypes.ItemText(I, 1) = sx_GetString("T_NAME")
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' The default range runs from 1 January of the current year to today, for example 01/01 to
        ' today's date.
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        sDateTo.Value = Today
        sMapType.CheckedIndex = 0

        ' Order matters here. xCriaTempFile must come before xPrepValues because that call opens
        ' w_file and selects tags TmpCdx2 or TmpCdx3, which only xCriaTempFile builds.
        ' xInitializeGraph must come before xShowGraph because it sets the mCor colours that
        ' xShowGraph applies.
        xInit10Best()
        xCriaTempFile(w_file)
        xPrepValues()
        xInitializeGraph()
        xShowGraph()

        ' Printing stays off until a calculation has filled the temp table the report reads.
        btnPrint.Enabled = False
        lExtract.Visible = False
        UltraProgressBar1.Visible = False

        If RobotNet.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' When RobotNet.opRent is "S", the selector stays disabled at load with CheckedIndex 0,
        ' which is the sales view.
        If RobotNet.opRent = "S" Then
            sMapType.Enabled = False
        End If
    End Sub
    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the ten slots with placeholder labels and descending sales figures. xLucro is left
    ''' untouched.
    ''' </summary>
    Function xInit10Best()
        xClient(0) = "Cli 1" : tClient(0) = "Client 1" : xValor(0) = 32345
        xClient(1) = "Cli 2" : tClient(1) = "Client 2" : xValor(1) = 26781
        xClient(2) = "Cli 3" : tClient(2) = "Client 3" : xValor(2) = 22222
        xClient(3) = "Cli 4" : tClient(3) = "Client 4" : xValor(3) = 19000
        xClient(4) = "Cli 5" : tClient(4) = "Client 5" : xValor(4) = 16778
        xClient(5) = "Cli 6" : tClient(5) = "Client 6" : xValor(5) = 14234
        xClient(6) = "Cli 7" : tClient(6) = "Client 7" : xValor(6) = 12333
        xClient(7) = "Cli 8" : tClient(7) = "Client 8" : xValor(7) = 11100
        xClient(8) = "Cli 9" : tClient(8) = "Client 9" : xValor(8) = 9800
        xClient(9) = "Cli 10" : tClient(9) = "Client 10" : xValor(9) = 5122
    End Function


    ''' <summary>
    ''' Loads the chart template, then adds three titles: 0 is the company name, 1 is a small
    ''' bottom-right caption, and 2 is a bottom-centre title whose text xShowGraph writes. Also sets
    ''' axis styling and fixes the ten point colours.
    ''' </summary>
    Function xInitializeGraph()
        Chart1.LoadTemplate(RobotNet.mRobotNetFolder & mTemplate)
        Chart1.Titles.Clear()
        Chart1.Titles.Add(0)
        Chart1.Titles(0).Text = RobotNet.mCompany
        Chart1.Titles(0).Font = New Font("Arial", 12, FontStyle.Bold)
        Chart1.Titles(0).Color = Color.Navy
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
        ' An interval of 1 forces a label for every one of the ten points instead of letting the
        ' chart thin them out.
        Chart1.ChartAreas("Default").AxisX.Interval = 1
        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Font = New Font("Arial", 8)
        ' "C0" shows axis values as currency with no decimals.
        Chart1.ChartAreas("Default").AxisY.LabelStyle.Format = "C0"

        ' These custom series attributes are set as strings through the series indexer and fix the
        ' bar width and depth in pixels.
        Chart1.Series("Series1")("PixelPointWidth") = "30"
        Chart1.Series("Series1")("PixelPointDepth") = "25"
        Chart1.Series("Series1")("PixelPointGapDepth") = "60"
        Chart1.ChartAreas("Default").Area3DStyle.WallWidth = 15
        Chart1.ChartAreas("Default").AxisX.Interval = 1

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
    ''' Opens the temp table and picks TmpCdx2 (VALOR) or TmpCdx3 (LUCRO) by the selector. It then
    ''' walks from the bottom, where the largest key sits, backward. For example, totals 500, 900
    ''' and 200 give slots 900, 500 and 200, and slots 3 to 9 are blanked to "" and 0.
    ''' </summary>
    Function xPrepValues()
        Dim w_use = sx_Use(w_file, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        If sMapType.CheckedIndex = 0 Then
            sx_SetOrder(sx_TagArea("TmpCdx2"))
        Else
            sx_SetOrder(sx_TagArea("TmpCdx3"))
        End If
        sx_GoBottom()
        For I As Object = 0 To 9
            ' Once the walk passes the first record, every remaining slot is cleared, so data from
            ' an earlier run never lingers.
            If sx_Bof() = 0 Then
                xClient(I) = sx_GetString("Client")
                tClient(I) = sx_GetString("NOME")
                xValor(I) = sx_GetDouble("VALOR")
                xLucro(I) = sx_GetDouble("LUCRO")
                sx_Skip(-1)
            Else
                xClient(I) = "" : tClient(I) = "" : xValor(I) = 0 : xLucro(I) = 0
            End If
        Next
        sx_Close()
    End Function
    Function xShowGraph()

        ' The template is reloaded on every call, so each option below is reapplied from the
        ' current fields rather than built on top of the previous drawing.
        Chart1.LoadTemplate(RobotNet.mRobotNetFolder & mTemplate)
        If mLegendas = True Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If

        If sMapType.CheckedIndex = 0 Then
            Chart1.Titles(2).Text = "10 Best Clients (By Sales) for the period from " + sDateFrom.Text + " until " + sDateTo.Text
        Else
            Chart1.Titles(2).Text = "10 Best Clients (By Profit) for the period from " + sDateFrom.Text + " until " + sDateTo.Text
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
            If m3D = False Then
                Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            End If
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

        ' mMin starts at 0, so it can only fall below zero. That happens when credit documents
        ' leave a client's total negative, and the Y axis then extends under zero.
        Dim mMin As Object = 0
        Dim mMax As Object = 0
        For I As Integer = 0 To 9
            If sMapType.CheckedIndex = 0 Then
                If xValor(I) > mMax Then mMax = xValor(I)
                If xValor(I) < mMin Then mMin = xValor(I)
            Else
                If xLucro(I) > mMax Then mMax = xLucro(I)
                If xLucro(I) < mMin Then mMin = xLucro(I)
            End If
        Next

        ' Each tooltip is the client name, a line break, then the grouped amount followed by a
        ' euro sign.
        If sMapType.CheckedIndex = 0 Then
            xTips(0) = tClient(0) & vbCrLf & Format(xValor(0), "###,###,###") & " €"
            xTips(1) = tClient(1) & vbCrLf & Format(xValor(1), "###,###,###") & " €"
            xTips(2) = tClient(2) & vbCrLf & Format(xValor(2), "###,###,###") & " €"
            xTips(3) = tClient(3) & vbCrLf & Format(xValor(3), "###,###,###") & " €"
            xTips(4) = tClient(4) & vbCrLf & Format(xValor(4), "###,###,###") & " €"
            xTips(5) = tClient(5) & vbCrLf & Format(xValor(5), "###,###,###") & " €"
            xTips(6) = tClient(6) & vbCrLf & Format(xValor(6), "###,###,###") & " €"
            xTips(7) = tClient(7) & vbCrLf & Format(xValor(7), "###,###,###") & " €"
            xTips(8) = tClient(8) & vbCrLf & Format(xValor(8), "###,###,###") & " €"
            xTips(9) = tClient(9) & vbCrLf & Format(xValor(9), "###,###,###") & " €"
        Else
            xTips(0) = tClient(0) & vbCrLf & Format(xLucro(0), "###,###,###") & " €"
            xTips(1) = tClient(1) & vbCrLf & Format(xLucro(1), "###,###,###") & " €"
            xTips(2) = tClient(2) & vbCrLf & Format(xLucro(2), "###,###,###") & " €"
            xTips(3) = tClient(3) & vbCrLf & Format(xLucro(3), "###,###,###") & " €"
            xTips(4) = tClient(4) & vbCrLf & Format(xLucro(4), "###,###,###") & " €"
            xTips(5) = tClient(5) & vbCrLf & Format(xLucro(5), "###,###,###") & " €"
            xTips(6) = tClient(6) & vbCrLf & Format(xLucro(6), "###,###,###") & " €"
            xTips(7) = tClient(7) & vbCrLf & Format(xLucro(7), "###,###,###") & " €"
            xTips(8) = tClient(8) & vbCrLf & Format(xLucro(8), "###,###,###") & " €"
            xTips(9) = tClient(9) & vbCrLf & Format(xLucro(9), "###,###,###") & " €"
        End If

        ' An all-zero or all-negative view gets a fixed maximum of 10000. Otherwise the axis gets
        ' 10% headroom, truncated. For example, 32345 times 1.1 is 35579.5, which becomes 35579.
        If mMax = 0 Then
            mMax = 10000
        Else
            mMax = Int(mMax * 1.1)
        End If
        Chart1.ChartAreas("Default").AxisY.Minimum = mMin
        Chart1.ChartAreas("Default").AxisY.Maximum = mMax

        Dim nClient() As String = {xClient(0), xClient(1), xClient(2), xClient(3), xClient(4), xClient(5), xClient(6), xClient(7), xClient(8), xClient(9)}
        Dim nTClient() As String = {tClient(0), tClient(1), tClient(2), tClient(3), tClient(4), tClient(5), tClient(6), tClient(7), tClient(8), tClient(9)}

        If sMapType.CheckedIndex = 0 Then
            ' All ten slots are always bound, blanks included. This guarantees that Points(0) to
            ' Points(9) exist for the colouring below and for the tooltip handler.
            Chart1.Series("Series1").Points.DataBindXY(nClient, xValor)
        Else
            Chart1.Series("Series1").Points.DataBindXY(nClient, xLucro)
        End If

#Region "Mais Um Grau"
        ' Colours are set after binding because binding rebuilds the point collection.
        Chart1.Series("Series1").Points(0).Color = mCor0
        Chart1.Series("Series1").Points(1).Color = mCor1
        Chart1.Series("Series1").Points(2).Color = mCor2
        Chart1.Series("Series1").Points(3).Color = mCor3
        Chart1.Series("Series1").Points(4).Color = mCor4
        Chart1.Series("Series1").Points(5).Color = mCor5
        Chart1.Series("Series1").Points(6).Color = mCor6
        Chart1.Series("Series1").Points(7).Color = mCor7
        Chart1.Series("Series1").Points(8).Color = mCor8
        Chart1.Series("Series1").Points(9).Color = mCor9
#End Region

        Chart1.ChartAreas("Default").AxisX.LabelStyle.FontAngle = 90
        Chart1.ChartAreas("Default").AxisX.LabelStyle.Font = New Font("Arial", 6)

        Chart1.DataBind()
        Chart1.Refresh()

    End Function
    Private Sub btnCalcula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcula.Click
        Me.Cursor = Cursors.WaitCursor
        w_file = RobotNet.mTempFolder & "T0000BST"
        xCriaTempFile(w_file)
        xExtraiDados()
        xPrepValues()
        xShowGraph()
        Me.Cursor = Cursors.Default
        btnPrint.Enabled = True
        mCalcDone = True
    End Sub
    ''' <summary>
    ''' Deletes any previous .DBF and .CDX so each calculation starts from an empty table.
    ''' File.Delete does nothing when the file is absent. It then defines six fields: a client key,
    ''' a name, sales and profit totals, and two rank numbers.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        File.Delete(w_file & ".DBF")
        Dim w_indx As String = w_file & ".CDX"
        File.Delete(w_indx)
        Dim mFields As Integer = 6
        Dim w_use = sx_CreateNew(w_file & ".DBF", "Tmp", RobotNet.SDEFOX, mFields)
        sx_CreateField("Client", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("VALOR", "N", 18, 2)
        sx_CreateField("LUCRO", "N", 18, 2)
        ' SEQ1 and SEQ2 hold the 1-based ranks that xExtraiDados writes and that the print filters
        ' test.
        sx_CreateField("SEQ1", "N", 5, 0)
        sx_CreateField("SEQ2", "N", 5, 0)
        sx_CreateExec()
        sx_Close()
        ' The table is reopened so the three CDX tags can be built. TmpCdx1 on Client lets
        ' extraction seek an existing total, and TmpCdx2 and TmpCdx3 supply the ranking order.
        w_use = sx_Use(w_file, "Tmp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        Dim w_ndx As Integer = sx_IndexTag(w_indx, "TmpCdx1", "Client", 0, 0, "")
        w_ndx = sx_IndexTag(w_indx, "TmpCdx2", "VALOR", 0, 0, "")
        w_ndx = sx_IndexTag(w_indx, "TmpCdx3", "LUCRO", 0, 0, "")
        sx_Close()
    End Function
    ''' <summary>
    ''' Disables the action buttons and the selector while it runs. Both the early exit and the
    ''' normal end turn them back on.
    ''' </summary>
    Function xExtraiDados()
        '_______________________________________________________________________________
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        btnPrint.Enabled = False
        btnCalcula.Enabled = False
        btnCopy.Enabled = False
        sMapType.Enabled = False
        '_______________________________________________________________________________
        Dim w_Date1 As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_Date2 As String = Format(sDateTo.Value, "yyyyMMdd")
        Dim mTem As Double = DateAndTime.Timer
        Dim w_use As Object = XUSE(RobotNet.FPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim w_datex As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' A third of the record count serves only as a progress estimate. Divided by mDivider
        ' below, 60000 records give a bar maximum of 100.
        Dim mMax As Object = sx_RecCount() / 3
        ' Soft seek lands on the first key at or after the start date when that exact date is
        ' missing. The scan relies on tag PCFMOV5 keeping ascending date order, because it stops
        ' at the first record dated after w_Date2.
        sx_SetSoftSeek(True)
        sx_Seek(w_datex)
        ' End of file after the seek means nothing exists from the start date on. The form
        ' restores its controls and leaves the temp table empty.
        If sx_Eof() = True Then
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

        lExtract.Visible = True
        lExtract.Refresh()

        Dim pCli As String
        Dim pCliName As String
        Dim pValue As Double
        Dim pOldValue As Double
        Dim pProfit As Double

        Dim rCount As Double = 0
        Dim rCountx As Double

        ' A movement counts only if its A_DOC_TP is one of the characters in mTFocc and its
        ' A_STATUS is one of those in mSSt. InStr returns 0 when a character is absent.
        Dim mTFocc = "FCD"
        Dim mSSt = "BC"

        ' Three work areas are open at once: the temp table (seeked by Client), the client master
        ' and the movement file. Every sx_Get and sx_Put acts on whichever area sx_Select chose
        ' last.
        Dim w_tmp As Object = sx_Use(w_file, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        Dim mFile2 As Object = XUSE(RobotNet.FPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Select(w_use)
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        Dim mDivider As Double = 200
        UltraProgressBar1.Maximum = mMax / mDivider

        Dim mxFam As String

        Dim mOK As Boolean
        Dim mDDDay As String = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
        While mDDDay <= w_Date2 And sx_Eof() = 0

            ' Every 200 records, the bar moves to rCount/200, wrapping when the estimate is
            ' exceeded. With a maximum of 100, record 22000 gives 110, which wraps to 10.
            rCount += 1
            If rCount Mod mDivider = 0 Then
                rCountx = CInt(rCount / mDivider)
                If rCountx >= UltraProgressBar1.Maximum Then
                    If UltraProgressBar1.Maximum > 0 Then rCountx = rCountx Mod UltraProgressBar1.Maximum Else rCountx = 0
                End If

                UltraProgressBar1.Value = rCountx
                UltraProgressBar1.Refresh()
            End If

            ' The date is re-read for each record, and the loop ends on the first one past
            ' w_Date2.
            mDDDay = Format(CDate(xx_GetDateString("A_DATE")), "yyyyMMdd")
            If mDDDay > w_Date2 Then Exit While
            RobotNet.mDocTp = sx_GetString("A_DOC_TP")
            RobotNet.mStatus = sx_GetString("A_STATUS")

            pCli = sx_GetString("A_CLIENT")

            mProduct = sx_GetString("A_PRODUCT")
            ' The family code is the first mClassLen characters of the product. It is compared
            ' only when a family is chosen in sFam.
            mxFam = Mid(mProduct, 1, mClassLen)
            mOK = True
            If sx_GetString("A_TYPE") <> "2" Then                 'Must be Saida em Aberto
                mOK = False
            ElseIf InStr(mTFocc, RobotNet.mDocTp) <= 0 Then
                mOK = False
            ElseIf InStr(mSSt, RobotNet.mStatus) <= 0 Then
                mOK = False
            ElseIf sFam.Text <> "" Then
                If mxFam <> sFam.Text Then mOK = False
            End If

            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")               'Sales Price
            mCusto = sx_GetDouble("A_CUSTOS")            'Cost Value
            ' Lines with a blank product, zero quantity or zero price are excluded even if they
            ' passed the filters above.
            If Trim(mProduct) = "" Or mQuant = 0 Or mUnit = 0 Then
                mOK = False
            End If

            If mOK = True Then

                ' The client name comes from the master file. When the client is not found there,
                ' mCliCode is stored instead.
                sx_Select(mFile2)
                sx_Seek(pCli)
                If sx_Found() Then
                    pCliName = sx_GetString("C_NAME")
                    Dim mcclass As String = sx_GetString("C_CLASS")
                Else
                    pCliName = mCliCode
                End If

                ' The movement area must be selected again before its fields are read, since the
                ' client lookup changed the current area.
                sx_Select(w_use)
                pCli = sx_GetString("A_CLIENT")
                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")               'Sales Price
                ' The four discount percentages are compounded, each step rounded to 5 decimals. A
                ' price of 100 with 10% and then 5% becomes 90 and then 85.5.
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT")) / 100), 5)
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT2")) / 100), 5)
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT3")) / 100), 5)
                mUnit = Round(mUnit * ((100 - sx_GetDouble("A_DESCT4")) / 100), 5)
                If RobotNet.mDocTp = "C" Then  'Se for Credito mete unit e custo negativo e ~e somado
                    mUnit = mUnit * -1
                    mCusto = mCusto * -1
                End If
                ' Value and profit are per line: unit 85.5, cost 60 and quantity 2 give a value of
                ' 171 and a profit of 51. For "C" documents both come out negative and reduce the
                ' client's totals.
                pValue = mUnit * mQuant
                mLucro = (mUnit - mCusto) * mQuant

                ' The first line for a client appends a record with its key and name. Every line,
                ' new or not, then adds onto that record's current VALOR and LUCRO.
                sx_Select(w_tmp)
                sx_Seek(pCli)
                If sx_Found() Then
                    ' A message appears when the located record's Client differs from the code
                    ' that was sought.
                    If pCli <> sx_GetString("Client") Then
                        MsgBox("seek " & pCli & " found " & sx_GetString("Client"))
                    End If
                Else
                    sx_AppendBlank()
                    sx_PutString("Client", pCli)
                    sx_PutString("NOME", pCliName)
                End If
                pOldValue = sx_GetDouble("VALOR")
                pProfit = sx_GetDouble("LUCRO")
                sx_PutDouble("VALOR", pOldValue + pValue)
                sx_PutDouble("LUCRO", pProfit + mLucro)
            End If

            ' The movement area is reselected so the skip advances the scan, not the temp table.
            sx_Select(w_use)
            sx_Skip(1)
        End While
        ' All areas are closed, and the temp table is reopened alone for ranking.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        lExtract.Visible = False

        Dim mSecs As Object = DateAndTime.Timer - mTem
        MsgBox(rCount & " registos em " & Round(mSecs, 2) & " segundos")

        w_tmp = sx_Use(w_file, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)

        ' Walking each ascending index from the bottom numbers the largest total 1, the next 2 and
        ' so on. This happens for VALOR into SEQ1 and again for LUCRO into SEQ2. Ties take
        ' whatever order the index gives them.
        sx_SetOrder(sx_TagArea("TmpCdx2"))
        Dim cZ = 1
        sx_GoBottom()
        While sx_Bof() = 0


            sx_PutDouble("SEQ1", cZ)
            cZ += 1
            sx_Skip(-1)
        End While

        sx_SetOrder(sx_TagArea("TmpCdx3"))
        cZ = 1
        sx_GoBottom()
        While sx_Bof() = 0


            sx_PutDouble("SEQ2", cZ)
            cZ += 1
            sx_Skip(-1)
        End While


        sx_Close()

        '_______________________________________________________________________________
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        btnPrint.Enabled = True
        btnCalcula.Enabled = True
        btnCopy.Enabled = True
        sMapType.Enabled = True
        '_______________________________________________________________________________
    End Function
    ''' <summary>
    ''' For a hovered data point, the tooltip text is taken from xTips by point index. All ten
    ''' points are reset to their own colours, and then only the hovered one is painted a
    ''' translucent teal, so a single highlight shows at a time.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText
        Dim lColor As Color = Color.FromArgb(120, 0, 155, 155)
        Select Case e.HitTestResult.ChartElementType
            Case Dundas.Charting.WinControl.ChartElementType.DataPoint
                Dim iPoint = e.HitTestResult.PointIndex
                e.Text = xTips(iPoint)
                Chart1.Series("Series1").Points(0).Color = mCor0
                Chart1.Series("Series1").Points(1).Color = mCor1
                Chart1.Series("Series1").Points(2).Color = mCor2
                Chart1.Series("Series1").Points(3).Color = mCor3
                Chart1.Series("Series1").Points(4).Color = mCor4
                Chart1.Series("Series1").Points(5).Color = mCor5
                Chart1.Series("Series1").Points(6).Color = mCor6
                Chart1.Series("Series1").Points(7).Color = mCor7
                Chart1.Series("Series1").Points(8).Color = mCor8
                Chart1.Series("Series1").Points(9).Color = mCor9
                Chart1.Series("Series1").Points(iPoint).Color = lColor
        End Select
    End Sub
    ''' <summary>
    ''' Maps a toolbar key to a template, chart type, frame, 3D, value-label or legend option. It
    ''' then re-reads the temp table and redraws, which it does even for an unknown key.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)

        Select Case e.Tool.Key
            Case "TR" : mTemplate = "\Sales1.xml"
            Case "BG" : mTemplate = "\Sales3.xml"
            Case "AM" : mTemplate = "\Sales4.xml"
            Case "AQ" : mTemplate = "\Sales5.xml"
            Case "TB" : mTemplate = "\Sales6.xml"
            Case "AZ" : mTemplate = "\Sales7.xml"
            Case "TC" : mTemplate = "\Sales8.xml"
            Case "CH" : mTemplate = "\Sales9.xml"
            Case "EX" : mTemplate = "\Sales10.xml"

            Case "gBarras" : mGraphType = "Barras"
            Case "gCilindros" : mGraphType = "Cylinder"
            Case "gPie" : mGraphType = "Pie"
            Case "gLinhas" : mGraphType = "Line"
            Case "gArea" : mGraphType = "Area"
            Case "gCurve" : mGraphType = "Curve"

            Case "gEmboss" : mFrame = "Emboss"
            Case "gDestacado" : mFrame = "Destacado"
            Case "gCavado" : mFrame = "Cavado"
            Case "gArredondado" : mFrame = "Arredondado"
            Case "gQuadrado" : mFrame = "Quadrado"
            Case "gArredondadoInt" : mFrame = "ArredondadoInt"

            Case "2D" : m3D = False
            Case "3D" : m3D = True

            Case "Show Values" : mLabels = True
            Case "Hide Values" : mLabels = False

            Case "Mostra Legendas" : mLegendas = True
            Case "Esconde Legendas" : mLegendas = False

        End Select

        xPrepValues()
        xShowGraph()
    End Sub

#Region "3d effects procedures"

    ''' <summary>
    ''' The cursor changes to show dragging. The start point and current angles are stored as the
    ''' reference for MouseMove.
    ''' </summary>
    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown
        Chart1.Cursor = Cursors.NoMove2D
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle
    End Sub

    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp
        Chart1.Cursor = Cursors.Default
        mouseDownPoint = Point.Empty
    End Sub

    ''' <summary>
    ''' A horizontal drag changes YAngle by one degree per pixel, wrapping within -180 to 180.
    ''' Starting at 175 and dragging 10 pixels left reaches 180, wraps to -179, and ends at -175. A
    ''' vertical drag changes XAngle the same way within -90 to 90.
    ''' </summary>
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            ' Calculate Y Angle
            Dim delta As Integer = CInt(mouseDownPoint.X - e.X)
            Dim newYAngle As Integer = origYAngle

            ' Make changes to the Y Angle
            Dim cnt As Integer = 0
            While cnt <> delta
                If delta > 0 Then
                    If newYAngle >= 180 Then newYAngle = -180
                    newYAngle = newYAngle + 1

                Else
                    If newYAngle <= -180 Then newYAngle = 180
                    newYAngle = newYAngle - 1

                End If
                If delta > 0 Then cnt = cnt + 1 Else cnt = cnt - 1
            End While

            ' Assign new YAngle
            Chart1.ChartAreas(0).Area3DStyle.YAngle = newYAngle

            ' Calculate X Angle
            delta = e.Y - mouseDownPoint.Y
            Dim newXAngle As Integer = origXAngle

            ' Make changes to the X Angle
            cnt = 0

            While cnt <> delta
                If delta > 0 Then
                    If newXAngle >= 90 Then newXAngle = -90
                    newXAngle = newXAngle + 1
                Else
                    If newXAngle <= -90 Then newXAngle = 90
                    newXAngle = newXAngle - 1
                End If
                If delta > 0 Then cnt = cnt + 1 Else cnt = cnt - 1
            End While

            ' Assign XAngleValue
            Chart1.ChartAreas(0).Area3DStyle.XAngle = newXAngle

            ' Invalidate the chart
            Chart1.Invalidate()
            ' Update paints immediately instead of waiting for the next idle paint, so the
            ' rotation keeps up with the mouse.
            Chart1.Update()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Chooses the report and rank filter for the current view. A filter of SEQ below 11 keeps
    ''' ranks 1 to 10 from the temp table. The remaining settings are the values CRPrint works from.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If sMapType.CheckedIndex = 0 Then
            mReport = mPath8 & "CR_PCFBSTV.rpt"
            mRepName = "Melhores Clients (Sales)"
            mPrtFilter = "{T0000BST.SEQ1} < 11"
            mSelectedSort = "VALOR"
        Else
            mReport = mPath8 & "CR_PCFBSTL.rpt"
            mRepName = "Melhores Clients (Lucro)"
            mPrtFilter = "{T0000BST.SEQ2} < 11"
            mSelectedSort = "LUCRO"
        End If
        mSubRep = ""
        mChangeSeq = False
        mFunction = ""

        Cursor = Cursors.Default
        ' When the report file is missing, the form stays open. Otherwise it is disposed once the
        ' print dialog closes.
        If File.Exists(mReport) = False Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Return
        End If

        Dim mPick As CRPrint = New CRPrint
        Dim newFrm As New CRPrint
        newFrm.ShowDialog()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Before the first calculation this does nothing, so switching views at load does not redraw.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If mCalcDone = True Then
            xPrepValues()
            xShowGraph()
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The chart is rendered to a bitmap in memory and placed on the clipboard as an image.
        Dim bmp As MemoryStream = New MemoryStream
        Me.Chart1.SaveAsImage(bmp, System.Drawing.Imaging.ImageFormat.Bmp)
        Clipboard.SetDataObject(New System.Drawing.Bitmap(bmp))
    End Sub

    ''' <summary>
    ''' Appends a request record with status "A" holding the date range and family. It then reopens
    ''' the table and rereads that record by number on each pass until STATUS reads "C", and only
    ''' then redraws. The UI thread is blocked throughout.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim mFile As Object = XUSE(RobotNet.FPCFNTF, "RW")

        sx_AppendBlank()
        sx_PutString("STATUS", "A")
        sx_PutString("TIPO", "01")
        sx_PutDateString("DATA", Date.Today)
        sx_PutString("HORA", TimeString)
        sx_PutString("OPER", mOperID)
        sx_PutDateString("DATEFROM", sDateFrom.Text)
        sx_PutDateString("DATETO", sDateTo.Text)
        sx_PutString("FAM", sFam.Text)
        Dim mRecno As Object = sx_RecNo()
        sx_Close()

        Dim wStatus As Object = "A"
        Dim w As Object = 0
        While wStatus = "A"
            w += 1
            mFile = XUSE(RobotNet.FPCFNTF, "RW")
            sx_Go(mRecno)
            If sx_GetString("STATUS") = "C" Then
                wStatus = "C"
            End If
            sx_Close()
        End While

        xPrepValues()
        xShowGraph()
    End Sub
End Class
