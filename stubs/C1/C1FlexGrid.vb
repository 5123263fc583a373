' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid). The grid is a WinForms DataGridView:
' C1 row 0 is the fixed header row (the column headers), data row r is DataGridView row r - 1,
' column c is DataGridView column c and column 0 is the fixed grey column. AddItem splits a row
' on tabs, GetData/SetData read and write cells, Row/TopRow/BottomRow follow the cursor and the
' scroll position, Styles colour rows and the cursor, SaveExcel writes an Excel 2003 XML workbook
' and PrintGrid prints the rows through a print preview. ColumnInfo (the designer's column list)
' is read for count, captions, widths, visibility, editing and Boolean columns; without it the
' column count comes from the first row AddItem gives after the grid was emptied and the columns
' fit the rows' text. The grid draws cell text itself, on one line, so that low rows show it too.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Windows.Forms

Namespace C1.Win.C1FlexGrid.Util.BaseControls
    Public Enum BorderStyleEnum
        None = 0
        Light3D = 2
    End Enum
End Namespace

Namespace C1.Win.C1FlexGrid

    Public Enum AllowDraggingEnum
        None = 0
    End Enum
    Public Enum AllowSortingEnum
        None = 0
        Free = 2
    End Enum
    Public Enum AutoSearchEnum
        FromTop = 1
    End Enum
    Public Enum DropModeEnum
        Manual = 1
    End Enum
    Public Enum FocusRectEnum
        None = 0
        Heavy = 2
        Solid = 3
        Raised = 4
        Inset = 5
    End Enum
    Public Enum HighLightEnum
        Never = 0
        Always = 1
        WithFocus = 2
    End Enum
    Public Enum ImageAlignEnum
        CenterCenter = 4
    End Enum
    Public Enum KeyActionEnum
        None = 0
        MoveDown = 1
    End Enum
    Public Enum SelectionModeEnum
        Row = 3
        ListBox = 7
    End Enum
    Public Enum TextAlignEnum
        LeftCenter = 1
        RightCenter = 7
    End Enum
    Public Enum VisualStyle
        Office2007Blue = 2
        Office2007Silver = 3
        Office2007Black = 4
        Office2010Blue = 6
    End Enum
    <Flags> Public Enum FileFlags
        IncludeFixedCells = 1
        VisibleOnly = 2
    End Enum
    ''' <summary>The code only passes a number; the stand-in always prints through a preview.</summary>
    <Flags> Public Enum PrintGridFlags
        None = 0
    End Enum

    Public Class RowColEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        ''' <summary>
        ''' Only the row is carried here; the C1 RowColEventArgs given to AfterEdit also has Col and
        ''' Cancel.
        ''' </summary>
        Public Sub New(ByVal row As Integer)
            Me.Row = row
        End Sub
    End Class

    ''' <summary>
    ''' This stub's RangeEventArgs carries no data, unlike C1, where AfterRowColChange gets OldRange
    ''' and NewRange describing the cells before and after the move.
    ''' </summary>
    Public Class RangeEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Colours of the cursor, of a row (Rows(i).Style) or of a column (Cols(i).Style).</summary>
    Public Class CellStyle
        Private mBack, mFore As Color
        Friend Owner As C1FlexGrid
        Public Property BackColor As Color
            Get
                Return mBack
            End Get
            Set(ByVal v As Color)
                mBack = v : If Owner IsNot Nothing Then Owner.ApplyStyles()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return mFore
            End Get
            Set(ByVal v As Color)
                mFore = v : If Owner IsNot Nothing Then Owner.ApplyStyles()
            End Set
        End Property
    End Class

    Public Class CellStyleCollection
        Private ReadOnly mGrid As C1FlexGrid
        Private ReadOnly mItems As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property Focus As CellStyle
        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid : Focus = New CellStyle With {.Owner = grid}
        End Sub
        Public Function Add(ByVal name As String) As CellStyle
            If Not mItems.ContainsKey(name) Then mItems(name) = New CellStyle With {.Owner = mGrid}
            Return mItems(name)
        End Function
        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                Return mItems(name)
            End Get
        End Property
    End Class

    Public Class Row
        Private ReadOnly mGrid As C1FlexGrid, mIndex As Integer
        Friend Sub New(ByVal grid As C1FlexGrid, ByVal index As Integer)
            mGrid = grid : mIndex = index
        End Sub
        ''' <summary>Row 0 is the header row; its height is the column header height.</summary>
        Public Property HeightDisplay As Integer
            Get
                If mIndex < 1 Then Return mGrid.ColumnHeadersHeight
                Return mGrid.DataRow(mIndex).Height
            End Get
            Set(ByVal v As Integer)
                If mIndex < 1 Then
                    mGrid.ColumnHeadersHeight = Math.Max(4, Math.Min(32768, v))
                Else
                    Dim r = mGrid.DataRow(mIndex)
                    r.Height = Math.Max(r.MinimumHeight, Math.Min(65536, v))
                End If
            End Set
        End Property
        Public Property Style As CellStyle
            Get
                If mIndex < 1 Then Return Nothing
                Return TryCast(mGrid.DataRow(mIndex).Tag, CellStyle)
            End Get
            Set(ByVal v As CellStyle)
                ' Setting a style on the header row is ignored in this stub, while C1 applies a
                ' style given to a fixed row just as to a data row.
                If mIndex < 1 Then Return
                Dim r = mGrid.DataRow(mIndex)
                r.Tag = v : C1FlexGrid.PaintRow(r)
            End Set
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly mGrid As C1FlexGrid
        Private mDefault As Integer = 18
        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub
        ''' <summary>Counts the header row too, as C1 does.</summary>
        Public Property Count As Integer
            Get
                Return mGrid.DataRows.Count + 1
            End Get
            Set(ByVal v As Integer)
                mGrid.SetRowCount(Math.Max(0, v - 1))
            End Set
        End Property
        ''' <summary>The header row is the one fixed row.</summary>
        Public ReadOnly Property Fixed As Integer
            Get
                ' Fixed is read-only and always 1 in this stub, while in C1 Rows.Fixed can be set
                ' to change the number of fixed rows.
                Return 1
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                If index < 0 OrElse index > mGrid.DataRows.Count Then Throw New ArgumentOutOfRangeException("index")
                Return New Row(mGrid, index)
            End Get
        End Property
        ''' <summary>
        ''' MinSize and MaxSize are only stored in this stub and never limit a row's height, unlike
        ''' C1, which keeps row heights within them.
        ''' </summary>
        Public Property MinSize As Integer
        Public Property MaxSize As Integer
        Public Property DefaultSize As Integer
            Get
                Return mDefault
            End Get
            Set(ByVal v As Integer)
                mDefault = Math.Max(3, v)
                mGrid.RowTemplate.Height = mDefault
                For Each r As DataGridViewRow In mGrid.DataRows
                    r.Height = mDefault
                Next
            End Set
        End Property
    End Class

    Public Class Column
        Private ReadOnly mGrid As C1FlexGrid, mCol As DataGridViewColumn
        Friend Sub New(ByVal grid As C1FlexGrid, ByVal col As DataGridViewColumn)
            mGrid = grid : mCol = col
        End Sub
        Private ReadOnly Property Data As ColData
            Get
                Return DirectCast(mCol.Tag, ColData)
            End Get
        End Property
        Public Property Caption As String
            Get
                Return mCol.HeaderText
            End Get
            Set(ByVal v As String)
                mCol.HeaderText = v
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return mCol.Width
            End Get
            Set(ByVal v As Integer)
                Data.FixedWidth = True
                mCol.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                mCol.Width = Math.Max(mCol.MinimumWidth, v)
                mGrid.ApplyColumns()
            End Set
        End Property
        Public Property AllowEditing As Boolean
            Get
                Return Data.AllowEditing
            End Get
            Set(ByVal v As Boolean)
                Data.AllowEditing = v : mGrid.ApplyColumns()
            End Set
        End Property
        Public Property TextAlign As TextAlignEnum
            Get
                Return If(mCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight, TextAlignEnum.RightCenter, TextAlignEnum.LeftCenter)
            End Get
            Set(ByVal v As TextAlignEnum)
                mCol.DefaultCellStyle.Alignment = Align(v)
            End Set
        End Property
        Public Property TextAlignFixed As TextAlignEnum
            Get
                Return If(mCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight, TextAlignEnum.RightCenter, TextAlignEnum.LeftCenter)
            End Get
            Set(ByVal v As TextAlignEnum)
                mCol.HeaderCell.Style.Alignment = Align(v)
            End Set
        End Property
        Public Property ImageAlign As ImageAlignEnum
            Get
                Return Data.ImageAlign
            End Get
            Set(ByVal v As ImageAlignEnum)
                Data.ImageAlign = v
            End Set
        End Property
        Public ReadOnly Property Style As CellStyle
            Get
                ' The style is created the first time it is read in this stub, as C1's StyleNew
                ' does; C1's Style gives null when no style was set and can also be assigned.
                If Data.Style Is Nothing Then Data.Style = New CellStyle With {.Owner = mGrid}
                Return Data.Style
            End Get
        End Property
        Private Shared Function Align(ByVal v As TextAlignEnum) As DataGridViewContentAlignment
            Return If(v = TextAlignEnum.RightCenter, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft)
        End Function
    End Class

    Friend Class ColData
        Public AllowEditing As Boolean = True
        Public FixedWidth As Boolean
        Public ImageAlign As ImageAlignEnum
        Public Style As CellStyle
    End Class

    Public Class ColumnCollection
        Private ReadOnly mGrid As C1FlexGrid
        Friend Sub New(ByVal grid As C1FlexGrid)
            mGrid = grid
        End Sub
        Public Property Count As Integer
            Get
                Return mGrid.ColumnCount
            End Get
            Set(ByVal v As Integer)
                mGrid.AutoFit = False : mGrid.SetColCount(v)
            End Set
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return New Column(mGrid, mGrid.Columns(index))
            End Get
        End Property
    End Class

    ''' <summary>PrintParameters: the fonts of the printed header and footer.</summary>
    Public Class GridPrinter
        Public Property HeaderFont As Font
        Public Property FooterFont As Font
    End Class

    Public Class C1FlexGrid
        Inherits DataGridView

        Private mFixedCols As Integer = 1
        Private mOnFixedRow As Boolean            ' Row = 0 was set: the cursor is on the header row
        Private mAllowEditing As Boolean = True
        Private mColumnInfo As String
        Private mHighLight As HighLightEnum = HighLightEnum.Always
        Private mFocusRect As FocusRectEnum = FocusRectEnum.None
        Private mSelMode As SelectionModeEnum
        Private mSorting As AllowSortingEnum
        Private mExtendLast, mRedraw As Boolean
        Private mBorder As Util.BaseControls.BorderStyleEnum
        Private mLastRow As Integer = -2, mLastCol As Integer = -2
        Friend AutoFit As Boolean = True          ' no ColumnInfo and no Cols.Count from the code yet

        Public ReadOnly Property Cols As ColumnCollection
        Public Shadows ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Styles As CellStyleCollection
        Public ReadOnly Property PrintParameters As New GridPrinter
        ''' <summary>
        ''' StyleInfo, VisualStyle, ShowCursor and AutoSearch are only stored in this stub, while in
        ''' C1 they change the grid's look, show a cursor glyph in the fixed column and search the
        ''' column as the user types.
        ''' </summary>
        Public Property StyleInfo As String
        Public Property VisualStyle As VisualStyle
        Public Property ShowCursor As Boolean
        Public Property AllowDragging As AllowDraggingEnum
        Public Property AutoSearch As AutoSearchEnum
        Public Property DropMode As DropModeEnum
        Public Property KeyActionEnter As KeyActionEnum = KeyActionEnum.MoveDown
        Public Property KeyActionTab As KeyActionEnum

        Public Event AfterEdit(ByVal sender As Object, ByVal e As RowColEventArgs)
        Public Event AfterRowColChange(ByVal sender As Object, ByVal e As RangeEventArgs)

        Public Sub New()
            Cols = New ColumnCollection(Me) : Rows = New RowCollection(Me) : Styles = New CellStyleCollection(Me)
            AllowUserToAddRows = False : AllowUserToDeleteRows = False : AllowUserToResizeRows = False
            RowHeadersVisible = False : MultiSelect = False : StandardTab = True
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            RowTemplate.Height = 18
            SetColCount(10) : SetRowCount(49)
            ApplyStyles()
        End Sub

        Friend ReadOnly Property DataRows As DataGridViewRowCollection
            Get
                Return MyBase.Rows
            End Get
        End Property
        Friend Function DataRow(ByVal c1Row As Integer) As DataGridViewRow
            Return MyBase.Rows(c1Row - 1)
        End Function

        ' ---- layout and look

        Friend Sub SetRowCount(ByVal n As Integer)
            If IsCurrentCellInEditMode Then EndEdit()
            If n = 0 Then
                MyBase.Rows.Clear()
            ElseIf n < MyBase.Rows.Count Then
                While MyBase.Rows.Count > n
                    MyBase.Rows.RemoveAt(MyBase.Rows.Count - 1)
                End While
            ElseIf n > MyBase.Rows.Count Then
                MyBase.Rows.Add(n - MyBase.Rows.Count)
            End If
            mOnFixedRow = False
        End Sub

        Friend Sub SetColCount(ByVal n As Integer)
            n = Math.Max(0, n)
            While Columns.Count > n
                Columns.RemoveAt(Columns.Count - 1)
            End While
            While Columns.Count < n
                Columns.Add(NewColumn(New DataGridViewTextBoxColumn(), Nothing))
            End While
            ApplyColumns()
        End Sub

        Private Function NewColumn(ByVal c As DataGridViewColumn, ByVal data As ColData) As DataGridViewColumn
            c.Tag = If(data, New ColData())
            c.HeaderText = ""
            c.MinimumWidth = 2
            Return c
        End Function

        ''' <summary>Fixed columns are grey and read-only; editing follows AllowEditing of the grid and
        ''' of the column; the last column fills the width when ExtendLastCol is set.</summary>
        Friend Sub ApplyColumns()
            For Each c As DataGridViewColumn In Columns
                Dim d = DirectCast(c.Tag, ColData)
                Dim fixedCol = c.Index < mFixedCols
                c.ReadOnly = fixedCol OrElse Not mAllowEditing OrElse Not d.AllowEditing
                c.SortMode = If(mSorting = AllowSortingEnum.None, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Automatic)
                c.DefaultCellStyle.BackColor = If(fixedCol, SystemColors.Control, If(d.Style Is Nothing, Color.Empty, d.Style.BackColor))
                c.DefaultCellStyle.ForeColor = If(d.Style Is Nothing, Color.Empty, d.Style.ForeColor)
                If mExtendLast AndAlso c.Index = Columns.Count - 1 AndAlso Not fixedCol Then
                    c.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                ElseIf d.FixedWidth Then
                    c.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                ElseIf fixedCol Then
                    c.AutoSizeMode = DataGridViewAutoSizeColumnMode.None : c.Width = 17
                Else
                    c.AutoSizeMode = If(AutoFit, DataGridViewAutoSizeColumnMode.AllCells, DataGridViewAutoSizeColumnMode.None)
                End If
            Next
        End Sub

        ''' <summary>The cursor row shows Styles.Focus unless both HighLight and FocusRect are off;
        ''' rows with a Style take its colours.</summary>
        Friend Sub ApplyStyles()
            If Styles Is Nothing Then Return ' called by the base constructor
            Dim cs = DefaultCellStyle
            Dim f = Styles.Focus.BackColor
            If mHighLight = HighLightEnum.Never AndAlso mFocusRect = FocusRectEnum.None Then
                cs.SelectionBackColor = If(cs.BackColor.IsEmpty, SystemColors.Window, cs.BackColor)
                cs.SelectionForeColor = If(cs.ForeColor.IsEmpty, SystemColors.ControlText, cs.ForeColor)
            Else
                cs.SelectionBackColor = If(f.IsEmpty OrElse f.A < 255, SystemColors.Highlight, f)
                cs.SelectionForeColor = If(f.IsEmpty OrElse f.A < 255, SystemColors.HighlightText, If(cs.ForeColor.IsEmpty, SystemColors.ControlText, cs.ForeColor))
            End If
            ApplyColumns()
            For Each r As DataGridViewRow In MyBase.Rows
                If r.Tag IsNot Nothing Then PaintRow(r)
            Next
        End Sub

        Friend Shared Sub PaintRow(ByVal r As DataGridViewRow)
            Dim s = TryCast(r.Tag, CellStyle)
            r.DefaultCellStyle.ForeColor = If(s Is Nothing, Color.Empty, s.ForeColor)
            r.DefaultCellStyle.BackColor = If(s Is Nothing OrElse s.BackColor.A < 255, Color.Empty, s.BackColor)
        End Sub

        Public Property ColumnInfo As String
            Get
                Return mColumnInfo
            End Get
            Set(ByVal v As String)
                mColumnInfo = v
                If Not String.IsNullOrEmpty(v) Then ReadColumnInfo(v)
            End Set
        End Property

        ''' <summary>"count,fixed,...,Columns:0{Width:17;Caption:"x";...}[tab]1{...}"</summary>
        Private Sub ReadColumnInfo(ByVal s As String)
            Dim p = s.IndexOf("Columns:", StringComparison.Ordinal)
            Dim head = s.Split(","c)
            Dim n As Integer
            If Integer.TryParse(head(0), n) Then AutoFit = False : SetColCount(n)
            If head.Length > 1 AndAlso Integer.TryParse(head(1), n) Then mFixedCols = n
            If p < 0 Then ApplyColumns() : Return
            For Each part In s.Substring(p + 8).Split(ControlChars.Tab)
                Dim b = part.IndexOf("{"c), idx As Integer
                If b < 1 OrElse Not Integer.TryParse(part.Substring(0, b), idx) OrElse idx >= Columns.Count Then Continue For
                For Each kv In part.Substring(b + 1).TrimEnd("}"c).Split(";"c)
                    Dim k = kv.IndexOf(":"c)
                    If k < 0 Then Continue For
                    Dim v = kv.Substring(k + 1).Trim().Trim(""""c)
                    Select Case kv.Substring(0, k).Trim()
                        Case "Caption" : Columns(idx).HeaderText = v
                        Case "Width" : Cols(idx).Width = CInt(Val(v))
                        Case "Visible" : Columns(idx).Visible = (v <> "False")
                        Case "AllowEditing" : DirectCast(Columns(idx).Tag, ColData).AllowEditing = (v <> "False")
                        Case "DataType" : If v = "System.Boolean" Then MakeCheckColumn(idx)
                    End Select
                Next
            Next
            ApplyColumns()
        End Sub

        Private Sub MakeCheckColumn(ByVal idx As Integer)
            Dim old = Columns(idx)
            Dim c = NewColumn(New DataGridViewCheckBoxColumn(), DirectCast(old.Tag, ColData))
            c.HeaderText = old.HeaderText : c.Width = old.Width : c.Visible = old.Visible
            Columns.RemoveAt(idx) : Columns.Insert(idx, c)
        End Sub

        ' ---- C1 properties

        Public Property AllowEditing As Boolean
            Get
                Return mAllowEditing
            End Get
            Set(ByVal v As Boolean)
                mAllowEditing = v : ApplyColumns()
            End Set
        End Property

        Public Property AllowSorting As AllowSortingEnum
            Get
                Return mSorting
            End Get
            Set(ByVal v As AllowSortingEnum)
                mSorting = v : ApplyColumns()
            End Set
        End Property

        Public Property ExtendLastCol As Boolean
            Get
                Return mExtendLast
            End Get
            Set(ByVal v As Boolean)
                mExtendLast = v : ApplyColumns()
            End Set
        End Property

        Public Property HighLight As HighLightEnum
            Get
                Return mHighLight
            End Get
            Set(ByVal v As HighLightEnum)
                mHighLight = v : ApplyStyles()
            End Set
        End Property

        Public Property FocusRect As FocusRectEnum
            Get
                Return mFocusRect
            End Get
            Set(ByVal v As FocusRectEnum)
                mFocusRect = v : ApplyStyles()
            End Set
        End Property

        Public Shadows Property SelectionMode As SelectionModeEnum
            Get
                Return mSelMode
            End Get
            Set(ByVal v As SelectionModeEnum)
                mSelMode = v
                MyBase.SelectionMode = If(v = SelectionModeEnum.Row OrElse v = SelectionModeEnum.ListBox, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
                MultiSelect = (v = SelectionModeEnum.ListBox)
            End Set
        End Property

        Public Shadows Property BorderStyle As Util.BaseControls.BorderStyleEnum
            Get
                Return mBorder
            End Get
            Set(ByVal v As Util.BaseControls.BorderStyleEnum)
                mBorder = v
                MyBase.BorderStyle = If(v = Util.BaseControls.BorderStyleEnum.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        ''' <summary>C1's BackColor and ForeColor are those of the cells.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(ByVal v As Color)
                MyBase.BackColor = v
                If v.A = 255 Then BackgroundColor = v : DefaultCellStyle.BackColor = v : ApplyStyles()
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(ByVal v As Color)
                MyBase.ForeColor = v
                DefaultCellStyle.ForeColor = v : ApplyStyles()
            End Set
        End Property

        Public Property Redraw As Boolean
            Get
                Return mRedraw
            End Get
            Set(ByVal v As Boolean)
                ' Setting Redraw to False does not stop painting in this stub; the value only
                ' triggers a repaint when it turns True, while C1 suspends all drawing while
                ' Redraw is False.
                mRedraw = v : If v Then Invalidate()
            End Set
        End Property

        ''' <summary>The cursor row: 0 is the header row, -1 no cursor.</summary>
        Public Property Row As Integer
            Get
                If mOnFixedRow Then Return 0
                If CurrentCell Is Nothing Then Return -1
                Return CurrentCell.RowIndex + 1
            End Get
            Set(ByVal v As Integer)
                If v < 1 Then
                    If IsCurrentCellInEditMode Then EndEdit()
                    CurrentCell = Nothing : ClearSelection()
                    mOnFixedRow = (v = 0)
                    RowColChanged()
                Else
                    MoveTo(v, CursorColumn())
                End If
            End Set
        End Property

        Private Function CursorColumn() As Integer
            If CurrentCell IsNot Nothing Then Return CurrentCell.ColumnIndex
            For Each c As DataGridViewColumn In Columns
                If c.Visible AndAlso c.Index >= mFixedCols Then Return c.Index
            Next
            Return 0
        End Function

        Private Sub MoveTo(ByVal c1Row As Integer, ByVal col As Integer)
            mOnFixedRow = False
            CurrentCell = MyBase.Rows(c1Row - 1).Cells(col)
            If MyBase.SelectionMode = DataGridViewSelectionMode.FullRowSelect Then MyBase.Rows(c1Row - 1).Selected = True
        End Sub

        ''' <summary>
        ''' TopRow is read-only in this stub, while in C1 it can be set to scroll a given row to the
        ''' top.
        ''' </summary>
        Public ReadOnly Property TopRow As Integer
            Get
                Dim i = FirstDisplayedScrollingRowIndex
                Return If(i < 0 OrElse i >= MyBase.Rows.Count, -1, i + 1)
            End Get
        End Property

        Public ReadOnly Property BottomRow As Integer
            Get
                Dim t = TopRow
                If t < 0 Then Return -1
                Return Math.Min(MyBase.Rows.Count, t + Math.Max(1, DisplayedRowCount(False)) - 1)
            End Get
        End Property

        Public ReadOnly Property ScrollBarsVisible As ScrollBars
            Get
                Dim h = HorizontalScrollBar.Visible, v = VerticalScrollBar.Visible
                If h AndAlso v Then Return ScrollBars.Both
                If h Then Return ScrollBars.Horizontal
                Return If(v, ScrollBars.Vertical, ScrollBars.None)
            End Get
        End Property

        ' ---- data

        ''' <summary>Adds a row at the end; the tab-separated items go to columns 0, 1, 2, ...
        ''' A row wider than the grid widens it (C1 would drop the extra items, but the code reads
        ''' the record number from the last column). The row is filled before it is added: Mono
        ''' sizes auto-fit columns when a row comes in, not when a cell changes.</summary>
        Public Sub AddItem(ByVal item As String)
            Dim parts = If(item, "").Split(ControlChars.Tab)
            Dim n = parts.Length
            If AutoFit AndAlso MyBase.Rows.Count = 0 Then
                While n > 1 AndAlso parts(n - 1) = ""
                    n -= 1
                End While
                SetColCount(n)
            ElseIf n > Columns.Count Then
                While n > Columns.Count AndAlso parts(n - 1) = ""
                    n -= 1
                End While
                If n > Columns.Count Then SetColCount(n)
            End If
            Dim r = DirectCast(RowTemplate.Clone(), DataGridViewRow)
            r.CreateCells(Me)
            For c = 0 To Math.Min(n, Columns.Count) - 1
                SetCell(r.Cells(c), parts(c))
            Next
            MyBase.Rows.Add(r)
        End Sub

        Private Shared Sub SetCell(ByVal cell As DataGridViewCell, ByVal v As Object)
            If TypeOf cell Is DataGridViewCheckBoxCell AndAlso Not TypeOf v Is Boolean Then
                Dim s = Convert.ToString(v).Trim().ToUpperInvariant()
                v = Not (s = "" OrElse s = "0" OrElse s = "F" OrElse s = "N" OrElse s = "FALSE" OrElse s = ".F.")
            End If
            cell.Value = v
        End Sub

        ''' <summary>Row 0 gives the column captions.</summary>
        Public Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
            If row < 1 Then Return Columns(col).HeaderText
            Return MyBase.Rows(row - 1).Cells(col).Value
        End Function

        Public Function SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object) As Boolean
            If row < 1 Then
                Columns(col).HeaderText = Convert.ToString(value)
            Else
                SetCell(MyBase.Rows(row - 1).Cells(col), value)
            End If
            ' SetData always returns True in this stub, while C1 returns False when the value
            ' cannot be converted to the column's type.
            Return True
        End Function

        Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer)
            If row < 1 Then Me.Row = row Else MoveTo(row, col)
        End Sub

        ' ---- events and keys

        ''' <summary>Draws the text of a cell or a caption on one line, cut to the cell: Mono draws none
        ''' in a row lower than a full line of text (17 pixels and less), where C1 shows it.</summary>
        Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.Handled OrElse e.ColumnIndex < 0 OrElse (e.PaintParts And DataGridViewPaintParts.ContentForeground) = 0 Then Return
            If e.RowIndex >= 0 Then
                Dim cell = MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex)
                If Not TypeOf cell Is DataGridViewTextBoxCell OrElse cell.IsInEditMode Then Return
            End If
            e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
            Dim text = If(e.RowIndex < 0, Columns(e.ColumnIndex).HeaderText, Convert.ToString(e.FormattedValue))
            If text <> "" Then
                Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
                Dim flags = TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
                If e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then flags = flags Or TextFormatFlags.Right
                Dim b = e.CellBounds
                TextRenderer.DrawText(e.Graphics, text, e.CellStyle.Font, New Rectangle(b.X, b.Y, b.Width - 2, b.Height - 2), If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), flags)
            End If
            e.Handled = True
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If CurrentCell IsNot Nothing Then mOnFixedRow = False
            RowColChanged()
        End Sub

        Private Sub RowColChanged()
            Dim r = Row, c = If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
            If r = mLastRow AndAlso c = mLastCol Then Return
            mLastRow = r : mLastCol = c
            RaiseEvent AfterRowColChange(Me, New RangeEventArgs())
        End Sub

        Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            If Not TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then RaiseEvent AfterEdit(Me, New RowColEventArgs(e.RowIndex + 1))
        End Sub

        ''' <summary>A tick in a Boolean column is an edit at once, as in C1.</summary>
        Protected Overrides Sub OnCurrentCellDirtyStateChanged(ByVal e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty AndAlso TypeOf CurrentCell Is DataGridViewCheckBoxCell Then
                CommitEdit(DataGridViewDataErrorContexts.Commit)
                RaiseEvent AfterEdit(Me, New RowColEventArgs(CurrentCell.RowIndex + 1))
            End If
        End Sub

        ''' <summary>KeyActionEnter None leaves Enter to the form's KeyDown/KeyPress handlers;
        ''' KeyActionTab MoveDown makes Tab go down a row.</summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            Dim k = keyData And Keys.KeyCode
            If k = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.None Then
                If IsCurrentCellInEditMode Then EndEdit() : Return True
                Return False
            End If
            If k = Keys.Tab AndAlso KeyActionTab = KeyActionEnum.MoveDown Then
                Dim r = Row
                If r < MyBase.Rows.Count Then Me.Row = Math.Max(1, r + 1)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.Enter AndAlso KeyActionEnter = KeyActionEnum.None Then Return True
            If e.KeyCode = Keys.Down AndAlso mOnFixedRow AndAlso MyBase.Rows.Count > 0 Then
                Me.Row = 1 : Return True
            End If
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        ' ---- Excel and printing

        ''' <summary>Writes the grid as an Excel 2003 XML workbook (one sheet); numbers stay numbers.</summary>
        Public Sub SaveExcel(ByVal fileName As String, ByVal sheetName As String, ByVal flags As FileFlags)
            Dim withFixed = (flags And FileFlags.IncludeFixedCells) <> 0
            Dim visibleOnly = (flags And FileFlags.VisibleOnly) <> 0
            Dim sheet = If(String.IsNullOrEmpty(sheetName), "Sheet1", sheetName)
            For Each ch In "[]:*?/\"
                sheet = sheet.Replace(ch, "_"c)
            Next
            If sheet.Length > 31 Then sheet = sheet.Substring(0, 31)
            ' The file is an XML spreadsheet in this stub, while C1's SaveExcel writes a binary
            ' Excel workbook.
            Using w As New System.IO.StreamWriter(fileName, False, New System.Text.UTF8Encoding(False))
                w.WriteLine("<?xml version=""1.0""?>")
                w.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
                w.WriteLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
                w.WriteLine("<Worksheet ss:Name=""" & Esc(sheet) & """><Table>")
                For r = If(withFixed, 0, 1) To MyBase.Rows.Count
                    If visibleOnly AndAlso r > 0 AndAlso Not MyBase.Rows(r - 1).Visible Then Continue For
                    w.Write("<Row>")
                    For c = If(withFixed, 0, mFixedCols) To Columns.Count - 1
                        If visibleOnly AndAlso Not Columns(c).Visible Then Continue For
                        Dim v = GetData(r, c), num As Double
                        If v IsNot Nothing AndAlso Not TypeOf v Is Boolean AndAlso Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, num) Then
                            w.Write("<Cell><Data ss:Type=""Number"">" & num.ToString("R", CultureInfo.InvariantCulture) & "</Data></Cell>")
                        Else
                            w.Write("<Cell><Data ss:Type=""String"">" & Esc(Convert.ToString(v)) & "</Data></Cell>")
                        End If
                    Next
                    w.WriteLine("</Row>")
                Next
                w.WriteLine("</Table></Worksheet></Workbook>")
            End Using
        End Sub

        Private Shared Function Esc(ByVal s As String) As String
            Return System.Security.SecurityElement.Escape(If(s, ""))
        End Function

        ''' <summary>Prints the visible rows and columns scaled to the page width, with the header and
        ''' footer (tab-separated left, centre, right parts; {0} page, {1} pages), through a preview.</summary>
        Public Function PrintGrid(ByVal docName As String, ByVal flags As PrintGridFlags, ByVal header As String, ByVal footer As String) As Boolean
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                MessageBox.Show("No printer is installed.", docName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            ' The flags argument is never read in this stub, unlike C1, where PrintGridFlags
            ' choose whether a print or preview dialog is shown and whether the grid is fitted to
            ' the page width.
            Dim job As New GridPrintJob(Me, header, footer)
            Using doc As New PrintDocument(), dlg As New PrintPreviewDialog()
                doc.DocumentName = docName
                AddHandler doc.BeginPrint, AddressOf job.BeginPrint
                AddHandler doc.PrintPage, AddressOf job.PrintPage
                dlg.Document = doc
                dlg.ShowDialog(FindForm())
            End Using
            Return True
        End Function

        Private Class GridPrintJob
            Private ReadOnly mGrid As C1FlexGrid, mHeader, mFooter As String
            Private ReadOnly mCols As New List(Of DataGridViewColumn), mRows As New List(Of DataGridViewRow)
            Private mNext, mPage As Integer

            Sub New(ByVal grid As C1FlexGrid, ByVal header As String, ByVal footer As String)
                mGrid = grid : mHeader = header : mFooter = footer
                For Each c As DataGridViewColumn In grid.Columns
                    If c.Visible AndAlso c.Index >= grid.mFixedCols Then mCols.Add(c)
                Next
                For Each r As DataGridViewRow In grid.DataRows
                    If r.Visible Then mRows.Add(r)
                Next
            End Sub

            Sub BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
                mNext = 0 : mPage = 0
            End Sub

            Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
                Dim g = e.Graphics, b = e.MarginBounds, f = mGrid.Font
                Dim hf = If(mGrid.PrintParameters.HeaderFont, f), ff = If(mGrid.PrintParameters.FooterFont, f)
                Dim rowH = CInt(Math.Ceiling(f.GetHeight(g))) + 4
                Dim headH = If(String.IsNullOrEmpty(mHeader), 0, CInt(hf.GetHeight(g) * (mHeader.Split(ControlChars.Lf).Length)) + 6)
                Dim footH = If(String.IsNullOrEmpty(mFooter), 0, CInt(ff.GetHeight(g)) + 6)
                Dim perPage = Math.Max(1, (b.Height - headH - footH - rowH) \ rowH)
                Dim pages = Math.Max(1, CInt(Math.Ceiling(mRows.Count / perPage)))
                mPage += 1
                Band(g, mHeader, hf, New Rectangle(b.Left, b.Top, b.Width, headH), pages)
                Dim total = 0
                For Each c In mCols
                    total += c.Width
                Next
                Dim scale = Math.Min(1.0, b.Width / Math.Max(1, total))
                Dim y = b.Top + headH
                Line(g, f, y, rowH, b.Left, scale, Nothing, True)
                y += rowH
                Dim i = 0
                While i < perPage AndAlso mNext < mRows.Count
                    Line(g, f, y, rowH, b.Left, scale, mRows(mNext), False)
                    y += rowH : i += 1 : mNext += 1
                End While
                Band(g, mFooter, ff, New Rectangle(b.Left, b.Bottom - footH, b.Width, footH), pages)
                e.HasMorePages = mNext < mRows.Count
            End Sub

            Private Sub Line(ByVal g As Graphics, ByVal f As Font, ByVal y As Integer, ByVal h As Integer, ByVal x0 As Integer, ByVal scale As Double, ByVal r As DataGridViewRow, ByVal head As Boolean)
                Dim x As Single = x0
                Using sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                    For Each c In mCols
                        Dim w = CSng(c.Width * scale)
                        Dim rc As New RectangleF(x, y, w, h)
                        If head Then g.FillRectangle(Brushes.Gainsboro, rc)
                        g.DrawRectangle(Pens.Gray, rc.X, rc.Y, rc.Width, rc.Height)
                        Dim align = If(head, c.HeaderCell.Style.Alignment, c.DefaultCellStyle.Alignment)
                        sf.Alignment = If(align = DataGridViewContentAlignment.MiddleRight, StringAlignment.Far, StringAlignment.Near)
                        Dim text = If(head, c.HeaderText, Convert.ToString(r.Cells(c.Index).FormattedValue))
                        g.DrawString(text, f, Brushes.Black, RectangleF.Inflate(rc, -2, 0), sf)
                        x += w
                    Next
                End Using
            End Sub

            Private Sub Band(ByVal g As Graphics, ByVal text As String, ByVal f As Font, ByVal rc As Rectangle, ByVal pages As Integer)
                If String.IsNullOrEmpty(text) Then Return
                Try
                    text = String.Format(text, mPage, pages)
                Catch ex As FormatException
                End Try
                Dim parts = text.Split(ControlChars.Tab)
                Dim aligns = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
                For i = 0 To Math.Min(2, parts.Length - 1)
                    Using sf As New StringFormat With {.Alignment = aligns(i), .LineAlignment = StringAlignment.Center}
                        g.DrawString(parts(i), f, Brushes.Black, rc, sf)
                    End Using
                Next
            End Sub
        End Class
    End Class

End Namespace
