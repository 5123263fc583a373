' Stand-in for the PowerControls ActiveX edits as wrapped by aximp (AxPOWEREDITLib, AxPOWERCOMBOLib,
' AxPOWERLISTLib). AxPowerEdit is a TextBox (Change on every text change, KeyDownEvent with the
' key code, Locked = read-only); AxPowerCombo is a multi-column drop-down list over a ComboBox
' (rows of cells, the first cell is the edit text, all cells drawn in the list; SelChange and
' ClickEvent when the user picks a row); AxPowerList is a ListBox (tab-separated items).
' OcxState (the ActiveX's saved state) is a plain property; the number display settings of the
' edit are kept as set (the edit mode they apply to was saved in that state).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxPOWEREDITLib

    Public Class _DPowerEditEvents_KeyDownEvent
        Public keyCode As Short
        Public Sub New(ByVal keyCode As Short)
            Me.keyCode = keyCode
        End Sub
    End Class

    Public Class AxPowerEdit
        Inherits TextBox
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property NumberDecimalSymbol As String
        Public Property NumberDigitGroupingSymbol As String
        Public Property NumberDetectRegionalOptions As Boolean
        Public Property NumberOfDecimalDigits As Integer

        Public Event Change As EventHandler
        Public Event KeyDownEvent(ByVal sender As Object, ByVal e As _DPowerEditEvents_KeyDownEvent)

        Public Property Locked As Boolean
            Get
                Return [ReadOnly]
            End Get
            Set(ByVal v As Boolean)
                [ReadOnly] = v
            End Set
        End Property

        Public Sub SetFocus()
            Focus()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent Change(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            RaiseEvent KeyDownEvent(Me, New _DPowerEditEvents_KeyDownEvent(CShort(e.KeyValue)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace AxPOWERCOMBOLib

    ''' <summary>The callers use both ItemText(row, col) = text and set_ItemText(row, col, text);
    ''' VB lets a class declare only one of the two, so the property lives here.</summary>
    Public MustInherit Class AxPowerComboBase
        Inherits ComboBox
        Implements ISupportInitialize

        ''' <summary>One row of the list: its cells; the first one is what the edit shows.</summary>
        Private Class ItemRow
            Public ReadOnly Cells As New List(Of String)
            Public Overrides Function ToString() As String
                Return If(Cells.Count > 0, Cells(0), "")
            End Function
        End Class

        Private mSetting As Boolean

        Public Property OcxState As AxHost.State
        Public Property AllHeaderCaptions As String
        Public Property Locked As Boolean

        Public Event SelChange As EventHandler
        Public Event ClickEvent As EventHandler

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownStyle = ComboBoxStyle.DropDown
        End Sub

        Public Property MaxVisible As Integer
            Get
                Return MaxDropDownItems
            End Get
            Set(ByVal v As Integer)
                MaxDropDownItems = Math.Max(1, Math.Min(100, v))
            End Set
        End Property

        Public Property EditText As String
            Get
                Return Text
            End Get
            Set(ByVal v As String)
                mSetting = True
                Try
                    Text = v
                Finally
                    mSetting = False
                End Try
            End Set
        End Property

        Public Sub AddRow()
            Items.Add(New ItemRow())
        End Sub

        Public Sub Clear()
            Items.Clear()
        End Sub

        Public Property ItemText(ByVal row As Integer, ByVal col As Integer) As String
            Get
                Dim r = DirectCast(Items(row), ItemRow)
                Return If(col < r.Cells.Count, r.Cells(col), "")
            End Get
            Set(ByVal v As String)
                Dim r = DirectCast(Items(row), ItemRow)
                While r.Cells.Count <= col
                    r.Cells.Add("")
                End While
                r.Cells(col) = If(v, "")
                If col = 0 Then Items(row) = r ' the list shows the new first cell
                FitDropDown()
            End Set
        End Property

        ''' <summary>The first row from startRow whose cell in col equals text (case and trailing
        ''' blanks ignored), or -1.</summary>
        Public Function FindItem(ByVal startRow As Integer, ByVal col As Integer, ByVal text As String) As Integer
            Dim t = If(text, "").TrimEnd()
            For i = Math.Max(0, startRow) To Items.Count - 1
                If String.Equals(ItemText(i, col).TrimEnd(), t, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Private Function ColumnWidths() As List(Of Integer)
            Dim w As New List(Of Integer)
            For Each r As ItemRow In Items
                For c = 0 To r.Cells.Count - 1
                    Dim cw = TextRenderer.MeasureText(r.Cells(c), Font).Width + 8
                    If c >= w.Count Then w.Add(cw) Else w(c) = Math.Max(w(c), cw)
                Next
            Next
            Return w
        End Function

        Private Sub FitDropDown()
            Dim total = 4
            For Each cw In ColumnWidths()
                total += cw
            Next
            DropDownWidth = Math.Max(Width, total + SystemInformation.VerticalScrollBarWidth)
        End Sub

        ''' <summary>The list shows every cell of a row, in columns.</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim r = DirectCast(Items(e.Index), ItemRow)
                Dim widths = If((e.State And DrawItemState.ComboBoxEdit) <> 0, Nothing, ColumnWidths())
                Dim x = e.Bounds.X + 2
                For c = 0 To If(widths Is Nothing, 0, r.Cells.Count - 1)
                    If c >= r.Cells.Count Then Exit For
                    Dim w = If(widths Is Nothing, e.Bounds.Width, widths(c))
                    TextRenderer.DrawText(e.Graphics, r.Cells(c), Font, New Rectangle(x, e.Bounds.Y, w, e.Bounds.Height), e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                    x += w
                Next
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If mSetting OrElse SelectedIndex < 0 Then Return
            RaiseEvent SelChange(Me, e)
            RaiseEvent ClickEvent(Me, e)
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            MyBase.OnDropDown(e)
            If Locked Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Locked Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If Locked AndAlso (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AxPowerCombo
        Inherits AxPowerComboBase
        Public Shadows Sub set_ItemText(ByVal row As Integer, ByVal col As Integer, ByVal text As String)
            ItemText(row, col) = text
        End Sub
    End Class

End Namespace

Namespace AxPOWERLISTLib

    Public Class AxPowerList
        Inherits ListBox
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub New()
            UseTabStops = True
        End Sub

        ''' <summary>Inserts the item at index, or adds it at the end when index is past the end.</summary>
        Public Sub AddItem(ByVal item As String, Optional ByVal index As Integer = -1)
            If index < 0 OrElse index >= Items.Count Then Items.Add(item) Else Items.Insert(index, item)
        End Sub

        Public Sub Clear()
            Items.Clear()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
