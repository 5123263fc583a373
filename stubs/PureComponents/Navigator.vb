' Stand-in for PureComponents Navigator (PureComponents.Navigator): an owner-drawn WinForms
' control showing its Groups as header bars, one under the other; the expanded group shows its
' Nodes under its header. A click on a header (or Group.Select()) expands that group and raises
' AfterGroupExpand(oGroup); a click on a node selects it and raises NodeMouseClick(e, oNode).
' Colours and fonts come from the group's GroupStyle (UseDefaultStyle False) or the navigator's
' DefaultGroupStyle; the header height is GroupSize in pixels. Licensing.RunTimeLicenseKey only
' keeps what is set.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace PureComponents.Navigator

    Public Class Licensing
        Public Shared Property RunTimeLicenseKey As String
    End Class

    Public Enum NavigatorTheme
        XP
        Office2003
        Messager
    End Enum
    ''' <summary>Group header height in pixels.</summary>
    Public Enum GroupSize
        Small = 24
        Medium = 28
        Large = 32
        Size34 = 34
    End Enum
    Public Enum LineStyle
        Dot
        Dots
        Dotted
    End Enum
    Public Enum NodeStyleSource
        [None]
        [Default]
        Default_
        Group
        Node
        Parent
        Style
    End Enum
    Public Enum ContextMenuSource
        Group
    End Enum

    Public Class NodeStyle
        Public Property Font As Font
        Public Property SelectedBackColor As Color
        Public Property SelectedBorderColor As Color
    End Class

    Public Class TreeStyle
        Public Property AutoCollapse As Boolean
        Public Property BackColor As Color
        Public Property HighlightSelectedPath As Boolean
        Public Property LineColor As Color
        Public Property LineStyle As LineStyle
        Public Property NodeStyle As NodeStyle
        Public Property Parent As Object
        Public Property ShowPlusMinus As Boolean
    End Class

    Public Class GroupStyle
        Public Property BackColor As Color
        Public Property BackFadeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property HoverBackColor As Color
        Public Property HoverBackFadeColor As Color
        Public Property HoverForeColor As Color
        Public Property IconBackColor As Color
        Public Property IconBackFadeColor As Color
        Public Property IconHoverBackColor As Color
        Public Property IconHoverBackFadeColor As Color
        Public Property IconSelectedBackColor As Color
        Public Property IconSelectedBackFadeColor As Color
        Public Property Parent As Object
        Public Property SelectedBackColor As Color
        Public Property SelectedBackFadeColor As Color
        Public Property SelectedForeColor As Color
        Public Property TreeStyle As TreeStyle
    End Class

    Public Class NavigatorStyle
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property DefaultGroupStyle As GroupStyle
        Public Property GroupSize As GroupSize = GroupSize.Medium
        Public Property Parent As Object
    End Class

    Public Class NodeBackgroundStyle
    End Class

    Public Class Node
        Inherits Component
        Private mText As String, mNav As Navigator
        Public Property Group As Group
        Public Property _Navigator As Navigator
        Public Property Navigator As Navigator
            Get
                Return mNav
            End Get
            Set(ByVal v As Navigator)
                mNav = v
            End Set
        End Property
        Public Property _Order As Integer
        Public Property Parent As Node
        Public Property BackgroundStyle As NodeBackgroundStyle
        Public Property NodeStyleSource As NodeStyleSource
        Public Property ContextMenuSource As ContextMenuSource
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal v As String)
                mText = v : If Navigator IsNot Nothing Then Navigator.Invalidate()
            End Set
        End Property
    End Class

    Public Class NodeCollection
        Inherits Collection(Of Node)
        Private ReadOnly mGroup As Group
        Friend Sub New(ByVal g As Group)
            mGroup = g
        End Sub
        Public Sub AddRange(ByVal nodes As Node())
            For Each n In nodes
                Add(n)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Node)
            item.Group = mGroup
            MyBase.InsertItem(index, item)
            If mGroup.Navigator IsNot Nothing Then mGroup.Navigator.Invalidate()
        End Sub
    End Class

    Public Class Group
        Inherits Component
        Private mText As String
        Public ReadOnly Property Nodes As NodeCollection
        Public Property Navigator As Navigator
        Public Property GroupStyle As New GroupStyle
        Public Property UseDefaultStyle As Boolean = True
        Public Property ContextMenuSource As ContextMenuSource
        Public Sub New()
            Nodes = New NodeCollection(Me)
        End Sub
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal v As String)
                mText = v : If Navigator IsNot Nothing Then Navigator.Invalidate()
            End Set
        End Property
        ''' <summary>Expands this group in its navigator (AfterGroupExpand follows).</summary>
        Public Sub [Select]()
            If Navigator IsNot Nothing Then Navigator.ExpandGroup(Me)
        End Sub
    End Class

    Public Class GroupCollection
        Inherits Collection(Of Group)
        Private ReadOnly mNav As Navigator
        Friend Sub New(ByVal nav As Navigator)
            mNav = nav
        End Sub
        Public Sub AddRange(ByVal groups As Group())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Group)
            item.Navigator = mNav
            MyBase.InsertItem(index, item)
            mNav.Invalidate()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            mNav.Forget(Me(index))
            MyBase.RemoveItem(index)
            mNav.Invalidate()
        End Sub
    End Class

    Public Class Navigator
        Inherits Control

        Private mExpanded As Group
        Private mSelected As Node
        Public ReadOnly Property Groups As GroupCollection
        Public Property Style As New NavigatorStyle
        Public Property Theme As NavigatorTheme

        Public Event AfterGroupExpand(ByVal oGroup As Group)
        Public Event NodeMouseClick(ByVal e As EventArgs, ByVal oNode As Node)

        Public Sub New()
            Groups = New GroupCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Friend Sub ExpandGroup(ByVal g As Group)
            If g Is mExpanded Then Return
            mExpanded = g : mSelected = Nothing
            Invalidate()
            RaiseEvent AfterGroupExpand(g)
        End Sub

        Friend Sub Forget(ByVal g As Group)
            If g Is mExpanded Then mExpanded = Nothing
        End Sub

        ' ---- layout: a header per group, the expanded group's nodes under its header

        Private Function Effective(ByVal g As Group) As GroupStyle
            Dim d = If(Style, New NavigatorStyle).DefaultGroupStyle
            If g.UseDefaultStyle AndAlso d IsNot Nothing Then Return d
            Return If(g.GroupStyle, If(d, New GroupStyle))
        End Function

        Private Shared Function Pick(ByVal ParamArray colors As Color()) As Color
            For Each c In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        Private Function HeaderHeight() As Integer
            Return CInt(If(Style, New NavigatorStyle).GroupSize)
        End Function

        Private Function NodeFont(ByVal gs As GroupStyle) As Font
            If gs.TreeStyle IsNot Nothing AndAlso gs.TreeStyle.NodeStyle IsNot Nothing AndAlso gs.TreeStyle.NodeStyle.Font IsNot Nothing Then Return gs.TreeStyle.NodeStyle.Font
            Return Font
        End Function

        ''' <summary>Walks the layout; the callback gets each group or node with its rectangle.</summary>
        Private Sub Walk(ByVal visit As Action(Of Group, Node, Rectangle))
            Dim y = 0, hh = HeaderHeight()
            For Each g In Groups
                visit(g, Nothing, New Rectangle(0, y, Width, hh))
                y += hh
                If g Is mExpanded Then
                    Dim nh = NodeFont(Effective(g)).Height + 8
                    For Each n In g.Nodes
                        visit(g, n, New Rectangle(0, y, Width, nh))
                        y += nh
                    Next
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim gr = e.Graphics
            Walk(Sub(g, n, r)
                     Dim gs = Effective(g), dflt = If(Style.DefaultGroupStyle, New GroupStyle)
                     If n Is Nothing Then
                         Dim sel = g Is mExpanded
                         Dim back = Pick(If(sel, gs.SelectedBackColor, gs.BackColor), gs.BackColor, dflt.BackColor, SystemColors.ControlDark)
                         Dim fade = Pick(If(sel, gs.SelectedBackFadeColor, gs.BackFadeColor), back)
                         Using b As New LinearGradientBrush(r, back, fade, 90.0F)
                             gr.FillRectangle(b, r)
                         End Using
                         gr.DrawLine(SystemPens.ControlDark, r.Left, r.Bottom - 1, r.Right, r.Bottom - 1)
                         Dim fore = Pick(If(sel, gs.SelectedForeColor, gs.ForeColor), gs.ForeColor, dflt.ForeColor, SystemColors.ControlText)
                         TextRenderer.DrawText(gr, g.Text, If(gs.Font, If(dflt.Font, Font)), Rectangle.Inflate(r, -6, 0), fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                     Else
                         Dim ts = If(gs.TreeStyle, If(dflt.TreeStyle, New TreeStyle))
                         Dim ns = If(ts.NodeStyle, New NodeStyle)
                         Using b As New SolidBrush(Pick(ts.BackColor, BackColor))
                             gr.FillRectangle(b, r)
                         End Using
                         Dim box = Rectangle.Inflate(r, -4, -2)
                         If n Is mSelected Then
                             Using b As New SolidBrush(Pick(ns.SelectedBackColor, SystemColors.Highlight)), p As New Pen(Pick(ns.SelectedBorderColor, SystemColors.Highlight))
                                 gr.FillRectangle(b, box) : gr.DrawRectangle(p, box)
                             End Using
                         End If
                         TextRenderer.DrawText(gr, n.Text, NodeFont(gs), Rectangle.Inflate(box, -12, 0), ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                     End If
                 End Sub)
            Using p As New Pen(Pick(Style.BorderColor, SystemColors.ControlDark))
                gr.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim hitGroup As Group = Nothing, hitNode As Node = Nothing
            Walk(Sub(g, n, r)
                     If r.Contains(e.Location) Then hitGroup = g : hitNode = n
                 End Sub)
            If hitGroup Is Nothing Then Return
            If hitNode Is Nothing Then
                ExpandGroup(hitGroup)
            Else
                mSelected = hitNode : Invalidate()
                RaiseEvent NodeMouseClick(e, hitNode)
            End If
        End Sub
    End Class

End Namespace
