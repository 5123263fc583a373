' Stand-in for Infragistics.Win.UltraWinGrid (UltraGrid) and its Excel exporter. UltraGrid is a
' DataGridView that copies the rows of its DataSource (DataTable, DataView, DataSet, IList) into
' its own rows, with the columns the designer band defines (caption, width, order, hidden,
' format, alignment, value-based colours); it raises InitializeLayout, InitializeRow,
' AfterRowActivate and SelectionDrag, reports ActiveRow and cell values, writes edits back to the
' source and prints a preview of the rows.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Collections.ObjectModel
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

    Public Enum Activation
        AllowEdit
        ActivateOnly
        NoEdit
        Disabled
    End Enum
    Public Enum AllowAddNew
        [Default]
        No
        Yes
        TemplateOnBottom
        TemplateOnTop
        FixedAddRowOnTop
    End Enum
    Public Enum AutoFitStyle
        None
        ResizeAllColumns
        ExtendLastColumn
    End Enum
    Public Enum CardStyle
        MergedLabels
        StandardLabels
        VariableHeight
        Compressed
    End Enum
    Public Enum CellClickAction
        [Default]
        Edit
        EditAndSelectText
        RowSelect
        CellSelect
    End Enum
    Public Enum ClippingOverride
        [Default]
        Yes
        No
    End Enum
    Public Enum HeaderClickAction
        [Default]
        [Select]
        SortSingle
        SortMulti
        ExternalSortSingle
        ExternalSortMulti
    End Enum
    Public Enum LabelPosition
        [Default]
        None
        Left
        Top
        Right
        Bottom
        LabelOnly
    End Enum
    Public Enum RowConnectorStyle
        [Default]
        None
        Dotted
        Dashed
        Solid
        Inset
        Raised
    End Enum
    Public Enum RowFilterAction
        [Default]
        AppearancesOnly
        DisableFilteredOutRows
        HideFilteredOutRows
    End Enum
    Public Enum RowLayoutStyle
        None
        ColumnLayout
        GroupLayout
    End Enum
    Public Enum RowSizing
        [Default]
        Fixed
        Free
        Sychronized
        AutoFixed
        AutoFree
    End Enum
    Public Enum Scrollbars
        [Default]
        None
        Horizontal
        Vertical
        Both
        Automatic
    End Enum
    Public Enum SelectType
        [Default]
        None
        [Single]
        Extended
        SingleAutoDrag
        ExtendedAutoDrag
    End Enum
    Public Enum SortIndicator
        [Default]
        None
        Ascending
        Descending
        Disabled
    End Enum
    Public Enum TabNavigation
        NextCell
        NextControl
        NextColumn
        NextControlOnLastCell
    End Enum
    Public Enum UpdateMode
        OnCellChange
        OnCellChangeOrLostFocus
        OnRowChange
        OnRowChangeOrLostFocus
        OnUpdate
        OnUpdateOrLostFocus
    End Enum
    Public Enum ViewStyle
        SingleBand
        MultiBand
        Office2003
    End Enum
    Public Enum ViewStyleBand
        Vertical
        Horizontal
        OutlookGroupBy
    End Enum

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
        Public ReadOnly Property Layout As UltraGridLayout
        Public Sub New(layout As UltraGridLayout)
            Me.Layout = layout
        End Sub
    End Class
    Public Delegate Sub InitializeLayoutEventHandler(sender As Object, e As InitializeLayoutEventArgs)

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property ReInitialize As Boolean
        Public Sub New(row As UltraGridRow, reInitialize As Boolean)
            Me.Row = row
            Me.ReInitialize = reInitialize
        End Sub
    End Class
    Public Delegate Sub InitializeRowEventHandler(sender As Object, e As InitializeRowEventArgs)

    ''' <summary>Page header/footer settings the print preview uses.</summary>
    Public Class LogicalPageLayoutInfo
        Public Property FitWidthToPages As Integer
        Public Property PageHeader As String = ""
        Public Property PageHeaderHeight As Integer
        Public ReadOnly Property PageHeaderAppearance As New Appearance
        Public Property PageHeaderBorderStyle As UIElementBorderStyle
        Public Property PageFooter As String = ""
        Public Property PageFooterHeight As Integer
        Public ReadOnly Property PageFooterAppearance As New Appearance
        Public Property PageFooterBorderStyle As UIElementBorderStyle
        Public Property ClippingOverride As ClippingOverride
    End Class

    Public Class CancelablePrintPreviewEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property DefaultLogicalPageLayoutInfo As New LogicalPageLayoutInfo
        Public ReadOnly Property PrintDocument As PrintDocument
        Public Sub New(doc As PrintDocument)
            PrintDocument = doc
        End Sub
    End Class
    Public Delegate Sub InitializePrintPreviewEventHandler(sender As Object, e As CancelablePrintPreviewEventArgs)

    Public Class AddNewBox
        Public Property Prompt As String
        Public Property Hidden As Boolean = True
    End Class
    Public Class GroupByBox
        Public Property Prompt As String
        Public Property Hidden As Boolean
    End Class
    Public Class CardSettings
        Public Property CaptionField As String
        Public Property LabelWidth As Integer
        Public Property MaxCardAreaCols As Integer
        Public Property ShowCaption As Boolean
        Public Property Style As CardStyle
        Public Property Width As Integer
    End Class
    Public Class RowLayoutColumnInfo
        Public Property LabelPosition As LabelPosition
        Public Property PreferredCellSize As Size
        Public Property PreferredLabelSize As Size
    End Class

    ''' <summary>Settings shared by the layout and a band; a band's own setting wins.</summary>
    Public Class UltraGridOverride
        Private mApps As New Dictionary(Of String, AppearanceSlot)
        Friend Notify As Action
        Private mAddNew As AllowAddNew
        Private mDelete, mUpdate, mSelectors As DefaultableBoolean
        Private mClick As HeaderClickAction
        Private mSelRow As SelectType
        Private mMaxSel As Integer
        Private mNull As String
        Private Sub Ch()
            If Notify IsNot Nothing Then Notify()
        End Sub
        Friend Function Slot(name As String) As AppearanceSlot
            Dim s As AppearanceSlot = Nothing
            If Not mApps.TryGetValue(name, s) Then
                s = New AppearanceSlot(AddressOf Ch)
                mApps(name) = s
            End If
            Return s
        End Function
        Public Property ActiveRowAppearance As Appearance
            Get
                Return Slot("ActiveRow").Value
            End Get
            Set(v As Appearance)
                Slot("ActiveRow").Value = v
            End Set
        End Property
        Public Property SelectedRowAppearance As Appearance
            Get
                Return Slot("SelectedRow").Value
            End Get
            Set(v As Appearance)
                Slot("SelectedRow").Value = v
            End Set
        End Property
        Public Property RowAppearance As Appearance
            Get
                Return Slot("Row").Value
            End Get
            Set(v As Appearance)
                Slot("Row").Value = v
            End Set
        End Property
        Public Property CellAppearance As Appearance
            Get
                Return Slot("Cell").Value
            End Get
            Set(v As Appearance)
                Slot("Cell").Value = v
            End Set
        End Property
        Public Property HeaderAppearance As Appearance
            Get
                Return Slot("Header").Value
            End Get
            Set(v As Appearance)
                Slot("Header").Value = v
            End Set
        End Property
        Public Property RowSelectorAppearance As Appearance
            Get
                Return Slot("RowSelector").Value
            End Get
            Set(v As Appearance)
                Slot("RowSelector").Value = v
            End Set
        End Property
        Public Property CardAreaAppearance As Appearance
            Get
                Return Slot("CardArea").Value
            End Get
            Set(v As Appearance)
                Slot("CardArea").Value = v
            End Set
        End Property
        Public Property AllowAddNew As AllowAddNew
            Get
                Return mAddNew
            End Get
            Set(v As AllowAddNew)
                mAddNew = v : Ch()
            End Set
        End Property
        Public Property AllowDelete As DefaultableBoolean
            Get
                Return mDelete
            End Get
            Set(v As DefaultableBoolean)
                mDelete = v : Ch()
            End Set
        End Property
        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return mUpdate
            End Get
            Set(v As DefaultableBoolean)
                mUpdate = v : Ch()
            End Set
        End Property
        Public Property RowSelectors As DefaultableBoolean
            Get
                Return mSelectors
            End Get
            Set(v As DefaultableBoolean)
                mSelectors = v : Ch()
            End Set
        End Property
        Public Property HeaderClickAction As HeaderClickAction
            Get
                Return mClick
            End Get
            Set(v As HeaderClickAction)
                mClick = v : Ch()
            End Set
        End Property
        Public Property SelectTypeRow As SelectType
            Get
                Return mSelRow
            End Get
            Set(v As SelectType)
                mSelRow = v : Ch()
            End Set
        End Property
        Public Property MaxSelectedRows As Integer
            Get
                Return mMaxSel
            End Get
            Set(v As Integer)
                mMaxSel = v : Ch()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return mNull
            End Get
            Set(v As String)
                mNull = v : Ch()
            End Set
        End Property
        ''' <summary>
        ''' These override settings are only stored; nothing in this grid reads them, whereas
        ''' Infragistics applies each of them to the display.
        ''' </summary>
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property HeaderStyle As HeaderStyle
        Public Property RowFilterAction As RowFilterAction
        Public Property RowSelectorWidth As Integer
        Public Property RowSizing As RowSizing
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeGroupByRow As SelectType
    End Class

    Public Class ColumnHeader
        Private mCol As UltraGridColumn
        Private mCaption As String
        Private mPos As Integer
        Private mApp As AppearanceSlot
        Friend Sub New(col As UltraGridColumn)
            mCol = col
            mApp = New AppearanceSlot(AddressOf col.Changed)
        End Sub
        Public Property Caption As String
            Get
                Return If(mCaption, mCol.Key)
            End Get
            Set(v As String)
                mCaption = v : mCol.Changed()
            End Set
        End Property
        Public Property VisiblePosition As Integer
            Get
                Return mPos
            End Get
            Set(v As Integer)
                mPos = v
                Dim g As UltraGrid = mCol.Grid
                If g IsNot Nothing Then g.ApplyOrder()
            End Set
        End Property
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Friend ReadOnly Property AppSlot As AppearanceSlot
            Get
                Return mApp
            End Get
        End Property
    End Class

    ''' <summary>A column of a band; each setting is applied to the grid column of the same key.</summary>
    Public Class UltraGridColumn
        Friend Band As UltraGridBand
        Private mHeader As ColumnHeader
        Private mCellApp As AppearanceSlot
        Private mWidth As Integer
        Private mHidden As Boolean
        Private mFormat As String
        Private mSort As SortIndicator
        Private mAct As Activation
        Private mNull As String
        Private mVBA As ConditionValueAppearance
        Public Sub New(key As String)
            Me.Key = key
            mHeader = New ColumnHeader(Me)
            mCellApp = New AppearanceSlot(AddressOf Changed)
        End Sub
        Public Sub New(key As String, index As Integer)
            Me.New(key)
        End Sub
        ''' <summary>
        ''' Only the sort indicator is kept. The index, value list, sort index and hidden arguments
        ''' are ignored, so a column built this way starts shown even when hidden is True, whereas
        ''' Infragistics takes that argument as the column's Hidden setting.
        ''' </summary>
        Public Sub New(key As String, index As Integer, valueList As Object, sortIndex As Integer, sortIndicator As SortIndicator, hidden As Boolean)
            Me.New(key)
            mSort = sortIndicator
        End Sub
        Friend ReadOnly Property Grid As UltraGrid
            Get
                Return If(Band Is Nothing, Nothing, Band.Grid)
            End Get
        End Property
        Friend Sub Changed()
            Dim g As UltraGrid = Grid
            If g IsNot Nothing Then g.ApplyColumn(Me)
        End Sub
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As ColumnHeader
            Get
                Return mHeader
            End Get
        End Property
        Public Property CellAppearance As Appearance
            Get
                Return mCellApp.Value
            End Get
            Set(v As Appearance)
                mCellApp.Value = v
            End Set
        End Property
        Friend ReadOnly Property CellAppSlot As AppearanceSlot
            Get
                Return mCellApp
            End Get
        End Property
        Public Property Width As Integer
            Get
                Dim g As UltraGrid = Grid
                Dim c As DataGridViewColumn = If(g Is Nothing, Nothing, g.GridColumn(Key))
                Return If(c IsNot Nothing AndAlso mWidth <= 0, c.Width, mWidth)
            End Get
            Set(v As Integer)
                mWidth = v : Changed()
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return mHidden
            End Get
            Set(v As Boolean)
                mHidden = v : Changed()
            End Set
        End Property
        Public Property Format As String
            Get
                Return mFormat
            End Get
            Set(v As String)
                mFormat = v : Changed()
            End Set
        End Property
        Public Property SortIndicator As SortIndicator
            Get
                Return mSort
            End Get
            Set(v As SortIndicator)
                mSort = v : Changed()
            End Set
        End Property
        Public Property CellActivation As Activation
            Get
                Return mAct
            End Get
            Set(v As Activation)
                mAct = v : Changed()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return mNull
            End Get
            Set(v As String)
                mNull = v : Changed()
            End Set
        End Property
        ''' <summary>Colours each cell by the first condition its value meets.</summary>
        Public Property ValueBasedAppearance As ConditionValueAppearance
            Get
                Return mVBA
            End Get
            Set(v As ConditionValueAppearance)
                mVBA = v
                Dim g As UltraGrid = Grid
                If g IsNot Nothing Then g.ApplyValueAppearance(Me)
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Band Is Nothing, -1, Band.Columns.IndexOf(Me))
            End Get
        End Property
        ''' <summary>
        ''' Stored only; filtering, masks, auto-complete and row-layout sizing are not applied to
        ''' the grid column here, unlike Infragistics.
        ''' </summary>
        Public Property DataType As Type
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property AutoCompleteMode As Infragistics.Win.AutoCompleteMode
        Public Property HiddenWhenGroupBy As DefaultableBoolean
        Public Property MaskInput As String
        Public Property PromptChar As Char
        Public ReadOnly Property RowLayoutColumnInfo As New RowLayoutColumnInfo
        Public Property Tag As Object
    End Class

    Public Class ColumnsCollection
        Inherits Collection(Of UltraGridColumn)
        Private mBand As UltraGridBand
        Friend Sub New(band As UltraGridBand)
            mBand = band
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                Dim c As UltraGridColumn = Find(key)
                If c Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return c
            End Get
        End Property
        Friend Function Find(key As String) As UltraGridColumn
            For Each c As UltraGridColumn In Me
                If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
        Public Function Exists(key As String) As Boolean
            Return Find(key) IsNot Nothing
        End Function
        Public Sub AddRange(columns As Object())
            For Each c As Object In columns
                Add(DirectCast(c, UltraGridColumn))
            Next
        End Sub
        Public Overloads Function Add(key As String) As UltraGridColumn
            Dim c As New UltraGridColumn(key)
            Add(c)
            Return c
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As UltraGridColumn)
            MyBase.InsertItem(index, item)
            item.Band = mBand
            item.Changed()
        End Sub
    End Class

    Public Class UltraGridBand
        Friend Layout As UltraGridLayout
        Private mColumns As ColumnsCollection
        Private mOverride As New UltraGridOverride
        ''' <summary>
        ''' The parent index is ignored and bands are never nested. The grid reads settings and
        ''' columns only from Bands(0), while Infragistics builds a band hierarchy from the parent
        ''' index.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
            mColumns = New ColumnsCollection(Me)
            mOverride.Notify = Sub()
                                   Dim g As UltraGrid = Grid
                                   If g IsNot Nothing Then g.ApplyLayout()
                               End Sub
        End Sub
        Friend ReadOnly Property Grid As UltraGrid
            Get
                Return If(Layout Is Nothing, Nothing, Layout.Grid)
            End Get
        End Property
        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As ColumnsCollection
            Get
                Return mColumns
            End Get
        End Property
        Public ReadOnly Property Override As UltraGridOverride
            Get
                Return mOverride
            End Get
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Layout Is Nothing, 0, Layout.Bands.IndexOf(Me))
            End Get
        End Property
        ''' <summary>
        ''' Card view, row layout style and band hiding are stored but have no effect on what this
        ''' grid shows.
        ''' </summary>
        Public ReadOnly Property CardSettings As New CardSettings
        Public Property CardView As Boolean
        Public Property RowLayoutStyle As RowLayoutStyle
        Public Property Hidden As Boolean
    End Class

    Public Class BandsCollection
        Inherits Collection(Of UltraGridBand)
        Private mLayout As UltraGridLayout
        Friend Sub New(layout As UltraGridLayout)
            mLayout = layout
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraGridBand
            Get
                For Each b As UltraGridBand In Me
                    If String.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Throw New ArgumentException("Key not found: " & key, "key")
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As UltraGridBand)
            MyBase.InsertItem(index, item)
            item.Layout = mLayout
            If mLayout.Grid IsNot Nothing Then mLayout.Grid.ApplyLayout()
        End Sub
    End Class

    Public Class UltraGridLayout
        Friend Grid As UltraGrid
        Private mBands As BandsCollection
        Private mOverride As New UltraGridOverride
        Private mApp As AppearanceSlot
        Private mAutoFit As AutoFitStyle
        Private mBorder As UIElementBorderStyle
        Private mScroll As Scrollbars
        Friend Sub New(grid As UltraGrid)
            Me.Grid = grid
            mBands = New BandsCollection(Me)
            mOverride.Notify = AddressOf Ch
            mApp = New AppearanceSlot(AddressOf Ch)
        End Sub
        Private Sub Ch()
            Grid.ApplyLayout()
        End Sub
        Public ReadOnly Property Bands As BandsCollection
            Get
                Return mBands
            End Get
        End Property
        Public ReadOnly Property BandsSerializer As BandsCollection
            Get
                Return mBands
            End Get
        End Property
        Public ReadOnly Property Override As UltraGridOverride
            Get
                Return mOverride
            End Get
        End Property
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Friend ReadOnly Property AppSlot As AppearanceSlot
            Get
                Return mApp
            End Get
        End Property
        Public Property AutoFitStyle As AutoFitStyle
            Get
                Return mAutoFit
            End Get
            Set(v As AutoFitStyle)
                mAutoFit = v : Ch()
            End Set
        End Property
        Public Property BorderStyle As UIElementBorderStyle
            Get
                Return mBorder
            End Get
            Set(v As UIElementBorderStyle)
                mBorder = v : Ch()
            End Set
        End Property
        Public Property Scrollbars As Scrollbars
            Get
                Return mScroll
            End Get
            Set(v As Scrollbars)
                mScroll = v : Ch()
            End Set
        End Property
        Public ReadOnly Property UIElement As UIElement
            Get
                Return New UIElement(Grid, -1, -1)
            End Get
        End Property
        Public ReadOnly Property AddNewBox As New AddNewBox
        Public ReadOnly Property GroupByBox As New GroupByBox
        ''' <summary>
        ''' Caption appearance, view styles, row connectors, tab navigation and priority scrolling
        ''' are only stored; this grid draws none of them.
        ''' </summary>
        Public Property CaptionAppearance As Appearance
        Public Property PriorityScrolling As Boolean
        Public Property RowConnectorColor As Color
        Public Property RowConnectorStyle As RowConnectorStyle
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    ''' <summary>A cell of a row: its value (as in the source), its text (formatted) and colours.</summary>
    Public Class UltraGridCell
        Private mRow As UltraGridRow
        Private mCell As DataGridViewCell
        Private mApp As AppearanceSlot
        Friend Sub New(row As UltraGridRow, cell As DataGridViewCell)
            mRow = row
            mCell = cell
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(mCell.Style, mCell.DataGridView.Font))
        End Sub
        Public ReadOnly Property Row As UltraGridRow
            Get
                Return mRow
            End Get
        End Property
        Public ReadOnly Property Column As UltraGridColumn
            Get
                Return mRow.Grid.BandColumn(mCell.OwningColumn.Name)
            End Get
        End Property
        Public Property Value As Object
            Get
                Return If(mCell.Value, DBNull.Value)
            End Get
            Set(v As Object)
                mCell.Value = v
            End Set
        End Property
        Public ReadOnly Property Text As String
            Get
                Return mRow.Grid.CellText(mCell)
            End Get
        End Property
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property Activation As Activation
            Get
                ' Only AllowEdit or NoEdit is read back, because the setting is held as the cell's
                ' ReadOnly flag: ActivateOnly and Disabled both come back as NoEdit, and Disabled
                ' does not grey or block the cell. Infragistics returns the value that was set.
                Return If(mCell.ReadOnly, Activation.NoEdit, Activation.AllowEdit)
            End Get
            Set(v As Activation)
                mCell.ReadOnly = v <> Activation.AllowEdit
            End Set
        End Property
        Public Sub Activate()
            mRow.Grid.CurrentCell = mCell
        End Sub
    End Class

    Public Class CellsCollection
        Implements IEnumerable(Of UltraGridCell)
        Private mRow As UltraGridRow
        Private mCells As New Dictionary(Of Integer, UltraGridCell)
        Friend Sub New(row As UltraGridRow)
            mRow = row
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As UltraGridCell
            Get
                Dim c As UltraGridCell = Nothing
                If Not mCells.TryGetValue(index, c) Then
                    c = New UltraGridCell(mRow, mRow.GridRow.Cells(index))
                    mCells(index) = c
                End If
                Return c
            End Get
        End Property
        Default Public ReadOnly Property Item(key As String) As UltraGridCell
            Get
                Dim col As DataGridViewColumn = mRow.Grid.GridColumn(key)
                If col Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return Item(col.Index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return mRow.GridRow.Cells.Count
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of UltraGridCell) Implements IEnumerable(Of UltraGridCell).GetEnumerator
            Return Enumerable.Range(0, Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>A row of the grid; Index is its place in the rows as shown.</summary>
    Public Class UltraGridRow
        Friend ReadOnly Grid As UltraGrid
        Friend ReadOnly GridRow As DataGridViewRow
        Private mCells As CellsCollection
        Private mApp As AppearanceSlot
        Friend Sub New(grid As UltraGrid, row As DataGridViewRow)
            Me.Grid = grid
            GridRow = row
            mCells = New CellsCollection(Me)
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(GridRow.DefaultCellStyle, Grid.Font))
        End Sub
        Public ReadOnly Property Index As Integer
            Get
                Return GridRow.Index
            End Get
        End Property
        Public ReadOnly Property Cells As CellsCollection
            Get
                Return mCells
            End Get
        End Property
        Public Property Selected As Boolean
            Get
                Return GridRow.Selected
            End Get
            Set(v As Boolean)
                GridRow.Selected = v
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return Not GridRow.Visible
            End Get
            Set(v As Boolean)
                GridRow.Visible = Not v
            End Set
        End Property
        Public Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        ''' <summary>
        ''' Always the first band, since this grid has a single level of rows; in Infragistics a row
        ''' reports the band it actually belongs to, which may be a child band.
        ''' </summary>
        Public ReadOnly Property Band As UltraGridBand
            Get
                Return Grid.DisplayLayout.Bands(0)
            End Get
        End Property
        Public ReadOnly Property ListObject As Object
            Get
                Return Grid.SourceItem(Index)
            End Get
        End Property
        Public ReadOnly Property IsActiveRow As Boolean
            Get
                Return Grid.ActiveRow Is Me
            End Get
        End Property
        Public Sub Activate()
            Grid.ActiveRow = Me
        End Sub
    End Class

    Public Class RowsCollection
        Implements IEnumerable(Of UltraGridRow)
        Private mGrid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            mGrid = grid
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return mGrid.RowCount0
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                If index < 0 OrElse index >= Count Then Throw New ArgumentOutOfRangeException("index")
                Return mGrid.RowAt(index)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of UltraGridRow) Implements IEnumerable(Of UltraGridRow).GetEnumerator
            Return Enumerable.Range(0, Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Selected
        Private mGrid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            mGrid = grid
        End Sub
        Public ReadOnly Property Rows As List(Of UltraGridRow)
            Get
                Return (From r As DataGridViewRow In mGrid.SelectedRows Where Not r.IsNewRow Order By r.Index Select mGrid.RowAt(r.Index)).ToList()
            End Get
        End Property
        Public ReadOnly Property Cells As List(Of UltraGridCell)
            Get
                Return (From c As DataGridViewCell In mGrid.SelectedCells Where c.RowIndex >= 0 AndAlso c.RowIndex < mGrid.RowCount0 Select mGrid.RowAt(c.RowIndex).Cells(c.ColumnIndex)).ToList()
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Derives from the WinForms DataGridView, so every DataGridView member is exposed as well; the
    ''' Infragistics UltraGrid is not a DataGridView.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView
        Private mLayout As UltraGridLayout
        Private mRows As RowsCollection
        Private mSelected As Selected
        Private mSource As Object
        Private mList As IList
        Private mProps As PropertyDescriptorCollection
        Private mBinding As IBindingList
        Private mDirty, mFilling, mWriting As Boolean
        Private mLastRow As Integer = -1
        Private mDragStart As Point = Point.Empty
        Private mDragged As Boolean

        Public Event InitializeLayout As InitializeLayoutEventHandler
        Public Event InitializeRow As InitializeRowEventHandler
        Public Event AfterRowActivate As EventHandler
        Public Event SelectionDrag As CancelEventHandler
        Public Event InitializePrintPreview As InitializePrintPreviewEventHandler

        Public Sub New()
            mLayout = New UltraGridLayout(Me)
            mRows = New RowsCollection(Me)
            mSelected = New Selected(Me)
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
            Get
                Return mLayout
            End Get
        End Property
        Public Shadows ReadOnly Property Rows As RowsCollection
            Get
                If mDirty Then Fill(False)
                Return mRows
            End Get
        End Property
        Public ReadOnly Property Selected As Selected
            Get
                Return mSelected
            End Get
        End Property
        ''' <summary>
        ''' UpdateMode, UseFlatMode and UseOsThemes are only stored here. Edits reach the source as
        ''' each cell value changes, whatever UpdateMode holds, whereas Infragistics commits edits
        ''' at the moment UpdateMode names.
        ''' </summary>
        Public Property UpdateMode As UpdateMode
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        ''' <summary>The rows shown are copied from this source; changes to a bindable source are
        ''' shown again.</summary>
        Public Shadows Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(v As Object)
                If mBinding IsNot Nothing Then RemoveHandler mBinding.ListChanged, AddressOf SourceChanged
                mSource = v
                mList = Nothing
                If TypeOf v Is IListSource Then
                    mList = DirectCast(v, IListSource).GetList()
                    ' For a DataSet, only its first table is bound, and its relations give no
                    ' child bands, unlike Infragistics, which shows related tables as child bands.
                    If TypeOf v Is DataSet AndAlso DirectCast(v, DataSet).Tables.Count > 0 Then mList = DirectCast(DirectCast(v, DataSet).Tables(0), IListSource).GetList()
                ElseIf TypeOf v Is IList Then
                    mList = DirectCast(v, IList)
                ElseIf TypeOf v Is IEnumerable Then
                    mList = New ArrayList(DirectCast(v, IEnumerable).Cast(Of Object)().ToArray())
                End If
                mBinding = TryCast(mList, IBindingList)
                If mBinding IsNot Nothing Then AddHandler mBinding.ListChanged, AddressOf SourceChanged
                Fill(True)
            End Set
        End Property

        Private Sub SourceChanged(sender As Object, e As ListChangedEventArgs)
            If mWriting OrElse mFilling Then Return
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso mProps IsNot Nothing AndAlso Not mDirty Then
                For Each r As DataGridViewRow In MyBase.Rows
                    If r.Cells.Count > 0 AndAlso Object.Equals(r.Cells(0).Tag, e.NewIndex) Then
                        mFilling = True
                        ' A changed source item is reloaded in place without raising
                        ' InitializeRow, whereas Infragistics raises InitializeRow with
                        ' ReInitialize set to True for a row whose data changed.
                        LoadRow(r, mList(e.NewIndex))
                        mFilling = False
                        Return
                    End If
                Next
            End If
            If Not mDirty Then
                mDirty = True
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() If mDirty Then Fill(False)))
            End If
        End Sub

        Private Sub LoadRow(r As DataGridViewRow, item As Object)
            For i As Integer = 0 To mProps.Count - 1
                Dim v As Object = Nothing
                Try
                    v = mProps(i).GetValue(item)
                Catch ex As Exception
                End Try
                r.Cells(i).Value = v
            Next
        End Sub

        ''' <summary>Copies the source into the grid rows, applies the band settings and raises
        ''' InitializeLayout (when the source is set) and InitializeRow.</summary>
        Private Sub Fill(newSource As Boolean)
            mDirty = False
            mFilling = True
            Dim keep As Integer = If(newSource, -1, If(CurrentRow Is Nothing, -1, CurrentRow.Index))
            Try
                MyBase.Rows.Clear()
                mProps = Nothing
                If mList Is Nothing Then
                    MyBase.Columns.Clear()
                    Return
                End If
                mProps = ListBindingHelper.GetListItemProperties(mList)
                If newSource OrElse MyBase.Columns.Count <> mProps.Count Then
                    MyBase.Columns.Clear()
                    For Each p As PropertyDescriptor In mProps
                        Dim t As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                        Dim c As DataGridViewColumn = If(t Is GetType(Boolean), CType(New DataGridViewCheckBoxColumn(), DataGridViewColumn), New DataGridViewTextBoxColumn())
                        c.Name = p.Name
                        c.HeaderText = p.DisplayName
                        c.ValueType = t
                        c.SortMode = DataGridViewColumnSortMode.Automatic
                        MyBase.Columns.Add(c)
                    Next
                End If
                Dim rows As New List(Of DataGridViewRow)
                For Each item As Object In mList
                    Dim r As New DataGridViewRow()
                    r.CreateCells(Me)
                    LoadRow(r, item)
                    ' each row keeps its place in the source (cell 0 tag), which sorting does not change
                    If r.Cells.Count > 0 Then r.Cells(0).Tag = rows.Count
                    rows.Add(r)
                Next
                If rows.Count > 0 Then MyBase.Rows.AddRange(rows.ToArray())
                If mLayout.Bands.Count = 0 Then mLayout.Bands.Add(New UltraGridBand(If(TypeOf mList Is DataView, DirectCast(mList, DataView).Table.TableName, ""), -1))
                Dim band As UltraGridBand = mLayout.Bands(0)
                For Each c As DataGridViewColumn In MyBase.Columns
                    If band.Columns.Find(c.Name) Is Nothing Then band.Columns.Add(New UltraGridColumn(c.Name))
                Next
                ApplyLayout()
                For Each col As UltraGridColumn In band.Columns
                    ApplyColumn(col)
                Next
                ApplyOrder()
                If newSource Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(mLayout))
                For Each col As UltraGridColumn In band.Columns
                    ApplyValueAppearance(col)
                Next
                ApplySort()
                If InitializeRowEvent IsNot Nothing Then
                    For i As Integer = 0 To RowCount0 - 1
                        ' ReInitialize is always False here, even when a source change refills
                        ' rows that were already shown.
                        RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(RowAt(i), False))
                    Next
                End If
            Finally
                mFilling = False
            End Try
            If keep >= 0 AndAlso keep < RowCount0 Then ActiveRow = RowAt(keep)
            mLastRow = If(newSource OrElse CurrentRow Is Nothing, -1, CurrentRow.Index)
        End Sub

        Friend ReadOnly Property RowCount0 As Integer
            Get
                Dim n As Integer = MyBase.Rows.Count
                If n > 0 AndAlso MyBase.Rows(n - 1).IsNewRow Then n -= 1
                Return n
            End Get
        End Property
        Friend Function RowAt(index As Integer) As UltraGridRow
            Dim r As DataGridViewRow = MyBase.Rows(index)
            If TypeOf r.Tag IsNot UltraGridRow Then r.Tag = New UltraGridRow(Me, r)
            Return DirectCast(r.Tag, UltraGridRow)
        End Function
        Friend Function SourceItem(index As Integer) As Object
            If mList Is Nothing OrElse index < 0 Then Return Nothing
            Dim r As DataGridViewRow = MyBase.Rows(index)
            Return If(r.Cells.Count > 0 AndAlso TypeOf r.Cells(0).Tag Is Integer, mList(CInt(r.Cells(0).Tag)), Nothing)
        End Function
        Friend Function GridColumn(key As String) As DataGridViewColumn
            For Each c As DataGridViewColumn In MyBase.Columns
                If String.Equals(c.Name, key, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
        ''' <summary>The visible columns in display order.</summary>
        Friend Function VisibleColumns() As List(Of DataGridViewColumn)
            Return (From c As DataGridViewColumn In MyBase.Columns Where c.Visible Order By c.DisplayIndex).ToList()
        End Function
        Friend Function BandColumn(key As String) As UltraGridColumn
            If mLayout.Bands.Count = 0 Then Return Nothing
            Return mLayout.Bands(0).Columns.Find(key)
        End Function
        Friend Function CellText(cell As DataGridViewCell) As String
            Dim v As Object = cell.Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return If(cell.OwningColumn.DefaultCellStyle.NullValue, "").ToString()
            Dim f As String = cell.OwningColumn.DefaultCellStyle.Format
            If Not String.IsNullOrEmpty(f) AndAlso TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(f, Nothing)
            Return v.ToString()
        End Function
        Friend Function ContextAt(row As Integer, col As Integer, type As Type) As Object
            If type Is GetType(UltraGridRow) Then Return If(row >= 0 AndAlso row < RowCount0, RowAt(row), Nothing)
            If type Is GetType(UltraGridCell) Then Return If(row >= 0 AndAlso row < RowCount0 AndAlso col >= 0, RowAt(row).Cells(col), Nothing)
            If type Is GetType(UltraGridColumn) Then Return If(col >= 0, BandColumn(MyBase.Columns(col).Name), Nothing)
            Return Nothing
        End Function

        Private Function Eff(Of T As Structure)(pick As Func(Of UltraGridOverride, T)) As T
            If mLayout.Bands.Count > 0 Then
                Dim b As T = pick(mLayout.Bands(0).Override)
                If Convert.ToInt32(b) <> 0 Then Return b
            End If
            Return pick(mLayout.Override)
        End Function
        Private Function EffApp(name As String) As Appearance
            If mLayout.Bands.Count > 0 AndAlso mLayout.Bands(0).Override.Slot(name).IsSet Then Return mLayout.Bands(0).Override.Slot(name).Peek
            Return mLayout.Override.Slot(name).Peek
        End Function

        ''' <summary>Applies the layout and override settings to the grid.</summary>
        Friend Sub ApplyLayout()
            Me.ReadOnly = Eff(Function(o) o.AllowUpdate) = DefaultableBoolean.False
            AllowUserToDeleteRows = Eff(Function(o) o.AllowDelete) = DefaultableBoolean.True AndAlso Not Me.ReadOnly
            RowHeadersVisible = Eff(Function(o) o.RowSelectors) <> DefaultableBoolean.False
            Dim sel As SelectType = Eff(Function(o) o.SelectTypeRow)
            Dim maxSel As Integer = If(mLayout.Bands.Count > 0 AndAlso mLayout.Bands(0).Override.MaxSelectedRows > 0, mLayout.Bands(0).Override.MaxSelectedRows, mLayout.Override.MaxSelectedRows)
            MultiSelect = (sel = SelectType.Extended OrElse sel = SelectType.ExtendedAutoDrag) AndAlso maxSel <> 1
            Dim nullText As String = If(If(mLayout.Bands.Count > 0, mLayout.Bands(0).Override.NullText, Nothing), mLayout.Override.NullText)
            If nullText IsNot Nothing Then DefaultCellStyle.NullValue = nullText
            Dim a As Appearance = EffApp("Cell")
            If a IsNot Nothing Then a.ApplyTo(DefaultCellStyle, Font)
            a = EffApp("Row")
            If a IsNot Nothing Then a.ApplyTo(RowsDefaultCellStyle, Font)
            a = EffApp("Header")
            If a IsNot Nothing Then EnableHeadersVisualStyles = False : a.ApplyTo(ColumnHeadersDefaultCellStyle, Font)
            a = EffApp("RowSelector")
            If a IsNot Nothing AndAlso Not a.BackColor.IsEmpty Then EnableHeadersVisualStyles = False : RowHeadersDefaultCellStyle.BackColor = a.BackColor
            For Each n As String In {"SelectedRow", "ActiveRow"}
                a = EffApp(n)
                If a IsNot Nothing Then
                    If Not a.BackColor.IsEmpty Then DefaultCellStyle.SelectionBackColor = a.BackColor
                    If Not a.ForeColor.IsEmpty Then DefaultCellStyle.SelectionForeColor = a.ForeColor
                End If
            Next
            If mLayout.AppSlot.IsSet AndAlso Not mLayout.AppSlot.Peek.BackColor.IsEmpty Then BackgroundColor = mLayout.AppSlot.Peek.BackColor
            If mLayout.BorderStyle <> UIElementBorderStyle.Default Then MyBase.BorderStyle = If(mLayout.BorderStyle = UIElementBorderStyle.None, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            Select Case mLayout.Scrollbars
                Case UltraWinGrid.Scrollbars.None : ScrollBars = System.Windows.Forms.ScrollBars.None
                Case UltraWinGrid.Scrollbars.Horizontal : ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
                Case UltraWinGrid.Scrollbars.Vertical : ScrollBars = System.Windows.Forms.ScrollBars.Vertical
                Case Else : ScrollBars = System.Windows.Forms.ScrollBars.Both
            End Select
            AutoSizeColumnsMode = If(mLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If mLayout.Bands.Count > 0 Then
                For Each c As UltraGridColumn In mLayout.Bands(0).Columns
                    ApplyColumn(c)
                Next
            End If
        End Sub

        ''' <summary>Applies one band column's settings to the grid column of the same key.</summary>
        Friend Sub ApplyColumn(col As UltraGridColumn)
            Dim c As DataGridViewColumn = GridColumn(col.Key)
            If c Is Nothing OrElse mLayout.Bands.Count = 0 OrElse col.Band IsNot mLayout.Bands(0) Then Return
            c.HeaderText = col.Header.Caption
            c.Visible = Not col.Hidden
            If col.Width > 0 AndAlso (col.Width <> c.Width) Then c.Width = col.Width
            c.DefaultCellStyle.Format = If(col.Format, "")
            If col.NullText IsNot Nothing Then c.DefaultCellStyle.NullValue = col.NullText
            If col.CellAppSlot.IsSet Then col.CellAppSlot.Peek.ApplyTo(c.DefaultCellStyle, Font)
            If col.Header.AppSlot.IsSet Then EnableHeadersVisualStyles = False : col.Header.AppSlot.Peek.ApplyTo(c.HeaderCell.Style, Font)
            If Not Me.ReadOnly Then c.ReadOnly = col.CellActivation <> Activation.AllowEdit
            Dim click As HeaderClickAction = Eff(Function(o) o.HeaderClickAction)
            c.SortMode = If(col.SortIndicator = SortIndicator.Disabled OrElse click = HeaderClickAction.Select, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Automatic)
            If mLayout.AutoFitStyle = AutoFitStyle.ExtendLastColumn Then
                Dim last As DataGridViewColumn = VisibleColumns().LastOrDefault()
                For Each x As DataGridViewColumn In MyBase.Columns
                    x.AutoSizeMode = If(x Is last, DataGridViewAutoSizeColumnMode.Fill, DataGridViewAutoSizeColumnMode.NotSet)
                Next
            End If
        End Sub

        ''' <summary>Orders the grid columns by the band columns' VisiblePosition.</summary>
        Friend Sub ApplyOrder()
            If mLayout.Bands.Count = 0 OrElse MyBase.Columns.Count = 0 Then Return
            Dim band As UltraGridBand = mLayout.Bands(0)
            Dim cols = (From c As DataGridViewColumn In MyBase.Columns
                        Let bc = band.Columns.Find(c.Name)
                        Order By If(bc Is Nothing, Integer.MaxValue, bc.Header.VisiblePosition), c.Index
                        Select c).ToList()
            For i As Integer = 0 To cols.Count - 1
                cols(i).DisplayIndex = i
            Next
        End Sub

        Friend Sub ApplyValueAppearance(col As UltraGridColumn)
            Dim c As DataGridViewColumn = GridColumn(col.Key)
            If c Is Nothing OrElse col.ValueBasedAppearance Is Nothing Then Return
            For i As Integer = 0 To RowCount0 - 1
                Dim a As Appearance = col.ValueBasedAppearance.GetAppearance(MyBase.Rows(i).Cells(c.Index).Value)
                If a IsNot Nothing Then a.ApplyTo(MyBase.Rows(i).Cells(c.Index).Style, Font)
            Next
        End Sub

        Private Sub ApplySort()
            If mLayout.Bands.Count = 0 Then Return
            For Each col As UltraGridColumn In mLayout.Bands(0).Columns
                If col.SortIndicator = SortIndicator.Ascending OrElse col.SortIndicator = SortIndicator.Descending Then
                    Dim c As DataGridViewColumn = GridColumn(col.Key)
                    If c IsNot Nothing Then
                        Try
                            Sort(c, If(col.SortIndicator = SortIndicator.Ascending, ListSortDirection.Ascending, ListSortDirection.Descending))
                        Catch ex As InvalidOperationException
                        End Try
                        Return
                    End If
                End If
            Next
        End Sub

        ''' <summary>The row the user is on; Nothing when none.</summary>
        Public Property ActiveRow As UltraGridRow
            Get
                If CurrentCell Is Nothing OrElse CurrentCell.RowIndex < 0 OrElse CurrentCell.RowIndex >= RowCount0 Then Return Nothing
                Return RowAt(CurrentCell.RowIndex)
            End Get
            Set(v As UltraGridRow)
                If v Is Nothing Then
                    CurrentCell = Nothing
                    Return
                End If
                Dim col As DataGridViewColumn = VisibleColumns().FirstOrDefault()
                If col Is Nothing Then Return
                Try
                    ' Setting ActiveRow here also selects the row, and clears other selected rows
                    ' when MultiSelect is off. In Infragistics, activating a row leaves
                    ' Selected.Rows as it was.
                    CurrentCell = MyBase.Rows(v.Index).Cells(col.Index)
                    If Not MultiSelect Then ClearSelection()
                    v.GridRow.Selected = True
                Catch ex As InvalidOperationException
                End Try
                RaiseRowActivate()
            End Set
        End Property

        ''' <summary>Raises AfterRowActivate when the current row is not the row last activated;
        ''' after a new data source no row is, though the grid shows its first row as current.</summary>
        Private Sub RaiseRowActivate()
            Dim idx As Integer = If(CurrentCell Is Nothing, -1, CurrentCell.RowIndex)
            If mFilling OrElse idx = mLastRow Then Return
            mLastRow = idx
            If idx >= 0 Then RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            RaiseRowActivate()
        End Sub

        Protected Overrides Sub OnCellClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellClick(e)
            RaiseRowActivate()
        End Sub

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If mFilling OrElse mProps Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= mProps.Count Then Return
            Dim item As Object = SourceItem(e.RowIndex)
            If item Is Nothing OrElse mProps(e.ColumnIndex).IsReadOnly Then Return
            mWriting = True
            Try
                Dim v As Object = MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
                mProps(e.ColumnIndex).SetValue(item, If(v, DBNull.Value))
                If TypeOf item Is DataRowView Then DirectCast(item, DataRowView).EndEdit()
            Catch ex As Exception
            Finally
                mWriting = False
            End Try
        End Sub

        Protected Overrides Sub OnUserDeletingRow(e As DataGridViewRowCancelEventArgs)
            MyBase.OnUserDeletingRow(e)
            If e.Cancel Then Return
            Dim item As Object = SourceItem(e.Row.Index)
            If TypeOf item Is DataRowView Then
                mWriting = True
                DirectCast(item, DataRowView).Row.Delete()
                mWriting = False
            End If
        End Sub

        Protected Overrides Sub OnSortCompare(e As DataGridViewSortCompareEventArgs)
            MyBase.OnSortCompare(e)
            If e.Handled Then Return
            Dim a As Object = e.CellValue1, b As Object = e.CellValue2
            Dim an As Boolean = a Is Nothing OrElse TypeOf a Is DBNull, bn As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then
                e.SortResult = If(an AndAlso bn, 0, If(an, -1, 1))
            ElseIf a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then
                e.SortResult = DirectCast(a, IComparable).CompareTo(b)
            Else
                e.SortResult = String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
            End If
            If e.SortResult = 0 Then e.SortResult = e.RowIndex1.CompareTo(e.RowIndex2)
            e.Handled = True
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            mDragged = False
            mDragStart = If(e.Button = MouseButtons.Left AndAlso HitTest(e.X, e.Y).RowIndex >= 0, e.Location, Point.Empty)
        End Sub
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If mDragStart.IsEmpty OrElse mDragged OrElse e.Button <> MouseButtons.Left Then Return
            Dim ds As Size = SystemInformation.DragSize
            If Math.Abs(e.X - mDragStart.X) > ds.Width OrElse Math.Abs(e.Y - mDragStart.Y) > ds.Height Then
                mDragged = True
                RaiseEvent SelectionDrag(Me, New CancelEventArgs())
            End If
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            mDragStart = Point.Empty
        End Sub

        ''' <summary>Shows a print preview of the rows (visible columns, headers, page header and
        ''' footer) on the given document after InitializePrintPreview.</summary>
        Public Sub PrintPreview(Optional layout As UltraGridLayout = Nothing, Optional doc As PrintDocument = Nothing)
            If doc Is Nothing Then doc = New PrintDocument()
            Dim e As New CancelablePrintPreviewEventArgs(doc)
            RaiseEvent InitializePrintPreview(Me, e)
            If e.Cancel Then Return
            Dim info As LogicalPageLayoutInfo = e.DefaultLogicalPageLayoutInfo
            Dim cols = VisibleColumns()
            Dim nextRow As Integer = 0, page As Integer = 0
            Dim begin As PrintEventHandler = Sub(s, a)
                                                  nextRow = 0 : page = 0
                                              End Sub
            Dim printPage As PrintPageEventHandler =
                Sub(s, a)
                    page += 1
                    Dim g As Graphics = a.Graphics, m As Rectangle = a.MarginBounds
                    Dim total As Integer = Math.Max(1, cols.Sum(Function(c) c.Width))
                    ' Any positive FitWidthToPages only shrinks the columns to fit one page width,
                    ' and a wider grid is scaled down the same way even without it. Infragistics
                    ' spreads the width over the number of pages FitWidthToPages names. For
                    ' example, columns totalling 1200 units on a 600-unit margin get scale 0.5
                    ' here whether FitWidthToPages is 1 or 2.
                    Dim scale As Single = If(info.FitWidthToPages > 0 OrElse total > m.Width, Math.Min(1.0F, m.Width / CSng(total)), 1.0F)
                    Dim y As Single = m.Top
                    If info.PageHeader <> "" Then
                        Using f As Font = info.PageHeaderAppearance.FontData.Apply(Font)
                            DrawText(g, info.PageHeader, f, New RectangleF(m.Left, y, m.Width, Math.Max(info.PageHeaderHeight, f.Height + 4)), info.PageHeaderAppearance.TextHAlign)
                            y += Math.Max(info.PageHeaderHeight, f.Height + 4)
                        End Using
                    End If
                    Dim footerH As Single = If(info.PageFooter <> "", Math.Max(info.PageFooterHeight, Font.Height + 4), 0)
                    Dim rowH As Single = (Font.Height + 4) * scale
                    Using f As New Font(Font.FontFamily, Font.SizeInPoints * scale, FontStyle.Bold), fr As New Font(Font.FontFamily, Font.SizeInPoints * scale)
                        Dim x As Single = m.Left
                        For Each c As DataGridViewColumn In cols
                            g.DrawRectangle(Pens.Gray, x, y, c.Width * scale, rowH)
                            g.DrawString(c.HeaderText, f, Brushes.Black, New RectangleF(x + 2, y + 2, c.Width * scale - 4, rowH))
                            x += c.Width * scale
                        Next
                        y += rowH
                        Do While nextRow < RowCount0 AndAlso y + rowH <= m.Bottom - footerH
                            x = m.Left
                            For Each c As DataGridViewColumn In cols
                                Dim cell As DataGridViewCell = MyBase.Rows(nextRow).Cells(c.Index)
                                Dim sf As New StringFormat With {.Alignment = If(c.DefaultCellStyle.Alignment.ToString().EndsWith("Right"), StringAlignment.Far, If(c.DefaultCellStyle.Alignment.ToString().EndsWith("Center"), StringAlignment.Center, StringAlignment.Near)), .Trimming = StringTrimming.EllipsisCharacter}
                                g.DrawString(CellText(cell), fr, Brushes.Black, New RectangleF(x + 2, y + 2, c.Width * scale - 4, rowH), sf)
                                x += c.Width * scale
                            Next
                            y += rowH
                            nextRow += 1
                        Loop
                    End Using
                    If info.PageFooter <> "" Then
                        Using f As Font = info.PageFooterAppearance.FontData.Apply(Font)
                            DrawText(g, info.PageFooter.Replace("<#>", page.ToString()), f, New RectangleF(m.Left, m.Bottom - footerH, m.Width, footerH), info.PageFooterAppearance.TextHAlign)
                        End Using
                    End If
                    a.HasMorePages = nextRow < RowCount0
                End Sub
            AddHandler doc.BeginPrint, begin
            AddHandler doc.PrintPage, printPage
            Try
                Using dlg As New PrintPreviewDialog With {.Document = doc, .Width = 900, .Height = 700}
                    dlg.ShowDialog(FindForm())
                End Using
            Finally
                RemoveHandler doc.BeginPrint, begin
                RemoveHandler doc.PrintPage, printPage
            End Try
        End Sub
        Private Shared Sub DrawText(g As Graphics, text As String, f As Font, r As RectangleF, h As HAlign)
            Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Alignment = If(h = HAlign.Center, StringAlignment.Center, If(h = HAlign.Right, StringAlignment.Far, StringAlignment.Near))}
            g.DrawString(text, f, Brushes.Black, r, sf)
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinGrid.ExcelExport

    ''' <summary>Writes the grid as shown (visible columns in display order, captions, rows) to the
    ''' named file as an Excel 2003 XML spreadsheet (SpreadsheetML), which Excel and LibreOffice open.</summary>
    Public Class UltraGridExcelExporter
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        ''' <summary>
        ''' Always writes SpreadsheetML XML text, whatever extension the file name has, and returns
        ''' the file name. The Infragistics exporter writes a binary Excel workbook and returns the
        ''' Workbook object.
        ''' </summary>
        Public Function Export(grid As UltraGrid, fileName As String) As String
            Dim cols = grid.VisibleColumns()
            Dim esc As Func(Of String, String) = Function(s) System.Security.SecurityElement.Escape(If(s, ""))
            Dim sb As New System.Text.StringBuilder()
            sb.AppendLine("<?xml version=""1.0""?>").AppendLine("<?mso-application progid=""Excel.Sheet""?>")
            sb.AppendLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
            sb.AppendLine("<Styles><Style ss:ID=""h""><Font ss:Bold=""1""/></Style><Style ss:ID=""d""><NumberFormat ss:Format=""Short Date""/></Style></Styles>")
            sb.AppendLine("<Worksheet ss:Name=""Sheet1""><Table>")
            For Each c As DataGridViewColumn In cols
                sb.AppendFormat("<Column ss:Width=""{0}""/>", Math.Max(20, c.Width * 3 \ 4)).AppendLine()
            Next
            sb.Append("<Row>")
            For Each c As DataGridViewColumn In cols
                sb.AppendFormat("<Cell ss:StyleID=""h""><Data ss:Type=""String"">{0}</Data></Cell>", esc(c.HeaderText))
            Next
            sb.AppendLine("</Row>")
            For i As Integer = 0 To grid.Rows.Count - 1
                sb.Append("<Row>")
                For Each c As DataGridViewColumn In cols
                    Dim v As Object = grid.Rows(i).Cells(c.Index).Value
                    If v Is Nothing OrElse TypeOf v Is DBNull Then
                        sb.Append("<Cell/>")
                    ElseIf TypeOf v Is Date Then
                        sb.AppendFormat("<Cell ss:StyleID=""d""><Data ss:Type=""DateTime"">{0:yyyy-MM-ddTHH:mm:ss}</Data></Cell>", v)
                    ElseIf TypeOf v Is Boolean Then
                        sb.AppendFormat("<Cell><Data ss:Type=""Boolean"">{0}</Data></Cell>", If(CBool(v), 1, 0))
                    ElseIf TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                        sb.AppendFormat("<Cell><Data ss:Type=""Number"">{0}</Data></Cell>", Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                    Else
                        sb.AppendFormat("<Cell><Data ss:Type=""String"">{0}</Data></Cell>", esc(v.ToString()))
                    End If
                Next
                sb.AppendLine("</Row>")
            Next
            sb.AppendLine("</Table></Worksheet></Workbook>")
            IO.File.WriteAllText(fileName, sb.ToString(), New System.Text.UTF8Encoding(False))
            Return fileName
        End Function
    End Class

End Namespace
