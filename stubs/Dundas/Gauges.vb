' Stand-in for Dundas Gauge for .NET (Dundas.Gauges.WinControl): a gauge container control.
' Holds circular gauges (scales, ranges, needle pointers), linear gauges (scale and bar /
' thermometer / marker pointer) and numeric indicators, placed in percent of the control as the
' designer sets them, and draws each pointer at its value with System.Drawing. An interactive
' linear pointer follows the mouse (snapped as set) and raises PointerPositionChange.
' Frames, glass and gradients are plain properties, drawn simply.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Dundas.Gauges.WinControl
    Public Enum BackFrameShape
        Circular = 0
        Rectangular = 1
        RoundedRectangular = 2
        Rectangle = 3
        Round = 4
        CustomCircular4 = 5
    End Enum
    Public Enum BackFrameStyle
        None = 0
        Simple = 1
        Edged = 2
        Edge = 3
        Frame3D = 4
        WithoutCustomizationControls = 5
    End Enum
    Public Enum GaugeOrientation
        Auto = 0
        Vertical = 1
        Horizontal = 2
    End Enum
    Public Enum LinearPointerType
        Marker = 0
        Bar = 1
        Thermometer = 2
        BarStartToValue = 3
    End Enum
    Public Enum Placement
        Inside = 0
        Cross = 1
        Outside = 2
    End Enum
    Public Enum GaugeDashStyle
        NotSet = 0
        Solid = 1
        Dash = 2
        Dot = 3
    End Enum
    Public Enum GlassEffect
        None = 0
        Simple = 1
    End Enum
    Public Enum GradientType
        None = 0
        LeftRight = 1
        TopBottom = 2
        DiagonalLeft = 3
        DiagonalRight = 4
        Center = 5
    End Enum

    ''' <summary>A part of a gauge; knows its parent so a change redraws the container.</summary>
    Public MustInherit Class GaugeElement
        Public Property Name As String = ""
        Friend ParentElement As GaugeElement
        Friend Container As GaugeContainer
        Friend Sub Changed()
            Dim e = Me
            Do While e.ParentElement IsNot Nothing : e = e.ParentElement : Loop
            If e.Container IsNot Nothing Then e.Container.Invalidate()
        End Sub
    End Class
    Public Class GaugeCollection(Of T As GaugeElement)
        Inherits Collection(Of T)
        Private ReadOnly mParent As GaugeElement
        Friend Sub New(ByVal parent As GaugeElement)
            mParent = parent
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each x As T In Items
                    If String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase) Then Return x
                Next
                Throw New ArgumentException("No element named '" & name & "'.")
            End Get
        End Property
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.ParentElement = mParent
            MyBase.InsertItem(index, item)
            item.Changed()
        End Sub
    End Class

    ''' <summary>A point or size in percent of the parent (a class, so .X = ... works on it).</summary>
    Public Class GaugePoint
        Public Property X As Single
        Public Property Y As Single
    End Class
    Public Class GaugeSize
        Public Property Width As Single = 100
        Public Property Height As Single = 100
    End Class

    Public Class BackFrame
        Public Property FrameShape As BackFrameShape
        Public Property FrameStyle As BackFrameStyle = BackFrameStyle.Simple
        Public Property BackColor As Color = Color.Empty
        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property FrameColor As Color = Color.Gray
        Public Property FrameGradientEndColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderStyle As GaugeDashStyle
        Public Property GlassEffect As GlassEffect
    End Class

    Public Class InputValue
        Inherits GaugeElement
    End Class

    Public MustInherit Class GaugeScale
        Inherits GaugeElement
        Private mMin As Double = 0, mMax As Double = 100
        Public Property Minimum As Double
            Get
                Return mMin
            End Get
            Set(ByVal v As Double)
                mMin = v : Changed()
            End Set
        End Property
        Public Property Maximum As Double
            Get
                Return mMax
            End Get
            Set(ByVal v As Double)
                mMax = v : Changed()
            End Set
        End Property
        Public Property Width As Single = 5
        Public Property FillColor As Color = Color.DimGray
        Public Property FillGradientEndColor As Color = Color.Empty
        Public Property FillGradientType As GradientType
        Public Property ShadowOffset As Single
        Public Property BorderWidth As Integer
        Public Property BorderStyle As GaugeDashStyle
        Public Property BorderColor As Color = Color.Empty
        Friend Function Fraction(ByVal v As Double) As Double
            If mMax = mMin Then Return 0
            Return Math.Max(0, Math.Min(1, (v - mMin) / (mMax - mMin)))
        End Function
    End Class
    Public Class CircularScale
        Inherits GaugeScale
        Public Property Radius As Single = 37
        Public Property StartAngle As Single = 20
        Public Property SweepAngle As Single = 320
    End Class
    Public Class LinearScale
        Inherits GaugeScale
        Public Property TickMarksOnTop As Boolean
    End Class

    Public MustInherit Class GaugePointer
        Inherits GaugeElement
        Private mValue As Double
        Public Property Value As Double
            Get
                Return mValue
            End Get
            Set(ByVal v As Double)
                mValue = v : Changed()
            End Set
        End Property
    End Class
    Public Class CircularPointer
        Inherits GaugePointer
    End Class
    Public Class LinearPointer
        Inherits GaugePointer
        Public Property Type As LinearPointerType = LinearPointerType.Marker
        Public Property Placement As Placement
        Public Property ThermometerBackColor As Color = Color.Empty
        Public Property ThermometerBackGradientEndColor As Color = Color.Empty
        Public Property Interactive As Boolean
        Public Property SnappingEnabled As Boolean
        Public Property SnappingInterval As Double
    End Class
    Public Class CircularRange
        Inherits GaugeElement
        Public Property StartWidth As Single = 10
        Public Property EndWidth As Single = 10
        ''' <summary>NaN: the last fifth of the scale.</summary>
        Public Property StartValue As Double = Double.NaN
        Public Property EndValue As Double = Double.NaN
    End Class

    Public MustInherit Class GaugeBase
        Inherits GaugeElement
        Public ReadOnly Property BackFrame As New BackFrame
        Public ReadOnly Property Location As New GaugePoint
        Public ReadOnly Property Size As New GaugeSize
        Public Property ToolTip As String = ""
    End Class
    Public Class CircularGauge
        Inherits GaugeBase
        Public ReadOnly Property PivotPoint As New GaugePoint With {.X = 50, .Y = 50}
        Public ReadOnly Property Pointers As GaugeCollection(Of CircularPointer)
        Public ReadOnly Property Ranges As GaugeCollection(Of CircularRange)
        Public ReadOnly Property Scales As GaugeCollection(Of CircularScale)
        Public Sub New()
            Pointers = New GaugeCollection(Of CircularPointer)(Me)
            Ranges = New GaugeCollection(Of CircularRange)(Me)
            Scales = New GaugeCollection(Of CircularScale)(Me)
        End Sub
    End Class
    Public Class LinearGauge
        Inherits GaugeBase
        Public Property Orientation As GaugeOrientation
        Public ReadOnly Property Pointers As GaugeCollection(Of LinearPointer)
        Public ReadOnly Property Scales As GaugeCollection(Of LinearScale)
        Public Sub New()
            Pointers = New GaugeCollection(Of LinearPointer)(Me)
            Scales = New GaugeCollection(Of LinearScale)(Me)
        End Sub
    End Class
    Public Class NumericIndicator
        Inherits GaugeElement
        Private mValue As Double
        Public ReadOnly Property Location As New GaugePoint
        Public ReadOnly Property Size As New GaugeSize
        ''' <summary>
        ''' LedDimColor is stored but never drawn: OnPaint shows the value as plain bold monospaced
        ''' lime text on a black rectangle, whereas Dundas draws segmented LED digits and uses this
        ''' color for their unlit segments.
        ''' </summary>
        Public Property LedDimColor As Color = Color.Empty
        ''' <summary>"CircularGauges.Name" places it inside that gauge; else in the container.</summary>
        Public Property Parent As String = ""
        Public Property Decimals As Integer = 2
        Public Property Value As Double
            Get
                Return mValue
            End Get
            Set(ByVal v As Double)
                mValue = v : Changed()
            End Set
        End Property
    End Class

    Public Class PointerPositionChangeArg
        Inherits EventArgs
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Pointer As GaugePointer
        Public Sub New(ByVal pointer As GaugePointer, ByVal value As Double)
            Me.Pointer = pointer : Me.Value = value
        End Sub
    End Class

    Public Class GaugeContainer
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly mRoot As New InputValue
        Private mDrag As Tuple(Of LinearGauge, LinearPointer)
        Public ReadOnly Property BackFrame As New BackFrame With {.FrameStyle = BackFrameStyle.None}
        Public ReadOnly Property CircularGauges As GaugeCollection(Of CircularGauge)
        Public ReadOnly Property LinearGauges As GaugeCollection(Of LinearGauge)
        Public ReadOnly Property NumericIndicators As GaugeCollection(Of NumericIndicator)
        Public ReadOnly Property Values As GaugeCollection(Of InputValue)
        Public Property AutoLayout As Boolean = True
        Public Property InternalBackgroundPaint As Boolean = True
        Public Event PointerPositionChange As EventHandler(Of PointerPositionChangeArg)

        Public Sub New()
            mRoot.Container = Me
            CircularGauges = New GaugeCollection(Of CircularGauge)(mRoot)
            LinearGauges = New GaugeCollection(Of LinearGauge)(mRoot)
            NumericIndicators = New GaugeCollection(Of NumericIndicator)(mRoot)
            Values = New GaugeCollection(Of InputValue)(mRoot)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Shared Function Place(ByVal outer As RectangleF, ByVal loc As GaugePoint, ByVal size As GaugeSize) As RectangleF
            Return New RectangleF(outer.X + outer.Width * loc.X / 100, outer.Y + outer.Height * loc.Y / 100, outer.Width * size.Width / 100, outer.Height * size.Height / 100)
        End Function
        Private Shared Function Vertical(ByVal g As LinearGauge, ByVal r As RectangleF) As Boolean
            Return If(g.Orientation = GaugeOrientation.Auto, r.Height >= r.Width, g.Orientation = GaugeOrientation.Vertical)
        End Function
        ''' <summary>The track of a linear gauge's scale.</summary>
        Private Function Track(ByVal g As LinearGauge, ByVal r As RectangleF) As RectangleF
            Dim v = Vertical(g, r)
            Dim thick = Math.Max(6, If(v, r.Width, r.Height) * 0.25F)
            If v Then Return New RectangleF(r.X + (r.Width - thick) / 2, r.Y + r.Height * 0.06F, thick, r.Height * 0.88F)
            Return New RectangleF(r.X + r.Width * 0.06F, r.Y + (r.Height - thick) / 2, r.Width * 0.88F, thick)
        End Function
        Private Shared Sub Frame(ByVal gr As Graphics, ByVal bf As BackFrame, ByVal r As RectangleF, ByVal round As Boolean)
            If bf.FrameStyle = BackFrameStyle.None OrElse r.Width < 2 OrElse r.Height < 2 Then Return
            Using b As New SolidBrush(If(bf.FrameColor = Color.Empty, Color.Gray, bf.FrameColor)), bb As New SolidBrush(If(bf.BackColor = Color.Empty, Color.WhiteSmoke, bf.BackColor))
                Dim inner = RectangleF.Inflate(r, -Math.Min(r.Width, r.Height) * 0.04F, -Math.Min(r.Width, r.Height) * 0.04F)
                If round Then gr.FillEllipse(b, r) : gr.FillEllipse(bb, inner) Else gr.FillRectangle(b, r) : gr.FillRectangle(bb, inner)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim gr = e.Graphics
            gr.SmoothingMode = SmoothingMode.AntiAlias
            Dim all As RectangleF = ClientRectangle
            all.Width -= 1 : all.Height -= 1
            Frame(gr, BackFrame, all, BackFrame.FrameShape = BackFrameShape.Circular)
            For Each cg In CircularGauges
                Dim r = Place(all, cg.Location, cg.Size)
                Dim d = Math.Min(r.Width, r.Height)
                r = New RectangleF(r.X + (r.Width - d) / 2, r.Y + (r.Height - d) / 2, d, d)
                Frame(gr, cg.BackFrame, r, cg.BackFrame.FrameShape <> BackFrameShape.Rectangular AndAlso cg.BackFrame.FrameShape <> BackFrameShape.Rectangle)
                Dim c As New PointF(r.X + d * cg.PivotPoint.X / 100, r.Y + d * cg.PivotPoint.Y / 100)
                For Each sc In cg.Scales
                    Dim rad = d * sc.Radius / 100
                    Dim arc As New RectangleF(c.X - rad, c.Y - rad, rad * 2, rad * 2)
                    ' Dundas measures angles from 6 o'clock clockwise; GDI+ from 3 o'clock
                    Dim a0 = sc.StartAngle + 90
                    For Each rg In cg.Ranges
                        Dim f0 = sc.Fraction(If(Double.IsNaN(rg.StartValue), sc.Minimum + (sc.Maximum - sc.Minimum) * 0.8, rg.StartValue))
                        Dim f1 = sc.Fraction(If(Double.IsNaN(rg.EndValue), sc.Maximum, rg.EndValue))
                        Using p As New Pen(Color.FromArgb(180, Color.Red), Math.Max(1, d * (rg.StartWidth + rg.EndWidth) / 200))
                            If f1 > f0 Then gr.DrawArc(p, RectangleF.Inflate(arc, -d * 0.06F, -d * 0.06F), CSng(a0 + sc.SweepAngle * f0), CSng(sc.SweepAngle * (f1 - f0)))
                        End Using
                    Next
                    Using p As New Pen(If(sc.FillColor = Color.Empty, Color.DimGray, sc.FillColor), Math.Max(1, d * sc.Width / 200))
                        gr.DrawArc(p, arc, a0, sc.SweepAngle)
                    End Using
                    Dim f = New Font(Font.FontFamily, Math.Max(5, d / 18))
                    For i = 0 To 5
                        Dim ang = (a0 + sc.SweepAngle * i / 5) * Math.PI / 180
                        Dim tp As New PointF(c.X + CSng(Math.Cos(ang) * rad * 0.78), c.Y + CSng(Math.Sin(ang) * rad * 0.78))
                        Dim t = (sc.Minimum + (sc.Maximum - sc.Minimum) * i / 5).ToString("0.##")
                        Dim sz = gr.MeasureString(t, f)
                        gr.DrawString(t, f, Brushes.Black, tp.X - sz.Width / 2, tp.Y - sz.Height / 2)
                        gr.DrawLine(Pens.Black, c.X + CSng(Math.Cos(ang) * rad * 0.92), c.Y + CSng(Math.Sin(ang) * rad * 0.92), c.X + CSng(Math.Cos(ang) * rad * 1.04), c.Y + CSng(Math.Sin(ang) * rad * 1.04))
                    Next
                    f.Dispose()
                    For Each pt In cg.Pointers
                        Dim ang = (a0 + sc.SweepAngle * sc.Fraction(pt.Value)) * Math.PI / 180
                        Using p As New Pen(Color.OrangeRed, Math.Max(2, d / 40)) With {.EndCap = LineCap.Triangle}
                            gr.DrawLine(p, c, New PointF(c.X + CSng(Math.Cos(ang) * rad * 0.95), c.Y + CSng(Math.Sin(ang) * rad * 0.95)))
                        End Using
                        gr.FillEllipse(Brushes.DimGray, c.X - d / 20, c.Y - d / 20, d / 10, d / 10)
                    Next
                    Exit For   ' pointers follow the first scale
                Next
            Next
            For Each lg In LinearGauges
                Dim r = Place(all, lg.Location, lg.Size)
                Frame(gr, lg.BackFrame, r, False)
                Dim sc = lg.Scales.FirstOrDefault()
                If sc Is Nothing Then Continue For
                Dim tr = Track(lg, r), v = Vertical(lg, r)
                Using b As New SolidBrush(If(lg.Pointers.Any(Function(p) p.ThermometerBackColor <> Color.Empty), lg.Pointers.First().ThermometerBackColor, Color.Gainsboro))
                    gr.FillRectangle(b, tr)
                End Using
                gr.DrawRectangle(Pens.Gray, tr.X, tr.Y, tr.Width, tr.Height)
                Dim f = New Font(Font.FontFamily, Math.Max(5, Math.Min(r.Width, r.Height) / 10))
                For i = 0 To 4
                    Dim t = (sc.Minimum + (sc.Maximum - sc.Minimum) * i / 4).ToString("0.##")
                    Dim sz = gr.MeasureString(t, f)
                    If v Then
                        Dim yy = tr.Bottom - tr.Height * i / 4
                        gr.DrawLine(Pens.Black, tr.Right, yy, tr.Right + 3, yy)
                        gr.DrawString(t, f, Brushes.Black, Math.Min(tr.Right + 4, r.Right - sz.Width), yy - sz.Height / 2)
                    Else
                        Dim xx = tr.Left + tr.Width * i / 4
                        gr.DrawLine(Pens.Black, xx, tr.Bottom, xx, tr.Bottom + 3)
                        gr.DrawString(t, f, Brushes.Black, xx - sz.Width / 2, Math.Min(tr.Bottom + 4, r.Bottom - sz.Height))
                    End If
                Next
                f.Dispose()
                For Each pt In lg.Pointers
                    Dim fr = CSng(sc.Fraction(pt.Value))
                    If pt.Type = LinearPointerType.Marker Then
                        Dim tri = If(v, {New PointF(tr.Left - 8, tr.Bottom - tr.Height * fr - 6), New PointF(tr.Left, tr.Bottom - tr.Height * fr), New PointF(tr.Left - 8, tr.Bottom - tr.Height * fr + 6)},
                                        {New PointF(tr.Left + tr.Width * fr - 6, tr.Top - 8), New PointF(tr.Left + tr.Width * fr, tr.Top), New PointF(tr.Left + tr.Width * fr + 6, tr.Top - 8)})
                        gr.FillPolygon(Brushes.OrangeRed, tri)
                    Else
                        Dim bar = If(v, New RectangleF(tr.X + 1, tr.Bottom - tr.Height * fr, tr.Width - 2, tr.Height * fr), New RectangleF(tr.X, tr.Y + 1, tr.Width * fr, tr.Height - 2))
                        gr.FillRectangle(Brushes.OrangeRed, bar)
                    End If
                Next
            Next
            For Each ni In NumericIndicators
                Dim outer = all
                If ni.Parent.StartsWith("CircularGauges.", StringComparison.OrdinalIgnoreCase) Then
                    Dim cg = CircularGauges.FirstOrDefault(Function(x) x.Name.Equals(ni.Parent.Substring(15), StringComparison.OrdinalIgnoreCase))
                    If cg IsNot Nothing Then
                        outer = Place(all, cg.Location, cg.Size)
                        Dim d = Math.Min(outer.Width, outer.Height)
                        outer = New RectangleF(outer.X + (outer.Width - d) / 2, outer.Y + (outer.Height - d) / 2, d, d)
                    End If
                End If
                Dim r = Place(outer, ni.Location, ni.Size)
                gr.FillRectangle(Brushes.Black, r)
                Using f As New Font(FontFamily.GenericMonospace, Math.Max(5, r.Height * 0.6F), FontStyle.Bold, GraphicsUnit.Pixel)
                    Dim t = ni.Value.ToString("F" & ni.Decimals)
                    Dim sz = gr.MeasureString(t, f)
                    gr.DrawString(t, f, Brushes.Lime, r.Right - sz.Width, r.Y + (r.Height - sz.Height) / 2)
                End Using
            Next
        End Sub

        ''' <summary>An interactive linear pointer under the mouse, if any.</summary>
        Private Function PointerAt(ByVal p As Point) As Tuple(Of LinearGauge, LinearPointer)
            Dim all As RectangleF = ClientRectangle
            For Each lg In LinearGauges
                Dim r = Place(all, lg.Location, lg.Size)
                Dim pt = lg.Pointers.FirstOrDefault(Function(x) x.Interactive)
                If pt IsNot Nothing AndAlso r.Contains(p) Then Return Tuple.Create(lg, pt)
            Next
            Return Nothing
        End Function
        Private Sub DragTo(ByVal p As Point)
            Dim lg = mDrag.Item1, pt = mDrag.Item2, sc = lg.Scales.FirstOrDefault()
            If sc Is Nothing Then Return
            Dim r = Place(ClientRectangle, lg.Location, lg.Size)
            Dim tr = Track(lg, r)
            Dim fr = If(Vertical(lg, r), (tr.Bottom - p.Y) / tr.Height, (p.X - tr.Left) / tr.Width)
            Dim v = sc.Minimum + (sc.Maximum - sc.Minimum) * Math.Max(0, Math.Min(1, fr))
            If pt.SnappingEnabled AndAlso pt.SnappingInterval > 0 Then v = Math.Round(v / pt.SnappingInterval) * pt.SnappingInterval
            If v <> pt.Value Then
                pt.Value = v
                RaiseEvent PointerPositionChange(Me, New PointerPositionChangeArg(pt, v))
            End If
        End Sub
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            mDrag = PointerAt(e.Location)
            If mDrag IsNot Nothing Then DragTo(e.Location)
            MyBase.OnMouseDown(e)
        End Sub
        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            If mDrag IsNot Nothing AndAlso e.Button = MouseButtons.Left Then DragTo(e.Location)
            MyBase.OnMouseMove(e)
        End Sub
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            mDrag = Nothing
            MyBase.OnMouseUp(e)
        End Sub
    End Class
End Namespace
