' Stand-in for Dundas Chart for .NET (Dundas.Charting.WinControl): a chart control.
' Keeps chart areas, axes, legends, titles and series of data points as the code and the designer
' set them, and draws the points with System.Drawing: columns/bars, lines, splines, areas, points
' and pie/doughnut, with axis scales, grid lines, value labels, titles and legend. Hovering a point
' raises GetToolTipText; SaveAsImage writes the picture; Printing prints/previews it.
' Pure looks (3D, skins, anti-aliasing, templates) are kept as plain properties and drawn flat.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Dundas.Charting.WinControl
    Public Enum AntiAliasing
        None = 0
        Graphics = 1
        Text = 2
        All = 3
    End Enum
    Public Enum TextAntiAliasingQuality
        Normal = 0
        High = 1
        SystemDefault = 2
    End Enum
    Public Enum BorderSkinStyle
        None = 0
        Emboss
        Raised
        Sunken
        FrameThin1
        FrameThin2
        FrameThin3
        FrameThin4
        FrameThin5
        FrameThin6
        FrameTitle1
        FrameTitle2
        FrameTitle3
        FrameTitle4
        FrameTitle5
        FrameTitle6
        FrameTitle7
        FrameTitle8
    End Enum
    Public Enum ChartColorPalette
        None = 0
        Excel
        Light
        Pastel
        EarthTones
        SemiTransparent
        Berry
        Chocolate
        Fire
        SeaGreen
        BrightPastel
        Dundas
    End Enum
    Public Enum ChartDashStyle
        NotSet = 0
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum
    Public Enum ChartElementType
        [Nothing] = 0
        Title
        PlottingArea
        Axis
        TickMarks
        Gridlines
        AxisLabels
        DataPoint
        DataPointLabel
        LegendArea
        LegendItem
    End Enum
    Public Enum ChartValueTypes
        Auto = 0
        [Double]
        [Single]
        Int
        [Long]
        [UInt]
        [ULong]
        [String]
        DateTime
        [Date]
        Time
    End Enum
    Public Enum DateTimeIntervalType
        Auto = 0
        Number
        Years
        Months
        Weeks
        Days
        Hours
        Minutes
        Seconds
        Milliseconds
        NotSet
    End Enum
    Public Enum Docking
        Top = 0
        Right
        Bottom
        Left
    End Enum
    Public Enum LegendDocking
        Top = 0
        Right
        Bottom
        Left
    End Enum
    Public Enum LegendStyle
        Column = 0
        Row
        Table
    End Enum
    Public Enum GradientType
        None = 0
        LeftRight
        TopBottom
        Center
        DiagonalLeft
        DiagonalRight
        HorizontalCenter
        VerticalCenter
    End Enum
    <Flags> Public Enum LabelsAutoFitStyle
        None = 0
        IncreaseFont = 1
        DecreaseFont = 2
        OffsetLabels = 4
        LabelsAngleStep30 = 8
        LabelsAngleStep45 = 16
        LabelsAngleStep90 = 32
        WordWrap = 64
    End Enum
    Public Enum LightStyle
        None = 0
        Simplistic
        Realistic
    End Enum
    Public Enum SeriesChartType
        Point = 0
        Line
        Spline
        StepLine
        Bar
        StackedBar
        Column
        StackedColumn
        Area
        SplineArea
        StackedArea
        Pie
        Doughnut
    End Enum
    Public Enum TextStyle
        [Default] = 0
        Shadow
        Emboss
        Embed
        Frame
    End Enum
    Public Enum TickMarkStyle
        None = 0
        Outside
        Inside
        Cross
    End Enum
    Public Enum AxisEnabled
        Auto = 0
        [True]
        [False]
    End Enum

    ''' <summary>Something with a name, kept in a NamedCollection.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class
    ''' <summary>Items by index or by name (case-insensitive), as Dundas' collections.</summary>
    Public Class NamedCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Friend Owner As Chart
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each x As T In Items
                    If String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase) Then Return x
                Next
                Throw New ArgumentException("No element named '" & name & "' in the collection.")
            End Get
        End Property
        Public Overloads Function IndexOf(ByVal name As String) As Integer
            For i = 0 To Count - 1
                If String.Equals(Items(i).Name, name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class BorderSkinAttributes
        Public Property SkinStyle As BorderSkinStyle
        Public Property FrameBackColor As Color = Color.Gray
        Public Property FrameBackGradientEndColor As Color = Color.Empty
        Public Property PageColor As Color = Color.White
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property Light As LightStyle
        Public Property WallWidth As Integer = 7
        Public Property XAngle As Integer = 30
        Public Property YAngle As Integer = 30
    End Class

    Public Class AxisLabelStyle
        Public Property Enabled As Boolean = True
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property FontAngle As Integer
        Public Property Format As String = ""
        Public Property ShowEndLabels As Boolean = True
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalOffsetType As DateTimeIntervalType
    End Class
    Public Class AxisGrid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public Property LineStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalOffsetType As DateTimeIntervalType
    End Class
    Public Class AxisTickMark
        Inherits AxisGrid
        Public Property Style As TickMarkStyle = TickMarkStyle.Outside
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        ''' <summary>NaN means worked out from the data.</summary>
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property Title As String = ""
        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8)
        Public Property TitleColor As Color = Color.Black
        Public Property LineColor As Color = Color.Black
        Public Property LabelsAutoFit As Boolean = True
        Public Property LabelsAutoFitStyle As LabelsAutoFitStyle
        Public ReadOnly Property LabelStyle As New AxisLabelStyle
        Public ReadOnly Property MajorGrid As New AxisGrid
        Public ReadOnly Property MajorTickMark As New AxisTickMark
    End Class

    Public Class ChartArea3D
        Inherits ChartNamedElement
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
    End Class
    Public Class ChartArea
        Inherits ChartArea3D
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisX2 As New Axis With {.Enabled = AxisEnabled.False}
        Public ReadOnly Property AxisY2 As New Axis With {.Enabled = AxisEnabled.False}
        Public Property BackColor As Color = Color.Empty
        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property BackGradientType As GradientType
        Public Property BorderColor As Color = Color.Black
        Public Property BorderStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public Property ShadowOffset As Integer
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Enabled As Boolean = True
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property DockToChartArea As String = ""
        Public Property InsideChartArea As String = ""
        Public Property ShadowOffset As Integer
        Public Property LegendStyle As LegendStyle
        Public Property Docking As LegendDocking = LegendDocking.Right
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property Color As Color = Color.Black
        Public Property Docking As Docking = Docking.Top
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property Style As TextStyle
    End Class
    Public Class TitleCollection
        Inherits NamedCollection(Of Title)
        ''' <summary>Adds a title with this name (the code passes 0, 1, 2).</summary>
        Public Overloads Function Add(ByVal name As String) As Title
            Dim t As New Title With {.Name = name}
            Add(t)
            Return t
        End Function
    End Class

    ''' <summary>What a series and each of its points can carry; a point's own setting wins.</summary>
    Public Class DataPointAttributes
        Inherits ChartNamedElement
        Friend ReadOnly Custom As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property FontAngle As Integer
        Public Property LabelFormat As String = ""
        Public Property ShowLabelAsValue As Boolean
        Public Property Font As Font
        ''' <summary>A custom attribute, e.g. ("DrawingStyle") = "Cylinder".</summary>
        Default Public Property Item(ByVal name As String) As String
            Get
                Return If(Custom.ContainsKey(name), Custom(name), "")
            End Get
            Set(ByVal value As String)
                Custom(name) = value
            End Set
        End Property
        ''' <summary>Custom attributes as text: "Name=Value, Name=Value".</summary>
        Public Property CustomAttributes As String
            Get
                Return String.Join(", ", Custom.Select(Function(kv) kv.Key & "=" & kv.Value))
            End Get
            Set(ByVal value As String)
                Custom.Clear()
                For Each part In If(value, "").Split(","c)
                    Dim kv = part.Split("="c)
                    If kv.Length = 2 Then Custom(kv(0).Trim()) = kv(1).Trim()
                Next
            End Set
        End Property
    End Class

    Public Class DataPoint
        Inherits DataPointAttributes
        Friend HasColor As Boolean
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal x As Double, ByVal y As Double)
            XValue = x : YValues = {y}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly mSeries As Series
        Friend Sub New(ByVal s As Series)
            mSeries = s
        End Sub
        Private Shared Function Num(ByVal v As Object) As Double
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
            If TypeOf v Is Date Then Return CDate(v).ToOADate()
            Return If(IsNumeric(v), CDbl(v), 0)
        End Function
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Dim p As New DataPoint(If(IsNumeric(xValue), Num(xValue), Count + 1), Num(yValue))
            If Not IsNumeric(xValue) AndAlso xValue IsNot Nothing Then p.AxisLabel = CStr(xValue)
            Add(p)
            Return Count - 1
        End Function
        Public Function AddY(ByVal yValue As Object) As Integer
            Return AddXY(Count + 1, yValue)
        End Function
        ''' <summary>Replaces the points with one per pair of x (label or number) and y.</summary>
        Public Sub DataBindXY(ByVal xValue As IEnumerable, ByVal ParamArray yValues As IEnumerable())
            Clear()
            Dim xs = xValue.Cast(Of Object)().ToList(), ys = yValues(0).Cast(Of Object)().ToList()
            For i = 0 To Math.Min(xs.Count, ys.Count) - 1
                Dim p As New DataPoint(i + 1, Num(ys(i)))
                If IsNumeric(xs(i)) AndAlso TypeOf xs(i) IsNot String Then p.XValue = Num(xs(i)) Else p.AxisLabel = CStr(If(xs(i), ""))
                Add(p)
            Next
        End Sub
        Public Sub DataBindY(ByVal ParamArray yValues As IEnumerable())
            Clear()
            For Each y In yValues(0) : AddY(y) : Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            mSeries.Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mSeries.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits DataPointAttributes
        Friend Owner As Chart
        Public Property Type As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ShadowOffset As Integer
        Public Property XValueType As ChartValueTypes
        Public Property YValueType As ChartValueTypes
        Public ReadOnly Property Points As DataPointCollection
        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
        Public Sub New(ByVal name As String)
            Me.New() : Me.Name = name
        End Sub
        ''' <summary>The chart type by name ("Pie", "Column", ...).</summary>
        Public Property ChartType As String
            Get
                Return Type.ToString()
            End Get
            Set(ByVal value As String)
                Type = CType([Enum].Parse(GetType(SeriesChartType), value, True), SeriesChartType)
            End Set
        End Property
        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class
    Public Class SeriesCollection
        Inherits NamedCollection(Of Series)
        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series(name)
            Add(s)
            Return s
        End Function
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property PointIndex As Integer = -1
        Public Property Series As Series
    End Class
    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public ReadOnly Property HitTestResult As HitTestResult
        Public Property Text As String = ""
        Public Sub New(ByVal x As Integer, ByVal y As Integer, ByVal result As HitTestResult)
            Me.X = x : Me.Y = y : HitTestResult = result
        End Sub
    End Class

    ''' <summary>Chart.Printing: prints or previews the chart picture.</summary>
    Public Class PrintingManager
        Private ReadOnly mChart As Chart
        Private mDoc As PrintDocument
        Friend Sub New(ByVal c As Chart)
            mChart = c
        End Sub
        ''' <summary>The document printed; a default one draws the chart to fit the page.</summary>
        Public Property PrintDocument As PrintDocument
            Get
                If mDoc Is Nothing Then
                    mDoc = New PrintDocument
                    AddHandler mDoc.PrintPage, Sub(s, e) PrintPaint(e.Graphics, e.MarginBounds)
                End If
                Return mDoc
            End Get
            Set(ByVal value As PrintDocument)
                mDoc = value
            End Set
        End Property
        Public Sub PrintPaint(ByVal g As Graphics, ByVal position As Rectangle)
            mChart.Render(g, position)
        End Sub
        Public Sub PageSetup()
            Using d As New PageSetupDialog With {.Document = PrintDocument}
                d.ShowDialog()
            End Using
        End Sub
        Public Sub PrintPreview()
            Using d As New PrintPreviewDialog With {.Document = PrintDocument}
                d.ShowDialog()
            End Using
        End Sub
        Public Sub Print(ByVal showPrintDialog As Boolean)
            If showPrintDialog Then
                Using d As New PrintDialog With {.Document = PrintDocument}
                    If d.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            PrintDocument.Print()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly mTip As New ToolTip
        Private mTipKey As String = ""
        ''' <summary>Where each drawn point is, for hit tests.</summary>
        Private ReadOnly mHits As New List(Of Tuple(Of RectangleF, Series, Integer))

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Titles As New TitleCollection
        Public ReadOnly Property BorderSkin As New BorderSkinAttributes
        Public ReadOnly Property Printing As PrintingManager
        Public Property AntiAliasing As AntiAliasing = AntiAliasing.All
        Public Property TextAntiAliasingQuality As TextAntiAliasingQuality
        Public Property Palette As ChartColorPalette = ChartColorPalette.Dundas
        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property BackGradientType As GradientType
        Public Property BackImageTranspColor As Color = Color.Empty
        Public Property BorderLineColor As Color = Color.Empty
        Public Property BorderLineStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public Property BorderLineWidth As Integer = 1
        ''' <summary>Last template file named (Dundas templates only style the chart).</summary>
        Public Property TemplatePath As String = ""
        Public Event GetToolTipText As EventHandler(Of ToolTipEventArgs)

        Public Sub New()
            Printing = New PrintingManager(Me)
            ChartAreas.Owner = Me : Legends.Owner = Me : Series.Owner = Me : Titles.Owner = Me
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.White
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' DataBind only repaints in this stub. There is no DataSource here, so nothing gets bound.
        ''' In Dundas, DataBind fills the series from the chart's data source.
        ''' </summary>
        Public Sub DataBind()
            Invalidate()
        End Sub
        ''' <summary>
        ''' LoadTemplate only stores the name in TemplatePath. No file is read and no look is
        ''' applied, unlike Dundas, which loads the template file and applies its appearance
        ''' settings to the chart.
        ''' </summary>
        Public Sub LoadTemplate(ByVal name As String)
            TemplatePath = name
        End Sub
        Public Sub SaveAsImage(ByVal imageFileName As String, ByVal format As ImageFormat)
            Using b = ToBitmap() : b.Save(imageFileName, format) : End Using
        End Sub
        Public Sub SaveAsImage(ByVal imageStream As IO.Stream, ByVal format As ImageFormat)
            Using b = ToBitmap() : b.Save(imageStream, format) : End Using
        End Sub
        Private Function ToBitmap() As Bitmap
            Dim b As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
            Using g = Graphics.FromImage(b)
                Render(g, New Rectangle(0, 0, b.Width, b.Height))
            End Using
            Return b
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Render(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim hit = mHits.LastOrDefault(Function(h) h.Item1.Contains(e.Location))
            Dim r As New HitTestResult
            If hit IsNot Nothing Then r.ChartElementType = ChartElementType.DataPoint : r.Series = hit.Item2 : r.PointIndex = hit.Item3
            Dim key = If(hit Is Nothing, "", hit.Item2.Name & "|" & hit.Item3)
            If key = mTipKey Then Return
            mTipKey = key
            Dim args As New ToolTipEventArgs(e.X, e.Y, r)
            RaiseEvent GetToolTipText(Me, args)
            If args.Text <> "" Then mTip.Show(args.Text, Me, e.X + 12, e.Y + 12) Else mTip.Hide(Me)
            Invalidate()   ' the handler may recolour points
        End Sub

        Private Function PaletteColors() As Color()
            Select Case Palette
                Case ChartColorPalette.Fire : Return {Color.Gold, Color.Red, Color.DeepPink, Color.Crimson, Color.DarkOrange, Color.Magenta, Color.Yellow, Color.OrangeRed, Color.MediumVioletRed, Color.FromArgb(221, 226, 33)}
                Case ChartColorPalette.Pastel : Return {Color.SkyBlue, Color.LimeGreen, Color.MediumOrchid, Color.LightCoral, Color.SteelBlue, Color.YellowGreen, Color.Turquoise, Color.HotPink, Color.Khaki, Color.Tan}
                Case ChartColorPalette.SemiTransparent : Return {Color.FromArgb(150, 255, 0, 0), Color.FromArgb(150, 0, 255, 0), Color.FromArgb(150, 0, 0, 255), Color.FromArgb(150, 255, 255, 0), Color.FromArgb(150, 0, 255, 255), Color.FromArgb(150, 255, 0, 255), Color.FromArgb(150, 170, 120, 20), Color.FromArgb(150, 100, 100, 100)}
                ' Only Fire, Pastel and SemiTransparent have their own colour lists here. Every
                ' other named palette falls to this one list, unlike Dundas, where palettes such
                ' as Excel, Berry or EarthTones each have their own colours.
                Case Else : Return {Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10), Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105), Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221), Color.FromArgb(202, 107, 75), Color.FromArgb(0, 92, 219)}
            End Select
        End Function
        Private Function PointColor(ByVal s As Series, ByVal p As DataPoint, ByVal seriesIndex As Integer, ByVal pointIndex As Integer, ByVal byPoint As Boolean) As Color
            If p.Color <> Color.Empty Then Return p.Color
            If s.Color <> Color.Empty AndAlso Not byPoint Then Return s.Color
            Dim pal = PaletteColors()
            Return pal(If(byPoint, pointIndex, seriesIndex) Mod pal.Length)
        End Function
        Private Shared Function Dash(ByVal s As ChartDashStyle) As DashStyle
            Select Case s
                Case ChartDashStyle.Dash : Return DashStyle.Dash
                Case ChartDashStyle.Dot : Return DashStyle.Dot
                Case ChartDashStyle.DashDot : Return DashStyle.DashDot
                Case ChartDashStyle.DashDotDot : Return DashStyle.DashDotDot
                Case Else : Return DashStyle.Solid
            End Select
        End Function
        Private Shared Sub Fill(ByVal g As Graphics, ByVal r As RectangleF, ByVal c1 As Color, ByVal c2 As Color, ByVal t As GradientType)
            If c1 = Color.Empty OrElse c1 = Color.Transparent OrElse r.Width < 1 OrElse r.Height < 1 Then Return
            If t = GradientType.None OrElse c2 = Color.Empty Then
                Using b As New SolidBrush(c1) : g.FillRectangle(b, r) : End Using
                Return
            End If
            Dim mode = If(t = GradientType.LeftRight OrElse t = GradientType.VerticalCenter, LinearGradientMode.Horizontal,
                       If(t = GradientType.DiagonalLeft, LinearGradientMode.ForwardDiagonal, If(t = GradientType.DiagonalRight, LinearGradientMode.BackwardDiagonal, LinearGradientMode.Vertical)))
            Using b As New LinearGradientBrush(r, c1, c2, mode) : g.FillRectangle(b, r) : End Using
        End Sub
        Private Function Label(ByVal v As Double, ByVal fmt As String) As String
            If fmt = "" Then Return v.ToString("G6")
            If fmt.Contains("{") Then Return String.Format(fmt, v)
            Return v.ToString(fmt)
        End Function

        ''' <summary>Draws the whole chart into a rectangle (screen, bitmap or printer).</summary>
        Friend Sub Render(ByVal g As Graphics, ByVal bounds As Rectangle)
            mHits.Clear()
            g.SmoothingMode = If(AntiAliasing = AntiAliasing.None, SmoothingMode.None, SmoothingMode.AntiAlias)
            Dim r As RectangleF = bounds
            If BorderSkin.SkinStyle <> BorderSkinStyle.None Then
                Fill(g, r, BorderSkin.PageColor, Color.Empty, GradientType.None)
                r.Inflate(-2, -2)
                Fill(g, r, BorderSkin.FrameBackColor, BorderSkin.FrameBackGradientEndColor, GradientType.TopBottom)
                r.Inflate(-6, -6)
            End If
            Fill(g, r, BackColor, BackGradientEndColor, BackGradientType)
            If BorderLineColor <> Color.Empty AndAlso BorderLineStyle <> ChartDashStyle.NotSet Then
                Using p As New Pen(BorderLineColor, BorderLineWidth) With {.DashStyle = Dash(BorderLineStyle)}
                    g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
            End If
            r.Inflate(-4, -4)
            ' Titles, docked top or bottom
            For Each t In Titles
                If t.Text = "" Then Continue For
                Dim sz = g.MeasureString(t.Text, t.Font, CInt(Math.Max(1, r.Width)))
                Dim fmt As New StringFormat With {.Alignment = If(t.Alignment.ToString().EndsWith("Left"), StringAlignment.Near, If(t.Alignment.ToString().EndsWith("Right"), StringAlignment.Far, StringAlignment.Center))}
                Dim tr As New RectangleF(r.X, If(t.Docking = Docking.Bottom, r.Bottom - sz.Height, r.Y), r.Width, sz.Height)
                If t.Style = TextStyle.Shadow Then
                    Dim sr = tr : sr.Offset(1, 1)
                    g.DrawString(t.Text, t.Font, Brushes.Gray, sr, fmt)
                End If
                Using b As New SolidBrush(t.Color) : g.DrawString(t.Text, t.Font, b, tr, fmt) : End Using
                If t.Docking = Docking.Bottom Then r.Height -= sz.Height Else r.Y += sz.Height : r.Height -= sz.Height
            Next
            ' Legend: one entry per point for pie charts, else per series
            Dim leg = Legends.FirstOrDefault(Function(l) l.Enabled)
            If leg IsNot Nothing AndAlso Series.Count > 0 Then
                Dim entries As New List(Of Tuple(Of String, Color))
                For si = 0 To Series.Count - 1
                    Dim s = Series(si)
                    If s.Type = SeriesChartType.Pie OrElse s.Type = SeriesChartType.Doughnut Then
                        For pi = 0 To s.Points.Count - 1
                            entries.Add(Tuple.Create(If(s.Points(pi).AxisLabel <> "", s.Points(pi).AxisLabel, Label(s.Points(pi).YValues(0), s.LabelFormat)), PointColor(s, s.Points(pi), si, pi, True)))
                        Next
                    Else
                        entries.Add(Tuple.Create(s.Name, PointColor(s, New DataPoint, si, 0, False)))
                    End If
                Next
                Dim lh = leg.Font.GetHeight(g) + 2
                Dim lw = If(entries.Count = 0, 0, entries.Max(Function(en) g.MeasureString(en.Item1, leg.Font).Width)) + lh + 8
                Dim lr As New RectangleF(If(leg.Docking = LegendDocking.Left, r.X, r.Right - lw), r.Y + Math.Max(0, (r.Height - entries.Count * lh) / 2), lw, entries.Count * lh + 4)
                If leg.Docking = LegendDocking.Left Then r.X += lw + 4
                r.Width -= lw + 4
                Fill(g, lr, leg.BackColor, Color.Empty, GradientType.None)
                If leg.BorderColor <> Color.Empty Then Using p As New Pen(leg.BorderColor) : g.DrawRectangle(p, lr.X, lr.Y, lr.Width, lr.Height) : End Using
                For i = 0 To entries.Count - 1
                    Using b As New SolidBrush(entries(i).Item2) : g.FillRectangle(b, lr.X + 3, lr.Y + 3 + i * lh, lh - 4, lh - 4) : End Using
                    g.DrawString(entries(i).Item1, leg.Font, Brushes.Black, lr.X + lh + 2, lr.Y + 2 + i * lh)
                Next
            End If
            If r.Width < 10 OrElse r.Height < 10 Then Return
            ' Only the first chart area is drawn, and every series goes into it whatever its
            ' ChartArea name says. The secondary axes and Area3DStyle are never used, so all is
            ' drawn flat in 2D. Dundas lays out each area, assigns series to areas by name, and
            ' can draw in 3D.
            Dim area = If(ChartAreas.Count > 0, ChartAreas(0), New ChartArea)
            Fill(g, r, area.BackColor, area.BackGradientEndColor, area.BackGradientType)
            ' Once any pie or doughnut series exists, only the first one is drawn and every other
            ' series is left out. A doughnut is filled as a full pie with no hole, unlike Dundas,
            ' which draws doughnuts with a hole.
            Dim pies = Series.Where(Function(s) s.Type = SeriesChartType.Pie OrElse s.Type = SeriesChartType.Doughnut).ToList()
            If pies.Count > 0 Then
                DrawPie(g, r, pies(0), Series.IndexOf(pies(0)))
            Else
                DrawXY(g, r, area)
            End If
        End Sub

        Private Sub DrawPie(ByVal g As Graphics, ByVal r As RectangleF, ByVal s As Series, ByVal si As Integer)
            Dim total = s.Points.Sum(Function(p) Math.Abs(p.YValues(0)))
            If total <= 0 Then Return
            Dim d = Math.Min(r.Width, r.Height) - 8
            Dim pr As New RectangleF(r.X + (r.Width - d) / 2, r.Y + (r.Height - d) / 2, d, d)
            Dim start As Single = -90
            For i = 0 To s.Points.Count - 1
                Dim p = s.Points(i)
                Dim sweep = CSng(360 * Math.Abs(p.YValues(0)) / total)
                Using b As New SolidBrush(PointColor(s, p, si, i, True)) : g.FillPie(b, pr.X, pr.Y, pr.Width, pr.Height, start, sweep) : End Using
                g.DrawPie(Pens.White, pr.X, pr.Y, pr.Width, pr.Height, start, sweep)
                Dim mid = (start + sweep / 2) * Math.PI / 180
                Dim c As New PointF(pr.X + d / 2 + CSng(Math.Cos(mid) * d / 3), pr.Y + d / 2 + CSng(Math.Sin(mid) * d / 3))
                mHits.Add(Tuple.Create(New RectangleF(c.X - d / 8, c.Y - d / 8, d / 4, d / 4), s, i))
                If s.ShowLabelAsValue OrElse p.ShowLabelAsValue OrElse p.AxisLabel <> "" Then
                    Dim txt = If(s.ShowLabelAsValue OrElse p.ShowLabelAsValue, Label(p.YValues(0), If(p.LabelFormat <> "", p.LabelFormat, s.LabelFormat)), p.AxisLabel)
                    Dim sz = g.MeasureString(txt, Font)
                    g.DrawString(txt, Font, Brushes.Black, c.X - sz.Width / 2, c.Y - sz.Height / 2)
                End If
                start += sweep
            Next
        End Sub

        Private Sub DrawXY(ByVal g As Graphics, ByVal r As RectangleF, ByVal area As ChartArea)
            Dim all = Series.SelectMany(Function(s) s.Points).ToList()
            Dim n = Series.Select(Function(s) s.Points.Count).DefaultIfEmpty(0).Max()
            Dim ax = area.AxisX, ay = area.AxisY
            Dim lo = If(Double.IsNaN(ay.Minimum), Math.Min(0, all.Select(Function(p) p.YValues(0)).DefaultIfEmpty(0).Min()), ay.Minimum)
            Dim hi = If(Double.IsNaN(ay.Maximum), all.Select(Function(p) p.YValues(0)).DefaultIfEmpty(1).Max(), ay.Maximum)
            If hi <= lo Then hi = lo + 1
            ' a round step for about 5 grid lines
            Dim stp = Math.Pow(10, Math.Floor(Math.Log10((hi - lo) / 5)))
            If (hi - lo) / stp > 10 Then stp *= If((hi - lo) / stp > 25, 5, 2)
            If Double.IsNaN(ay.Maximum) Then hi = Math.Ceiling(hi / stp) * stp
            Dim yShow = ay.Enabled <> AxisEnabled.False AndAlso ay.LabelStyle.Enabled
            Dim yw = If(yShow, Math.Max(g.MeasureString(Label(hi, ay.LabelStyle.Format), ay.LabelStyle.Font).Width, g.MeasureString(Label(lo, ay.LabelStyle.Format), ay.LabelStyle.Font).Width) + 4, 0)
            ' x labels, maybe turned
            Dim labels = Enumerable.Range(0, n).Select(Function(i) XLabel(i)).ToList()
            Dim xf = ax.LabelStyle.Font
            Dim angle = ax.LabelStyle.FontAngle
            Dim xh = If(ax.LabelStyle.Enabled AndAlso ax.Enabled <> AxisEnabled.False AndAlso n > 0,
                        labels.Max(Function(t) If(angle = 0, g.MeasureString(t, xf).Height, Math.Abs(Math.Sin(angle * Math.PI / 180)) * g.MeasureString(t, xf).Width + xf.GetHeight(g))) + 4, 0)
            Dim pa As New RectangleF(r.X + CSng(yw), r.Y + 4, r.Width - CSng(yw) - 6, r.Height - CSng(xh) - 4)
            If pa.Width < 4 OrElse pa.Height < 4 Then Return
            Dim Y = Function(v As Double) CSng(pa.Bottom - (v - lo) / (hi - lo) * pa.Height)
            ' grid and Y labels
            Using gp As New Pen(If(ay.MajorGrid.LineColor = Color.Empty, Color.LightGray, ay.MajorGrid.LineColor)) With {.DashStyle = Dash(ay.MajorGrid.LineStyle)}
                Dim v = Math.Ceiling(lo / stp) * stp
                Do While v <= hi + stp / 1000
                    If ay.MajorGrid.Enabled Then g.DrawLine(gp, pa.Left, Y(v), pa.Right, Y(v))
                    If yShow Then
                        Dim t = Label(v, ay.LabelStyle.Format)
                        Dim sz = g.MeasureString(t, ay.LabelStyle.Font)
                        g.DrawString(t, ay.LabelStyle.Font, Brushes.Black, pa.Left - sz.Width - 2, Y(v) - sz.Height / 2)
                    End If
                    v += stp
                Loop
            End Using
            Using axp As New Pen(If(ay.LineColor = Color.Empty, Color.Black, ay.LineColor))
                g.DrawLine(axp, pa.Left, pa.Top, pa.Left, pa.Bottom)
                g.DrawLine(axp, pa.Left, Y(Math.Max(lo, 0)), pa.Right, Y(Math.Max(lo, 0)))
            End Using
            If n = 0 Then Return
            Dim slot = pa.Width / n
            ' Points sit in equal slots by their index, so XValue shows only as label text and the
            ' X axis Minimum and Maximum are ignored. By default, Dundas places points at their
            ' XValue on a scaled X axis.
            Dim X = Function(i As Integer) pa.Left + slot * (i + 0.5F)
            ' x labels
            If xh > 0 Then
                Dim every = If(ax.Interval >= 1, CInt(ax.Interval), 1)
                For i = 0 To n - 1 Step every
                    Dim st = g.Save()
                    g.TranslateTransform(X(i), pa.Bottom + 2)
                    If angle <> 0 Then
                        g.RotateTransform(-Math.Abs(angle))
                        Dim sz = g.MeasureString(labels(i), xf)
                        g.DrawString(labels(i), xf, Brushes.Black, -sz.Width, -sz.Height / 2)
                    Else
                        Dim sz = g.MeasureString(labels(i), xf)
                        g.DrawString(labels(i), xf, Brushes.Black, -sz.Width / 2, 0)
                    End If
                    g.Restore(st)
                Next
            End If
            ' the series
            Dim bars = Series.Where(Function(s) s.Type = SeriesChartType.Column OrElse s.Type = SeriesChartType.Bar OrElse s.Type = SeriesChartType.StackedColumn OrElse s.Type = SeriesChartType.StackedBar).ToList()
            For si = 0 To Series.Count - 1
                Dim s = Series(si)
                Dim pts = s.Points.Select(Function(p, i) New PointF(X(i), Y(Math.Max(lo, Math.Min(hi, p.YValues(0)))))).ToArray()
                Select Case s.Type
                    ' Bar, StackedBar and StackedColumn are all drawn as upright columns side by
                    ' side, like Column. Dundas stacks the values of stacked series on one another
                    ' and draws Bar and StackedBar horizontally.
                    Case SeriesChartType.Column, SeriesChartType.Bar, SeriesChartType.StackedColumn, SeriesChartType.StackedBar
                        Dim bi = bars.IndexOf(s)
                        Dim bw = slot * 0.7F / bars.Count
                        Dim pw = s("PixelPointWidth")
                        If IsNumeric(pw) Then bw = Math.Min(bw, CSng(pw))
                        For i = 0 To pts.Length - 1
                            Dim x0 = X(i) - bw * bars.Count / 2 + bw * bi
                            Dim base = Y(Math.Max(lo, 0))
                            Dim br As New RectangleF(x0, Math.Min(pts(i).Y, base), bw, Math.Abs(base - pts(i).Y))
                            Dim c = PointColor(s, s.Points(i), si, i, False)
                            If s("DrawingStyle").Equals("Cylinder", StringComparison.OrdinalIgnoreCase) AndAlso br.Width > 1 AndAlso br.Height > 1 Then
                                Using b As New LinearGradientBrush(br, ControlPaint.Dark(c), ControlPaint.Light(c), LinearGradientMode.Horizontal) : g.FillRectangle(b, br) : End Using
                            Else
                                Using b As New SolidBrush(c) : g.FillRectangle(b, br) : End Using
                            End If
                            If s.BorderColor <> Color.Empty Then Using p As New Pen(s.BorderColor) : g.DrawRectangle(p, br.X, br.Y, br.Width, br.Height) : End Using
                            mHits.Add(Tuple.Create(RectangleF.Inflate(br, 1, 2), s, i))
                        Next
                    ' Every area type here fills one series colour down to the baseline with
                    ' straight edges. So SplineArea is not smoothed and StackedArea is not
                    ' stacked, unlike Dundas.
                    Case SeriesChartType.Area, SeriesChartType.SplineArea, SeriesChartType.StackedArea
                        If pts.Length > 1 Then
                            Dim poly = {New PointF(pts(0).X, Y(Math.Max(lo, 0)))}.Concat(pts).Concat({New PointF(pts.Last().X, Y(Math.Max(lo, 0)))}).ToArray()
                            Using b As New SolidBrush(PointColor(s, New DataPoint, si, 0, False)) : g.FillPolygon(b, poly) : End Using
                        End If
                    Case Else
                        Using p As New Pen(PointColor(s, New DataPoint, si, 0, False), 2)
                            ' StepLine falls here and is joined with straight segments like Line.
                            ' Dundas draws it as horizontal and vertical steps between points.
                            If pts.Length > 1 Then If s.Type = SeriesChartType.Spline Then g.DrawCurve(p, pts) Else g.DrawLines(p, pts)
                        End Using
                        For i = 0 To pts.Length - 1
                            Using b As New SolidBrush(PointColor(s, s.Points(i), si, i, False)) : g.FillEllipse(b, pts(i).X - 3, pts(i).Y - 3, 6, 6) : End Using
                        Next
                End Select
                If s.Type <> SeriesChartType.Column AndAlso s.Type <> SeriesChartType.Bar Then
                    For i = 0 To pts.Length - 1 : mHits.Add(Tuple.Create(New RectangleF(pts(i).X - 5, pts(i).Y - 5, 10, 10), s, i)) : Next
                End If
                ' value labels
                For i = 0 To pts.Length - 1
                    Dim p = s.Points(i)
                    If Not (s.ShowLabelAsValue OrElse p.ShowLabelAsValue) Then Continue For
                    Dim t = Label(p.YValues(0), If(p.LabelFormat <> "", p.LabelFormat, s.LabelFormat))
                    Dim f = If(p.Font, If(s.Font, Font))
                    Dim st = g.Save()
                    g.TranslateTransform(pts(i).X, pts(i).Y - 2)
                    Dim fa = If(p.FontAngle <> 0, p.FontAngle, s.FontAngle)
                    If fa <> 0 Then g.RotateTransform(fa)
                    Dim sz = g.MeasureString(t, f)
                    g.DrawString(t, f, Brushes.Black, If(fa = 0, -sz.Width / 2, 0), -sz.Height)
                    g.Restore(st)
                Next
            Next
        End Sub
        Private Function XLabel(ByVal i As Integer) As String
            For Each s In Series
                If i < s.Points.Count Then Return If(s.Points(i).AxisLabel <> "", s.Points(i).AxisLabel, s.Points(i).XValue.ToString("G6"))
            Next
            Return ""
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
