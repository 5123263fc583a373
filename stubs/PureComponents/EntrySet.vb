' Stand-in for PureComponents EntrySet (PureComponents.EntrySet and .Controls): Label and GroupBox
' are the WinForms ones that take their font and fill from the Style the designer sets (a fade
' from the back colour to FadeColor, and a flat or dotted border for the label).
' Licensing.RunTimeLicenseKey only keeps what is set.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace PureComponents.EntrySet

    Public Class Licensing
        Public Shared Property RunTimeLicenseKey As String
    End Class

    Public Enum BorderStyle
        Flat
        LightDot
    End Enum
    Public Enum FillStyle
        Gradient
        DiagonalGradient
        VerticalGradient
    End Enum
    Public Enum Shape
        Square
        Round_Both
    End Enum

End Namespace

Namespace PureComponents.EntrySet.Controls

    Public Class LabelStyle
        Public Property BorderStyle As Global.PureComponents.EntrySet.BorderStyle
        Public Property FadeColor As Color
        Public Property FillStyle As Global.PureComponents.EntrySet.FillStyle
        Public Property Font As Font
        Public Property Shape As Global.PureComponents.EntrySet.Shape
    End Class

    Public Class GroupBoxHeaderStyle
    End Class

    Public Class GroupBoxStyle
        Public Property BackColor As Color
        Public Property FillStyle As Global.PureComponents.EntrySet.FillStyle
        Public Property Font As Font
        Public Property HeaderStyle As GroupBoxHeaderStyle
    End Class

    Friend Module Painter
        Public Sub Fade(ByVal g As Graphics, ByVal r As Rectangle, ByVal back As Color, ByVal fade As Color, ByVal style As Global.PureComponents.EntrySet.FillStyle)
            If r.Width <= 0 OrElse r.Height <= 0 OrElse fade.IsEmpty Then Return
            If back.A < 255 Then back = Color.White
            Dim angle = If(style = Global.PureComponents.EntrySet.FillStyle.VerticalGradient, 90.0F, If(style = Global.PureComponents.EntrySet.FillStyle.DiagonalGradient, 45.0F, 0.0F))
            Using b As New LinearGradientBrush(r, back, fade, angle)
                g.FillRectangle(b, r)
            End Using
        End Sub
    End Module

    Public Class Label
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize
        Private mStyle As New LabelStyle
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Style As LabelStyle
            Get
                Return mStyle
            End Get
            Set(ByVal v As LabelStyle)
                mStyle = If(v, New LabelStyle)
                If mStyle.Font IsNot Nothing Then Font = mStyle.Font
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Fade(e.Graphics, ClientRectangle, BackColor, mStyle.FadeColor, mStyle.FillStyle)
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(If(mStyle.BorderStyle = Global.PureComponents.EntrySet.BorderStyle.Flat, SystemColors.ControlDark, SystemColors.ControlLight))
                If mStyle.BorderStyle = Global.PureComponents.EntrySet.BorderStyle.LightDot Then p.DashStyle = DashStyle.Dot
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub
    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.GroupBox
        Private mStyle As New GroupBoxStyle
        Public Property Style As GroupBoxStyle
            Get
                Return mStyle
            End Get
            Set(ByVal v As GroupBoxStyle)
                mStyle = If(v, New GroupBoxStyle)
                If mStyle.Font IsNot Nothing Then Font = mStyle.Font
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Fade(e.Graphics, ClientRectangle, Color.White, mStyle.BackColor, mStyle.FillStyle)
        End Sub
    End Class

End Namespace
