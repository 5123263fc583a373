' Stand-in for FarPoint Spread for Windows Forms (FarPoint.Win.Spread): a spreadsheet control.
' FpSpread is a DataGridView in virtual mode showing the active SheetView. A sheet keeps cells
' (value, text, formula, colours, font, locked, cell type), columns (width, alignment, cell type),
' row heights and custom column headers. Formulas are worked out for real in A1 style: numbers,
' cell references, + - * /, parentheses and SUM(range), as far as the program writes them; a cell
' shows its value formatted by its cell type (currency, number, percent). Edits by the user are
' kept and raise SheetView.CellChanged. SaveExcel writes an Excel 2003 XML Spreadsheet;
' PrintSheet prints the PrintInfo range.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win.Spread.Model
    Public Enum IncludeHeaders
        None = 0
        RowHeadersCustomOnly = 1
        ColumnHeadersCustomOnly = 2
        BothCustomOnly = 3
    End Enum
    Public Enum ReferenceStyle
        A1 = 0
        R1C1 = 1
    End Enum
End Namespace

Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment
        General = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum
    Public Enum PrintType
        All = 0
        CellRange = 1
        CurrentPage = 2
        PageRange = 3
    End Enum
    Public Enum PrintOrientation
        Auto = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Class PrintMargin
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class
    Public Class PrintInfo
        Public Property PrintType As PrintType = PrintType.All
        Public Property ColStart As Integer = -1
        Public Property ColEnd As Integer = -1
        Public Property RowStart As Integer = -1
        Public Property RowEnd As Integer = -1
        Public Property Orientation As PrintOrientation
        Public Property ShowPrintDialog As Boolean
        Public Property Header As String = ""
        Public Property JobName As String = ""
        Public Property Margin As New PrintMargin
    End Class
    Public Class TipAppearance
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
    End Class
    Public Class SheetViewEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As SheetView
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(ByVal view As SheetView, ByVal row As Integer, ByVal column As Integer)
            Me.View = view : Me.Row = row : Me.Column = column
        End Sub
    End Class

    ''' <summary>What one cell holds.</summary>
    Friend Class CellData
        Public Value As Object, Formula As String
        Public BackColor As Color = Color.Empty, ForeColor As Color = Color.Empty
        Public Font As Font, Locked As Boolean?, CellType As BaseCellType
        Public HAlign As CellHorizontalAlignment?
    End Class

    ''' <summary>A cell or a block of cells (r1,c1)-(r2,c2): setting a property sets it on every cell, reading reads the first.</summary>
    Public Class Cell
        Private ReadOnly mSheet As SheetView, r1%, c1%, r2%, c2%
        Friend Sub New(ByVal sheet As SheetView, ByVal row1%, ByVal col1%, ByVal row2%, ByVal col2%)
            mSheet = sheet : r1 = row1 : c1 = col1 : r2 = row2 : c2 = col2
        End Sub
        Private Sub Each_(ByVal act As Action(Of CellData))
            For r = r1 To r2
                For c = c1 To c2
                    act(mSheet.Data(r, c, True))
                Next
            Next
            mSheet.Changed(False)
        End Sub
        Private ReadOnly Property First As CellData
            Get
                Return mSheet.Data(r1, c1, True)
            End Get
        End Property
        Public Property Value As Object
            Get
                Return mSheet.GetValue(r1, c1)
            End Get
            Set(ByVal v As Object)
                Each_(Sub(d)
                          d.Value = v : d.Formula = Nothing
                      End Sub)
            End Set
        End Property
        Public Property Text As String
            Get
                Return mSheet.GetText(r1, c1)
            End Get
            Set(ByVal v As String)
                Each_(Sub(d)
                          d.Value = v : d.Formula = Nothing
                      End Sub)
            End Set
        End Property
        Public Property Formula As String
            Get
                Return If(First.Formula, "")
            End Get
            Set(ByVal v As String)
                Each_(Sub(d) d.Formula = If(String.IsNullOrEmpty(v), Nothing, v.TrimStart("="c)))
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return First.BackColor
            End Get
            Set(ByVal v As Color)
                Each_(Sub(d) d.BackColor = v)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return First.ForeColor
            End Get
            Set(ByVal v As Color)
                Each_(Sub(d) d.ForeColor = v)
            End Set
        End Property
        Public Property Font As Font
            Get
                Return First.Font
            End Get
            Set(ByVal v As Font)
                Each_(Sub(d) d.Font = v)
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return mSheet.IsLocked(r1, c1)
            End Get
            Set(ByVal v As Boolean)
                Each_(Sub(d) d.Locked = v)
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return mSheet.TypeOf_(r1, c1)
            End Get
            Set(ByVal v As BaseCellType)
                Each_(Sub(d) d.CellType = v)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return mSheet.AlignOf(r1, c1)
            End Get
            Set(ByVal v As CellHorizontalAlignment)
                Each_(Sub(d) d.HAlign = v)
            End Set
        End Property
    End Class

    Public Class Cells
        Private ReadOnly mSheet As SheetView
        Friend Sub New(ByVal s As SheetView)
            mSheet = s
        End Sub
        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As Cell
            Get
                Return New Cell(mSheet, row, column, row, column)
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer, ByVal row2 As Integer, ByVal column2 As Integer) As Cell
            Get
                Return New Cell(mSheet, row, column, row2, column2)
            End Get
        End Property
    End Class

    Public Class Column
        Private ReadOnly mSheet As SheetView
        Friend mWidth As Single = 64, mAlign As CellHorizontalAlignment = CellHorizontalAlignment.General, mType As BaseCellType
        Friend Sub New(ByVal s As SheetView)
            mSheet = s
        End Sub
        Public Property Width As Single
            Get
                Return mWidth
            End Get
            Set(ByVal v As Single)
                mWidth = v : mSheet.Changed(True)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return mAlign
            End Get
            Set(ByVal v As CellHorizontalAlignment)
                mAlign = v : mSheet.Changed(False)
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return mType
            End Get
            Set(ByVal v As BaseCellType)
                mType = v : mSheet.Changed(False)
            End Set
        End Property
    End Class
    Public Class Row
        Private ReadOnly mSheet As SheetView
        Friend mHeight As Single = 20
        Friend Sub New(ByVal s As SheetView)
            mSheet = s
        End Sub
        Public Property Height As Single
            Get
                Return mHeight
            End Get
            Set(ByVal v As Single)
                mHeight = v : mSheet.Changed(True)
            End Set
        End Property
    End Class

    ''' <summary>Column header: Cells(0, c).Text is the custom header of column c.</summary>
    Public Class ColumnHeader
        Private ReadOnly mSheet As SheetView
        Friend ReadOnly Texts As New Dictionary(Of Integer, String)
        Friend Sub New(ByVal s As SheetView)
            mSheet = s
        End Sub
        ''' <summary>
        ''' The row argument is ignored, so every header row shares one text per column; Spread
        ''' keeps a separate cell for each row of a multi-row column header.
        ''' </summary>
        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As HeaderCell
            Get
                Return New HeaderCell(Me, column)
            End Get
        End Property
        Public Class HeaderCell
            Private ReadOnly mH As ColumnHeader, mCol As Integer
            Friend Sub New(ByVal h As ColumnHeader, ByVal col As Integer)
                mH = h : mCol = col
            End Sub
            Public Property Text As String
                Get
                    Return If(mH.Texts.ContainsKey(mCol), mH.Texts(mCol), "")
                End Get
                Set(ByVal v As String)
                    mH.Texts(mCol) = v : mH.mSheet.Changed(True)
                End Set
            End Property
        End Class
    End Class
    ''' <summary>Row header: its one column's width and whether it may be resized.</summary>
    Public Class RowHeader
        Public ReadOnly Property Columns As New HeaderColumns
        Public Class HeaderColumn
            Public Property Width As Single = 40
            Public Property Resizable As Boolean = True
        End Class
        Public Class HeaderColumns
            Public ReadOnly Property [Default] As HeaderColumn = New HeaderColumn
            ''' <summary>
            ''' Any index returns the one default column here, whereas Spread's row header can have
            ''' several columns and returns the one at that index.
            ''' </summary>
            Public Function [Get](ByVal index As Integer) As HeaderColumn
                Return [Default]
            End Function
        End Class
    End Class

    Public Class SheetView
        Implements ISupportInitialize
        Friend Owner As FpSpread
        Private ReadOnly mCells As New Dictionary(Of Long, CellData)
        Private ReadOnly mCols As New Dictionary(Of Integer, Column), mRows As New Dictionary(Of Integer, Row)
        Private mRowCount As Integer = 500, mColCount As Integer = 26
        Public Property SheetName As String = "Sheet1"
        ''' <summary>
        ''' Stored and never read: formulas here are always parsed in A1 style, while Spread reads
        ''' and writes them in R1C1 style when this is set to R1C1.
        ''' </summary>
        Public Property ReferenceStyle As Model.ReferenceStyle = Model.ReferenceStyle.A1
        Public Property PrintInfo As New PrintInfo
        Public ReadOnly Property RowHeader As New RowHeader
        Public ReadOnly Property ColumnHeader As ColumnHeader
        Public ReadOnly Property Cells As Cells
        Public Event CellChanged As EventHandler(Of SheetViewEventArgs)

        Public Sub New()
            ColumnHeader = New ColumnHeader(Me)
            Cells = New Cells(Me)
        End Sub
        Public Sub Reset()
            mCells.Clear() : mCols.Clear() : mRows.Clear() : ColumnHeader.Texts.Clear()
            mRowCount = 500 : mColCount = 26
            Changed(True)
        End Sub
        Public Property RowCount As Integer
            Get
                Return mRowCount
            End Get
            Set(ByVal v As Integer)
                mRowCount = v : Changed(True)
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return mColCount
            End Get
            Set(ByVal v As Integer)
                mColCount = v : Changed(True)
            End Set
        End Property
        Public ReadOnly Property Columns(ByVal index As Integer) As Column
            Get
                If Not mCols.ContainsKey(index) Then mCols(index) = New Column(Me)
                Return mCols(index)
            End Get
        End Property
        Public ReadOnly Property Rows(ByVal index As Integer) As Row
            Get
                If Not mRows.ContainsKey(index) Then mRows(index) = New Row(Me)
                Return mRows(index)
            End Get
        End Property

        Friend ReadOnly Property RowsSet As Dictionary(Of Integer, Row)
            Get
                Return mRows
            End Get
        End Property
        Friend Sub Changed(ByVal layout As Boolean)
            If Owner IsNot Nothing Then Owner.SheetChanged(Me, layout)
        End Sub
        Friend Function Data(ByVal r As Integer, ByVal c As Integer, ByVal create As Boolean) As CellData
            Dim k = CLng(r) << 20 Or c
            Dim d As CellData = Nothing
            If Not mCells.TryGetValue(k, d) AndAlso create Then
                d = New CellData : mCells(k) = d
            End If
            Return d
        End Function
        Friend Function IsLocked(ByVal r%, ByVal c%) As Boolean
            Dim d = Data(r, c, False)
            Return d IsNot Nothing AndAlso d.Locked.GetValueOrDefault()
        End Function
        Friend Function TypeOf_(ByVal r%, ByVal c%) As BaseCellType
            Dim d = Data(r, c, False)
            If d IsNot Nothing AndAlso d.CellType IsNot Nothing Then Return d.CellType
            Return If(mCols.ContainsKey(c), mCols(c).mType, Nothing)
        End Function
        Friend Function AlignOf(ByVal r%, ByVal c%) As CellHorizontalAlignment
            Dim d = Data(r, c, False)
            If d IsNot Nothing AndAlso d.HAlign.HasValue Then Return d.HAlign.Value
            Return If(mCols.ContainsKey(c), mCols(c).mAlign, CellHorizontalAlignment.General)
        End Function

        ''' <summary>The cell's value; a formula cell gives its result (Double), NaN on an error such as /0.</summary>
        Public Function GetValue(ByVal row As Integer, ByVal column As Integer) As Object
            Return ValueAt(row, column, 0)
        End Function
        Private Function ValueAt(ByVal r%, ByVal c%, ByVal depth%) As Object
            Dim d = Data(r, c, False)
            If d Is Nothing Then Return Nothing
            If d.Formula Is Nothing Then Return d.Value
            If depth > 100 Then Return Double.NaN   ' circular reference
            Try
                Return New FormulaEval(Me, d.Formula, depth + 1).Run()
            Catch ex As Exception
                Return Double.NaN
            End Try
        End Function
        Friend Function Number(ByVal r%, ByVal c%, ByVal depth%) As Double
            Dim v = ValueAt(r, c, depth)
            If v Is Nothing OrElse TypeOf v Is String AndAlso Not IsNumeric(v) Then Return 0
            Return CDbl(v)
        End Function
        Friend Function IsText(ByVal r%, ByVal c%) As Boolean
            Dim d = Data(r, c, False)
            Return d IsNot Nothing AndAlso d.Formula Is Nothing AndAlso TypeOf d.Value Is String AndAlso Not IsNumeric(d.Value)
        End Function

        ''' <summary>The cell's value as shown, formatted by its cell type.</summary>
        Friend Function GetText(ByVal r%, ByVal c%) As String
            Dim v = GetValue(r, c)
            If v Is Nothing Then Return ""
            If TypeOf v Is Double AndAlso Double.IsNaN(CDbl(v)) Then Return "#VALUE!"
            If TypeOf v Is Double AndAlso Double.IsInfinity(CDbl(v)) Then Return "#DIV/0!"
            Dim t = TypeOf_(r, c)
            If t IsNot Nothing AndAlso (TypeOf v IsNot String OrElse IsNumeric(v)) Then Return t.Format(CDbl(v))
            Return CStr(v)
        End Function

        ''' <summary>Text typed by the user: kept as a number where it reads as one (a percent cell takes 10 as 10%).</summary>
        Friend Sub SetFromUser(ByVal r%, ByVal c%, ByVal input As Object)
            Dim s = CStr(If(input, "")).Trim()
            Dim t = TypeOf_(r, c)
            Dim d = Data(r, c, True)
            d.Formula = Nothing
            If s.StartsWith("=") Then
                d.Formula = s.Substring(1)
            ElseIf t IsNot Nothing Then
                d.Value = t.Parse(s)
            ElseIf IsNumeric(s) Then
                d.Value = CDbl(s)
            Else
                d.Value = s
            End If
            RaiseEvent CellChanged(Me, New SheetViewEventArgs(Me, r, c))
            Changed(False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Works out an A1 formula: numbers, references, ranges in SUM, + - * /, unary signs, parentheses.</summary>
    Friend Class FormulaEval
        Private ReadOnly mSheet As SheetView, s As String, depth As Integer
        Private p As Integer
        Sub New(ByVal sheet As SheetView, ByVal formula As String, ByVal depth As Integer)
            mSheet = sheet : s = formula.Replace(" ", "").Replace("$", "").ToUpperInvariant() : Me.depth = depth
        End Sub
        Function Run() As Double
            Dim v = Expr()
            If p < s.Length Then Throw New FormatException("Bad formula: " & s)
            Return v
        End Function
        Private Function Peek() As Char
            Return If(p < s.Length, s(p), ChrW(0))
        End Function
        Private Function Expr() As Double
            Dim v = Term()
            Do While Peek() = "+"c OrElse Peek() = "-"c
                p += 1
                v = If(s(p - 1) = "+"c, v + Term(), v - Term())
            Loop
            Return v
        End Function
        Private Function Term() As Double
            Dim v = Factor()
            Do While Peek() = "*"c OrElse Peek() = "/"c
                p += 1
                If s(p - 1) = "*"c Then
                    v *= Factor()
                Else
                    Dim dv = Factor()
                    If dv = 0 Then Return Double.PositiveInfinity
                    v /= dv
                End If
            Loop
            Return v
        End Function
        Private Function Factor() As Double
            Dim ch = Peek()
            If ch = "+"c Then p += 1 : Return Factor()
            If ch = "-"c Then p += 1 : Return -Factor()
            If ch = "("c Then
                p += 1
                Dim v = Expr()
                p += 1   ' )
                Return v
            End If
            If Char.IsDigit(ch) OrElse ch = "."c Then
                Dim st = p
                Do While Char.IsDigit(Peek()) OrElse Peek() = "."c : p += 1 : Loop
                Return Double.Parse(s.Substring(st, p - st), Globalization.CultureInfo.InvariantCulture)
            End If
            Dim name = ""
            Do While Char.IsLetter(Peek()) : name &= Peek() : p += 1 : Loop
            ' SUM is the only function evaluated here, and other function names are not
            ' recognised; Spread evaluates its whole built-in function library.
            If Peek() = "("c AndAlso name = "SUM" Then
                p += 1
                Dim total As Double = 0
                Do
                    Dim a = Ref(), b = a
                    If Peek() = ":"c Then p += 1 : b = Ref()
                    For r = Math.Min(a.Item1, b.Item1) To Math.Max(a.Item1, b.Item1)
                        For c = Math.Min(a.Item2, b.Item2) To Math.Max(a.Item2, b.Item2)
                            If Not mSheet.IsText(r, c) Then total += mSheet.Number(r, c, depth)
                        Next
                    Next
                    If Peek() <> ";"c AndAlso Peek() <> ","c Then Exit Do
                    p += 1
                Loop
                p += 1   ' )
                Return total
            End If
            p -= name.Length
            Dim cell = Ref()
            Return mSheet.Number(cell.Item1, cell.Item2, depth)
        End Function
        ''' <summary>A1 reference to (row, column), 0-based.</summary>
        Private Function Ref() As Tuple(Of Integer, Integer)
            Dim col = 0, row = 0
            If Not Char.IsLetter(Peek()) Then Throw New FormatException("Bad formula: " & s)
            Do While Char.IsLetter(Peek()) : col = col * 26 + AscW(Peek()) - 64 : p += 1 : Loop
            Do While Char.IsDigit(Peek()) : row = row * 10 + AscW(Peek()) - 48 : p += 1 : Loop
            Return Tuple.Create(row - 1, col - 1)
        End Function
    End Class

    Public Class SheetViewCollection
        Private ReadOnly mOwner As FpSpread
        Friend ReadOnly Items As New List(Of SheetView)
        Friend Sub New(ByVal owner As FpSpread)
            mOwner = owner
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Integer) As SheetView
            Get
                Return Items(index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Sub Add(ByVal sheet As SheetView)
            sheet.Owner = mOwner : Items.Add(sheet)
            mOwner.SheetChanged(sheet, True)
        End Sub
        Public Sub AddRange(ByVal sheets As SheetView())
            For Each s In sheets : Add(s) : Next
        End Sub
    End Class

    ''' <summary>
    ''' This FpSpread derives from DataGridView, so it exposes grid members that Spread's own
    ''' control does not have.
    ''' </summary>
    Public Class FpSpread
        Inherits DataGridView
        Private mActive As Integer
        Public Property About As String = ""
        ''' <summary>
        ''' Both properties are stored and never read here; in Spread they change how a cell enters
        ''' edit mode and whether it stays there.
        ''' </summary>
        Public Property EditModePermanent As Boolean
        Public Property EditModeReplace As Boolean
        ''' <summary>
        ''' Stored only; no text tips are ever shown by this stub, unlike Spread, which draws its
        ''' text tips with these settings.
        ''' </summary>
        Public Property TextTipAppearance As New TipAppearance
        Public ReadOnly Property Sheets As SheetViewCollection

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            VirtualMode = True
            AllowUserToAddRows = False : AllowUserToDeleteRows = False
            AllowUserToResizeRows = False : SelectionMode = DataGridViewSelectionMode.CellSelect
        End Sub
        ''' <summary>The designer sets Transparent; the grid keeps its own opaque colour then.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(ByVal value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
        Public Property ActiveSheet As SheetView
            Get
                Return If(Sheets.Count = 0, Nothing, Sheets(mActive))
            End Get
            Set(ByVal v As SheetView)
                mActive = Math.Max(0, Sheets.Items.IndexOf(v)) : SheetChanged(v, True)
            End Set
        End Property

        ''' <summary>Brings the grid in line with the active sheet after a change.</summary>
        Friend Sub SheetChanged(ByVal sheet As SheetView, ByVal layout As Boolean)
            If sheet IsNot ActiveSheet Then Return
            If layout Then
                If ColumnCount <> sheet.ColumnCount Then ColumnCount = sheet.ColumnCount
                If RowCount <> sheet.RowCount Then RowCount = sheet.RowCount
                RowHeadersWidth = Math.Max(4, CInt(sheet.RowHeader.Columns.Default.Width))
                For c = 0 To ColumnCount - 1
                    Dim col = MyBase.Columns(c)
                    Dim h = sheet.ColumnHeader.Cells(0, c).Text
                    col.HeaderText = If(h <> "", h, ColumnName(c + 1))
                    col.Width = Math.Max(2, CInt(sheet.Columns(c).Width))
                    col.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
                For Each kv In sheet.RowsSet
                    If kv.Key < RowCount Then MyBase.Rows(kv.Key).Height = Math.Max(2, CInt(kv.Value.mHeight))
                Next
            End If
            Invalidate()
        End Sub

        Private Shared Function ColumnName(ByVal n As Integer) As String
            Dim s = ""
            Do While n > 0
                s = ChrW(65 + (n - 1) Mod 26) & s : n = (n - 1) \ 26
            Loop
            Return s
        End Function

        ''' <summary>Row numbers in the row header, as a spreadsheet shows them.</summary>
        Protected Overrides Sub OnRowPostPaint(ByVal e As DataGridViewRowPostPaintEventArgs)
            MyBase.OnRowPostPaint(e)
            If RowHeadersVisible Then TextRenderer.DrawText(e.Graphics, CStr(e.RowIndex + 1), Font,
                New Rectangle(e.RowBounds.Left, e.RowBounds.Top, RowHeadersWidth, e.RowBounds.Height), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub OnCellValueNeeded(ByVal e As DataGridViewCellValueEventArgs)
            If ActiveSheet IsNot Nothing Then e.Value = ActiveSheet.GetText(e.RowIndex, e.ColumnIndex)
            MyBase.OnCellValueNeeded(e)
        End Sub
        Protected Overrides Sub OnCellValuePushed(ByVal e As DataGridViewCellValueEventArgs)
            If ActiveSheet IsNot Nothing Then ActiveSheet.SetFromUser(e.RowIndex, e.ColumnIndex, e.Value)
            MyBase.OnCellValuePushed(e)
        End Sub
        Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            If ActiveSheet IsNot Nothing AndAlso ActiveSheet.IsLocked(e.RowIndex, e.ColumnIndex) Then e.Cancel = True
            MyBase.OnCellBeginEdit(e)
        End Sub
        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim sh = ActiveSheet
            If sh IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim d = sh.Data(e.RowIndex, e.ColumnIndex, False)
                If d IsNot Nothing Then
                    If d.BackColor <> Color.Empty Then e.CellStyle.BackColor = d.BackColor
                    If d.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = d.ForeColor
                    If d.Font IsNot Nothing Then e.CellStyle.Font = d.Font
                End If
                Dim t = sh.TypeOf_(e.RowIndex, e.ColumnIndex)
                Dim v = sh.GetValue(e.RowIndex, e.ColumnIndex)
                If t IsNot Nothing AndAlso t.NegativeRedFlag AndAlso IsNumeric(v) AndAlso CDbl(v) < 0 Then e.CellStyle.ForeColor = Color.Red
                Select Case sh.AlignOf(e.RowIndex, e.ColumnIndex)
                    Case CellHorizontalAlignment.Left : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    Case CellHorizontalAlignment.Center : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Case CellHorizontalAlignment.Right : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case Else : e.CellStyle.Alignment = If(IsNumeric(v) AndAlso TypeOf v IsNot String, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.MiddleLeft)
                End Select
            End If
            MyBase.OnCellFormatting(e)
        End Sub

        ''' <summary>Writes the sheet(s) as an Excel 2003 XML Spreadsheet; custom column headers become the first row when asked.</summary>
        Public Function SaveExcel(ByVal fileName As String, Optional ByVal flags As Model.IncludeHeaders = Model.IncludeHeaders.None) As Boolean
            ' Spread's SaveExcel writes a binary Excel workbook by default; this stub always
            ' writes Excel 2003 XML Spreadsheet text instead.
            Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
            Dim book As New XElement(ss + "Workbook", New XAttribute(XNamespace.Xmlns + "ss", ss.NamespaceName))
            For Each sh In Sheets.Items
                Dim table As New XElement(ss + "Table")
                Dim lastRow = -1, lastCol = -1
                For r = 0 To sh.RowCount - 1
                    For c = 0 To sh.ColumnCount - 1
                        If sh.GetValue(r, c) IsNot Nothing Then lastRow = Math.Max(lastRow, r) : lastCol = Math.Max(lastCol, c)
                    Next
                Next
                ' Only the column-header bit of the flags is tested, so RowHeadersCustomOnly adds
                ' nothing here, while Spread also writes custom row headers for it.
                If (flags And Model.IncludeHeaders.ColumnHeadersCustomOnly) <> 0 AndAlso sh.ColumnHeader.Texts.Count > 0 Then
                    Dim hr As New XElement(ss + "Row")
                    For c = 0 To Math.Max(lastCol, sh.ColumnHeader.Texts.Keys.Max())
                        hr.Add(New XElement(ss + "Cell", New XElement(ss + "Data", New XAttribute(ss + "Type", "String"), sh.ColumnHeader.Cells(0, c).Text)))
                    Next
                    table.Add(hr)
                End If
                For r = 0 To lastRow
                    Dim row As New XElement(ss + "Row")
                    For c = 0 To lastCol
                        Dim v = sh.GetValue(r, c)
                        Dim num = v IsNot Nothing AndAlso IsNumeric(v) AndAlso Not Double.IsNaN(CDbl(v)) AndAlso Not Double.IsInfinity(CDbl(v))
                        row.Add(New XElement(ss + "Cell", If(v Is Nothing, Nothing, New XElement(ss + "Data", New XAttribute(ss + "Type", If(num, "Number", "String")),
                            If(num, CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture), sh.GetText(r, c))))))
                    Next
                    table.Add(row)
                Next
                book.Add(New XElement(ss + "Worksheet", New XAttribute(ss + "Name", sh.SheetName), table))
            Next
            Dim doc As New XDocument(New XDeclaration("1.0", "utf-8", Nothing), New XProcessingInstruction("mso-application", "progid=""Excel.Sheet"""), book)
            doc.Save(fileName)
            Return True
        End Function

        ''' <summary>Prints the PrintInfo range of a sheet (-1 prints the active one).</summary>
        Public Sub PrintSheet(ByVal sheet As Integer)
            Dim sh = If(sheet < 0, ActiveSheet, Sheets(sheet))
            Dim pi = sh.PrintInfo
            ' PrintType is never read, so the ColStart to RowEnd range is used whatever its value;
            ' Spread prints the whole sheet for PrintType.All and limits output to the range only
            ' for CellRange.
            Dim r0 = Math.Max(0, pi.RowStart), r1 = If(pi.RowEnd < 0, sh.RowCount - 1, Math.Min(pi.RowEnd, sh.RowCount - 1))
            Dim c0 = Math.Max(0, pi.ColStart), c1 = If(pi.ColEnd < 0, sh.ColumnCount - 1, Math.Min(pi.ColEnd, sh.ColumnCount - 1))
            Dim doc As New PrintDocument With {.DocumentName = If(pi.JobName <> "", pi.JobName, sh.SheetName)}
            doc.DefaultPageSettings.Landscape = pi.Orientation = PrintOrientation.Landscape
            doc.DefaultPageSettings.Margins = New Margins(pi.Margin.Left, pi.Margin.Right, pi.Margin.Top, pi.Margin.Bottom)
            Dim nextRow = r0
            AddHandler doc.PrintPage,
                Sub(s, e)
                    Dim f = Font, y As Single = e.MarginBounds.Top
                    If pi.Header <> "" Then e.Graphics.DrawString(pi.Header, f, Brushes.Black, e.MarginBounds.Left, y) : y += f.GetHeight(e.Graphics) * 2
                    Dim total As Single = 0
                    For c = c0 To c1 : total += sh.Columns(c).Width : Next
                    Dim scale = Math.Min(1.0F, e.MarginBounds.Width / Math.Max(1.0F, total))
                    Do While nextRow <= r1 AndAlso y + f.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                        Dim x As Single = e.MarginBounds.Left
                        For c = c0 To c1
                            Dim w = sh.Columns(c).Width * scale
                            Dim fmt As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                            If sh.AlignOf(nextRow, c) = CellHorizontalAlignment.Right Then fmt.Alignment = StringAlignment.Far
                            e.Graphics.DrawString(sh.GetText(nextRow, c), f, Brushes.Black, New RectangleF(x, y, w, f.GetHeight(e.Graphics)), fmt)
                            x += w
                        Next
                        y += f.GetHeight(e.Graphics) * 1.2F : nextRow += 1
                    Loop
                    e.HasMorePages = nextRow <= r1
                End Sub
            If pi.ShowPrintDialog Then
                Using dlg As New PrintDialog With {.Document = doc}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            doc.Print()
        End Sub
    End Class
End Namespace

Namespace FarPoint.Win.Spread.CellType
    Public Enum LeadingZero
        UseRegional = 0
        No = 1
        Yes = 2
    End Enum
    Public Enum CurrencyNegativeFormat
        UseRegional = 0
        ParenthesisSymbolNumber = 1
        MinusSymbolNumber = 2
        SymbolMinusNumber = 3
        SymbolNumberMinus = 4
        MinusSymbolSpaceNumber = 9
    End Enum
    Public Enum CurrencyPositiveFormat
        UseRegional = 0
        SymbolNumber = 1
        NumberSymbol = 2
        SymbolSpaceNumber = 3
        NumberSpaceSymbol = 4
    End Enum

    ''' <summary>How a numeric cell shows and reads its value.</summary>
    Public MustInherit Class BaseCellType
        Public Property DecimalPlaces As Integer = 2
        Public Property ShowSeparator As Boolean
        Friend Overridable ReadOnly Property NegativeRedFlag As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Function Digits(ByVal v As Double) As String
            Return Math.Abs(v).ToString(If(ShowSeparator, "N", "F") & Math.Max(0, DecimalPlaces))
        End Function
        Friend Overridable Function Format(ByVal v As Double) As String
            Return If(v < 0, "-", "") & Digits(v)
        End Function
        Friend Overridable Function Parse(ByVal s As String) As Object
            s = s.Replace(Globalization.NumberFormatInfo.CurrentInfo.CurrencySymbol, "").Replace("¤", "").Replace("%", "").Trim()
            If s = "" Then Return Nothing
            Return If(IsNumeric(s), CObj(CDbl(s)), s)
        End Function
    End Class
    Public Class NumberCellType
        Inherits BaseCellType
    End Class
    Public Class PercentCellType
        Inherits BaseCellType
        Public Sub New()
            DecimalPlaces = 0
        End Sub
        Friend Overrides Function Format(ByVal v As Double) As String
            Return MyBase.Format(v * 100) & "%"
        End Function
        ''' <summary>10 typed in a percent cell is 10%, i.e. 0.1.</summary>
        Friend Overrides Function Parse(ByVal s As String) As Object
            Dim v = MyBase.Parse(s)
            Return If(TypeOf v Is Double, CObj(CDbl(v) / 100), v)
        End Function
    End Class
    Public Class CurrencyCellType
        Inherits BaseCellType
        ''' <summary>The culture's symbol; none where the culture has none (the invariant culture's ¤).</summary>
        Public Property CurrencySymbol As String = Globalization.NumberFormatInfo.CurrentInfo.CurrencySymbol.Replace("¤", "")
        Public Property ShowCurrencySymbol As Boolean = True
        Public Property FixedPoint As Boolean = True
        Public Property LeadingZero As LeadingZero
        Public Property NegativeFormat As CurrencyNegativeFormat
        Public Property PositiveFormat As CurrencyPositiveFormat
        Public Property NegativeRed As Boolean
        Friend Overrides ReadOnly Property NegativeRedFlag As Boolean
            Get
                Return NegativeRed
            End Get
        End Property
        Friend Overrides Function Format(ByVal v As Double) As String
            Dim n = Digits(v)
            If LeadingZero = LeadingZero.No AndAlso n.StartsWith("0.") Then n = n.Substring(1)
            Dim sym = If(ShowCurrencySymbol, CurrencySymbol, "")
            If sym = "" Then Return If(v < 0, "-", "") & n
            If v < 0 Then
                Select Case NegativeFormat
                    Case CurrencyNegativeFormat.ParenthesisSymbolNumber : Return "(" & sym & n & ")"
                    Case CurrencyNegativeFormat.MinusSymbolSpaceNumber : Return "-" & sym & " " & n
                    Case CurrencyNegativeFormat.SymbolMinusNumber : Return sym & "-" & n
                    Case CurrencyNegativeFormat.SymbolNumberMinus : Return sym & n & "-"
                    Case Else : Return "-" & sym & n
                End Select
            End If
            Select Case PositiveFormat
                Case CurrencyPositiveFormat.NumberSymbol : Return n & sym
                Case CurrencyPositiveFormat.SymbolSpaceNumber : Return sym & " " & n
                Case CurrencyPositiveFormat.NumberSpaceSymbol : Return n & " " & sym
                Case Else : Return sym & n
            End Select
        End Function
        Friend Overrides Function Parse(ByVal s As String) As Object
            Return MyBase.Parse(If(CurrencySymbol = "", s, s.Replace(CurrencySymbol, "")))
        End Function
    End Class
End Namespace
