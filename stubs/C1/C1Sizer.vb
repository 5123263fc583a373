' Stand-in for ComponentOne C1Sizer (C1.Win.C1Sizer). C1Sizer is a plain container panel (its
' GridDefinition layout string is kept, children are laid out by their own Dock/Anchor).
' C1SizerLight is the component that keeps a form's design proportions: after SetAutoResize(form,
' True) it records every control's bounds (and font) when the designer ends initialisation, and
' on each resize of the form scales them by the form's new client size against the designed one.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace C1.Win.C1Sizer

    Public Class C1Sizer
        Inherits Panel
        Implements ISupportInitialize
        Public Property GridDefinition As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1SizerLight
        Inherits Component
        Implements ISupportInitialize

        Private Class Design
            Public Bounds As Rectangle
            Public Font As Font
        End Class

        Private ReadOnly mTargets As New List(Of Control)
        Private ReadOnly mDesign As New Dictionary(Of Control, Design)
        Private ReadOnly mSize As New Dictionary(Of Control, Size)
        Private mInInit, mBusy As Boolean

        ''' <summary>Scale fonts with the form as well (C1's default).</summary>
        Public Property ResizeFonts As Boolean = True

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetAutoResize(ByVal ctl As Control, ByVal value As Boolean)
            If value Then
                If mTargets.Contains(ctl) Then Return
                mTargets.Add(ctl)
                AddHandler ctl.Resize, AddressOf TargetResized
                If Not mInInit Then Record(ctl)
            ElseIf mTargets.Remove(ctl) Then
                RemoveHandler ctl.Resize, AddressOf TargetResized
                mSize.Remove(ctl)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInInit = False
            For Each t In mTargets
                ' the design proportions are kept here: Mono's font-based autoscale (AutoScaleBaseSize
                ' and AutoScaleMode.Font alike) would scale the controls a second time (its font
                ' measures differ from the designer's 5x13 and 6x13 bases)
                If TypeOf t Is Form Then DirectCast(t, Form).AutoScaleMode = AutoScaleMode.None
                Record(t)
            Next
        End Sub

        ''' <summary>Keeps the designed client size of the target and the bounds and font of every
        ''' control inside it.</summary>
        Private Sub Record(ByVal target As Control)
            mSize(target) = target.ClientSize
            Dim stack As New Stack(Of Control)(target.Controls.Cast(Of Control)())
            While stack.Count > 0
                Dim c = stack.Pop()
                mDesign(c) = New Design With {.Bounds = c.Bounds, .Font = c.Font}
                For Each k As Control In c.Controls
                    stack.Push(k)
                Next
            End While
        End Sub

        Private Sub TargetResized(ByVal sender As Object, ByVal e As EventArgs)
            Dim target = DirectCast(sender, Control)
            Dim d As Size
            If mBusy OrElse mInInit OrElse Not mSize.TryGetValue(target, d) OrElse d.Width = 0 OrElse d.Height = 0 Then Return
            Dim cs = target.ClientSize
            If cs.Width = 0 OrElse cs.Height = 0 Then Return ' minimized
            Dim fx = cs.Width / d.Width, fy = cs.Height / d.Height
            mBusy = True
            target.SuspendLayout()
            Try
                Scale(target, fx, fy, Math.Min(fx, fy))
            Finally
                target.ResumeLayout(True)
                mBusy = False
            End Try
        End Sub

        Private Sub Scale(ByVal parent As Control, ByVal fx As Double, ByVal fy As Double, ByVal ff As Double)
            For Each c As Control In parent.Controls
                Dim d As Design = Nothing
                If Not mDesign.TryGetValue(c, d) Then Continue For
                If c.Dock = DockStyle.None Then
                    c.SetBounds(CInt(d.Bounds.X * fx), CInt(d.Bounds.Y * fy), CInt(d.Bounds.Width * fx), CInt(d.Bounds.Height * fy))
                End If
                If ResizeFonts AndAlso d.Font IsNot Nothing AndAlso Math.Abs(c.Font.Size - d.Font.Size * ff) > 0.1 Then
                    c.Font = New Font(d.Font.FontFamily, CSng(Math.Max(1.0, d.Font.Size * ff)), d.Font.Style, d.Font.Unit)
                End If
                Scale(c, fx, fy, ff)
            Next
        End Sub
    End Class

End Namespace
