' Stand-in for Infragistics.Win (Infragistics NetAdvantage WinForms, not served by any registry):
' appearances, fonts, value lists and the shared enums the designer files set. An Appearance
' raises Changed so the control that owns it re-applies colours, font, image and alignment.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Collections.ObjectModel

Namespace Infragistics.Win

    ''' <summary>
    ''' Appearance holds colours, font settings, an image and text/image alignment, and most of its
    ''' setters, including those of the FontData it owns, raise Changed. AppearanceSlot subscribes
    ''' to that event and forwards each change to a callback, creating an empty Appearance the first
    ''' time Value is read. ApplyTo copies only the parts that are set (non-empty colours,
    ''' non-Default enums, a set font) onto a WinForms control or a DataGridViewCellStyle, turning
    ''' HAlign/VAlign into ContentAlignment bits. ValueListItemsCollection reports inserts, removals
    ''' and clears to an IValueListOwner, and each item reports its own edits to that same owner.
    ''' ConditionValueAppearance returns the appearance paired with the first OperatorCondition a
    ''' value meets, and UIElement maps a point to a row and column through DataGridView hit
    ''' testing.
    ''' </summary>
    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum
    Public Enum Alpha
        [Default]
        UseAlphaLevel
        Opaque
        Transparent
    End Enum
    Public Enum AutoCompleteMode
        [Default]
        None
        Append
        Suggest
        SuggestAppend
    End Enum
    Public Enum EmbeddableElementDisplayStyle
        [Default]
        Standard
        Office2000
        OfficeXP
        Office2003
        VisualStudio2005
        Office2007
        WindowsVista
    End Enum
    Public Enum GradientStyle
        [Default]
        None
        Vertical
        Horizontal
        BackwardDiagonal
        ForwardDiagonal
        Elliptical
        Rectangular
        Circular
        VerticalBump
        HorizontalBump
    End Enum
    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum
    Public Enum VAlign
        [Default]
        Top
        Middle
        Bottom
    End Enum
    Public Enum HeaderStyle
        [Default]
        Standard
        XPThemed
        WindowsXPCommand
        WindowsVista
    End Enum
    Public Enum TextPlacement
        [Default]
        Above
        After
        Below
        BelowImage
        Hidden
        Left
        Right
        RightOfImage
        WordWrapAtImage
    End Enum
    Public Enum UIElementBorderStyle
        [Default]
        None
        Solid
        Dotted
        Dashed
        Etched
        Inset
        InsetSoft
        Raised
        RaisedSoft
        Rounded1
        Rounded1Etched
        Rounded2
        Rounded3
        Rounded4
        Rounded4Thick
        TwoColor
        WindowsVista
        Office2003
        WindowsXPCommand
        Low
    End Enum
    Public Enum UIElementButtonStyle
        [Default]
        Borderless
        Button
        Button3D
        ButtonSoft
        Flat
        Office2003
        Office2003Button
        Office2003ToolbarButton
        Office2007QuickAccessToolbarButton
        VisualStudio2005Button
        WindowsVistaButton
        WindowsVistaCommandLink
        Popup
    End Enum
    Public Enum ConditionOperator
        [Equals]
        NotEquals
        LessThan
        LessThanOrEqualTo
        GreaterThan
        GreaterThanOrEqualTo
    End Enum

    ''' <summary>Font settings of an Appearance; unset parts keep the control's own font.</summary>
    Public Class FontData
        Private mOwner As Appearance
        Private mBold, mItalic, mUnderline, mStrikeout As DefaultableBoolean
        Private mName As String
        Private mSize As Single
        Friend Sub New(owner As Appearance)
            mOwner = owner
        End Sub
        Private Sub Ch()
            mOwner.OnChanged()
        End Sub
        Private Shared Function ToDB(s As String) As DefaultableBoolean
            If String.Equals(Trim(s), "True", StringComparison.OrdinalIgnoreCase) Then Return DefaultableBoolean.True
            If String.Equals(Trim(s), "False", StringComparison.OrdinalIgnoreCase) Then Return DefaultableBoolean.False
            Return DefaultableBoolean.Default
        End Function
        Public Property Bold As DefaultableBoolean
            Get
                Return mBold
            End Get
            Set(v As DefaultableBoolean)
                mBold = v : Ch()
            End Set
        End Property
        Public Property Italic As DefaultableBoolean
            Get
                Return mItalic
            End Get
            Set(v As DefaultableBoolean)
                mItalic = v : Ch()
            End Set
        End Property
        Public Property Underline As DefaultableBoolean
            Get
                Return mUnderline
            End Get
            Set(v As DefaultableBoolean)
                mUnderline = v : Ch()
            End Set
        End Property
        Public Property Strikeout As DefaultableBoolean
            Get
                Return mStrikeout
            End Get
            Set(v As DefaultableBoolean)
                mStrikeout = v : Ch()
            End Set
        End Property
        Public Property BoldAsString As String
            Get
                Return mBold.ToString()
            End Get
            Set(v As String)
                Bold = ToDB(v)
            End Set
        End Property
        Public Property ItalicAsString As String
            Get
                Return mItalic.ToString()
            End Get
            Set(v As String)
                Italic = ToDB(v)
            End Set
        End Property
        Public Property UnderlineAsString As String
            Get
                Return mUnderline.ToString()
            End Get
            Set(v As String)
                Underline = ToDB(v)
            End Set
        End Property
        Public Property StrikeoutAsString As String
            Get
                Return mStrikeout.ToString()
            End Get
            Set(v As String)
                Strikeout = ToDB(v)
            End Set
        End Property
        Public Property Name As String
            Get
                Return mName
            End Get
            Set(v As String)
                mName = v : Ch()
            End Set
        End Property
        Public Property SizeInPoints As Single
            Get
                Return mSize
            End Get
            Set(v As Single)
                mSize = v : Ch()
            End Set
        End Property
        Friend ReadOnly Property IsSet As Boolean
            Get
                Return mBold <> 0 OrElse mItalic <> 0 OrElse mUnderline <> 0 OrElse mStrikeout <> 0 OrElse Not String.IsNullOrEmpty(mName) OrElse mSize > 0
            End Get
        End Property
        ''' <summary>The base font with the parts set here applied.</summary>
        Friend Function Apply(baseFont As Font) As Font
            If Not IsSet OrElse baseFont Is Nothing Then Return baseFont
            Dim st As FontStyle = baseFont.Style
            If mBold <> 0 Then st = If(mBold = DefaultableBoolean.True, st Or FontStyle.Bold, st And Not FontStyle.Bold)
            If mItalic <> 0 Then st = If(mItalic = DefaultableBoolean.True, st Or FontStyle.Italic, st And Not FontStyle.Italic)
            If mUnderline <> 0 Then st = If(mUnderline = DefaultableBoolean.True, st Or FontStyle.Underline, st And Not FontStyle.Underline)
            If mStrikeout <> 0 Then st = If(mStrikeout = DefaultableBoolean.True, st Or FontStyle.Strikeout, st And Not FontStyle.Strikeout)
            Try
                Return New Font(If(String.IsNullOrEmpty(mName), baseFont.FontFamily.Name, mName), If(mSize > 0, mSize, baseFont.SizeInPoints), st, GraphicsUnit.Point)
            Catch
                Return baseFont
            End Try
        End Function
    End Class

    ''' <summary>Colours, font, image and alignment of an element. Only what is set is applied.</summary>
    Public Class Appearance
        Public Event Changed As EventHandler
        Private mBackColor, mForeColor As Color
        Private mImage As Object
        Private mTextH, mImageH As HAlign
        Private mTextV As VAlign
        Private mFont As FontData
        Public Sub New()
            mFont = New FontData(Me)
        End Sub
        Public Sub New(key As String)
            Me.New()
            Me.Key = key
        End Sub
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Property Key As String
        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(v As Color)
                mBackColor = v : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(v As Color)
                mForeColor = v : OnChanged()
            End Set
        End Property
        ''' <summary>An Image, or the key of an image in the owner's image list.</summary>
        Public Property Image As Object
            Get
                Return mImage
            End Get
            Set(v As Object)
                mImage = v : OnChanged()
            End Set
        End Property
        Public Property TextHAlign As HAlign
            Get
                Return mTextH
            End Get
            Set(v As HAlign)
                mTextH = v : OnChanged()
            End Set
        End Property
        Public Property TextVAlign As VAlign
            Get
                Return mTextV
            End Get
            Set(v As VAlign)
                mTextV = v : OnChanged()
            End Set
        End Property
        Public Property ImageHAlign As HAlign
            Get
                Return mImageH
            End Get
            Set(v As HAlign)
                mImageH = v : OnChanged()
            End Set
        End Property
        Public Property TextHAlignAsString As String
            Get
                Return mTextH.ToString()
            End Get
            Set(v As String)
                Dim h As HAlign
                If [Enum].TryParse(Trim(v), True, h) Then TextHAlign = h
            End Set
        End Property
        Public Property TextVAlignAsString As String
            Get
                Return mTextV.ToString()
            End Get
            Set(v As String)
                Dim a As VAlign
                If [Enum].TryParse(Trim(v), True, a) Then TextVAlign = a
            End Set
        End Property
        Public ReadOnly Property FontData As FontData
            Get
                Return mFont
            End Get
        End Property
        Public Property ImageVAlign As VAlign
        Public Property BackColor2 As Color
        Public Property BackColorAlpha As Alpha
        Public Property BackColorDisabled As Color
        Public Property BackColorDisabled2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property ForeColorDisabled As Color
        Public Property AlphaLevel As Short
        Public Property ThemedElementAlpha As Alpha
        Public Property Cursor As Cursor

        ''' <summary>The Image set here: an Image as is, or a key looked up in the image list.</summary>
        Friend Function GetImage(Optional list As ImageList = Nothing) As Image
            If TypeOf mImage Is Image Then Return DirectCast(mImage, Image)
            If list IsNot Nothing AndAlso mImage IsNot Nothing Then
                If TypeOf mImage Is Integer AndAlso CInt(mImage) >= 0 AndAlso CInt(mImage) < list.Images.Count Then Return list.Images(CInt(mImage))
                If TypeOf mImage Is String AndAlso list.Images.ContainsKey(CStr(mImage)) Then Return list.Images(CStr(mImage))
            End If
            Return Nothing
        End Function
        Friend Shared Function ToContent(h As HAlign, v As VAlign, defH As HAlign) As ContentAlignment
            If h = HAlign.Default Then h = defH
            Dim col As Integer = If(h = HAlign.Center, 1, If(h = HAlign.Right, 2, 0))
            Dim row As Integer = If(v = VAlign.Top, 0, If(v = VAlign.Bottom, 2, 1))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
        Friend Shared Function ToGridAlign(h As HAlign, v As VAlign) As DataGridViewContentAlignment
            Return CType(ToContent(h, v, HAlign.Left), DataGridViewContentAlignment)
        End Function
        ''' <summary>Applies what is set to a control: colours, font, image and text alignment.</summary>
        Friend Sub ApplyTo(c As Control, Optional defH As HAlign = HAlign.Left)
            Try
                If Not mBackColor.IsEmpty Then c.BackColor = mBackColor
            Catch ex As ArgumentException
            End Try
            If Not mForeColor.IsEmpty Then c.ForeColor = mForeColor
            If mFont.IsSet Then c.Font = mFont.Apply(c.Font)
            Dim img As Image = GetImage()
            If TypeOf c Is ButtonBase Then
                Dim b As ButtonBase = DirectCast(c, ButtonBase)
                If img IsNot Nothing Then b.Image = img
                If mTextH <> 0 OrElse mTextV <> 0 Then b.TextAlign = ToContent(mTextH, mTextV, If(TypeOf c Is Button, HAlign.Center, HAlign.Left))
                If mImageH <> 0 OrElse ImageVAlign <> 0 Then b.ImageAlign = ToContent(mImageH, ImageVAlign, HAlign.Center)
                If img IsNot Nothing AndAlso mImageH = 0 AndAlso TypeOf c Is Button Then b.TextImageRelation = TextImageRelation.ImageBeforeText
            ElseIf TypeOf c Is Label Then
                Dim l As Label = DirectCast(c, Label)
                If img IsNot Nothing Then l.Image = img
                If mTextH <> 0 OrElse mTextV <> 0 Then l.TextAlign = ToContent(mTextH, mTextV, defH)
            ElseIf TypeOf c Is TextBox AndAlso mTextH <> 0 Then
                DirectCast(c, TextBox).TextAlign = If(mTextH = HAlign.Right, HorizontalAlignment.Right, If(mTextH = HAlign.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
            End If
        End Sub
        ''' <summary>Applies colours, font and alignment to a grid cell style.</summary>
        Friend Sub ApplyTo(s As DataGridViewCellStyle, baseFont As Font)
            If Not mBackColor.IsEmpty Then s.BackColor = mBackColor
            If Not mForeColor.IsEmpty Then s.ForeColor = mForeColor
            If mFont.IsSet Then s.Font = mFont.Apply(If(s.Font, baseFont))
            If mTextH <> 0 OrElse mTextV <> 0 Then s.Alignment = ToGridAlign(mTextH, mTextV)
        End Sub
    End Class

    ''' <summary>Watches one Appearance slot of an owner and calls back when it or its content changes.</summary>
    Friend Class AppearanceSlot
        Private mApp As Appearance
        Private mOnChange As Action
        Public Sub New(onChange As Action)
            mOnChange = onChange
        End Sub
        Public ReadOnly Property IsSet As Boolean
            Get
                Return mApp IsNot Nothing
            End Get
        End Property
        Public ReadOnly Property Peek As Appearance
            Get
                Return mApp
            End Get
        End Property
        Public Property Value As Appearance
            Get
                If mApp Is Nothing Then [Set](New Appearance())
                Return mApp
            End Get
            Set(v As Appearance)
                [Set](v)
            End Set
        End Property
        Private Sub [Set](v As Appearance)
            If mApp IsNot Nothing Then RemoveHandler mApp.Changed, AddressOf Fire
            mApp = v
            If mApp IsNot Nothing Then AddHandler mApp.Changed, AddressOf Fire
            Fire(Me, EventArgs.Empty)
        End Sub
        Private Sub Fire(sender As Object, e As EventArgs)
            If mOnChange IsNot Nothing Then mOnChange()
        End Sub
    End Class

    ''' <summary>Large/small appearance pair of a toolbar tool.</summary>
    Public Class AppearanceHolder
        Public Property Appearance As Appearance
    End Class

    Friend Interface IValueListOwner
        Sub ItemInserted(index As Integer, item As ValueListItem)
        Sub ItemRemoved(index As Integer)
        Sub ItemsCleared()
        Sub ItemChanged(item As ValueListItem)
    End Interface

    ''' <summary>One entry of a value list: the value kept and the text shown.</summary>
    Public Class ValueListItem
        Private mData As Object
        Private mText As String
        Private mCheck As CheckState
        Friend Owner As IValueListOwner
        Public Sub New()
        End Sub
        Public Sub New(dataValue As Object)
            mData = dataValue
        End Sub
        Public Sub New(dataValue As Object, displayText As String)
            mData = dataValue
            mText = displayText
        End Sub
        Private Sub Ch()
            If Owner IsNot Nothing Then Owner.ItemChanged(Me)
        End Sub
        Public Property DataValue As Object
            Get
                Return mData
            End Get
            Set(v As Object)
                mData = v : Ch()
            End Set
        End Property
        Public Property DisplayText As String
            Get
                If mText IsNot Nothing Then Return mText
                Return If(mData Is Nothing, "", mData.ToString())
            End Get
            Set(v As String)
                mText = v : Ch()
            End Set
        End Property
        ''' <summary>Checked state within an option set; any non-zero value checks the item.</summary>
        Public Property CheckState As CheckState
            Get
                Return mCheck
            End Get
            Set(v As CheckState)
                mCheck = If(v = CheckState.Unchecked, CheckState.Unchecked, CheckState.Checked)
                Ch()
            End Set
        End Property
        Public Property Tag As Object
        Public Property Appearance As Appearance
        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    ''' <summary>Items of a combo or option set; the owner control mirrors every change.</summary>
    Public Class ValueListItemsCollection
        Inherits Collection(Of ValueListItem)
        Private mOwner As IValueListOwner
        Friend Sub New(owner As IValueListOwner)
            mOwner = owner
        End Sub
        Public Overloads Function Add(dataValue As Object) As ValueListItem
            If TypeOf dataValue Is ValueListItem Then
                MyBase.Add(DirectCast(dataValue, ValueListItem))
                Return DirectCast(dataValue, ValueListItem)
            End If
            Dim it As New ValueListItem(dataValue)
            MyBase.Add(it)
            Return it
        End Function
        Public Overloads Function Add(dataValue As Object, displayText As String) As ValueListItem
            Dim it As New ValueListItem(dataValue, displayText)
            MyBase.Add(it)
            Return it
        End Function
        Public Sub AddRange(items As ValueListItem())
            For Each it As ValueListItem In items
                MyBase.Add(it)
            Next
        End Sub
        Public Function ValueListItemFromDataValue(dataValue As Object) As ValueListItem
            Dim i As Integer = IndexOfData(dataValue)
            Return If(i < 0, Nothing, Me(i))
        End Function
        Friend Function IndexOfData(dataValue As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).DataValue, dataValue) Then Return i
            Next
            If dataValue Is Nothing OrElse TypeOf dataValue Is DBNull Then Return -1
            For i As Integer = 0 To Count - 1
                If Me(i).DataValue IsNot Nothing AndAlso String.Equals(Me(i).DataValue.ToString(), dataValue.ToString()) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As ValueListItem)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner
            If mOwner IsNot Nothing Then mOwner.ItemInserted(index, item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            If mOwner IsNot Nothing Then mOwner.ItemRemoved(index)
        End Sub
        Protected Overrides Sub ClearItems()
            For Each it As ValueListItem In Me
                it.Owner = Nothing
            Next
            MyBase.ClearItems()
            If mOwner IsNot Nothing Then mOwner.ItemsCleared()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As ValueListItem)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub
    End Class

    Public Interface ICondition
        Function IsMatch(value As Object) As Boolean
    End Interface

    ''' <summary>Compares a value with a constant, as number when both sides are numbers.</summary>
    Public Class OperatorCondition
        Implements ICondition
        Public Property [Operator] As ConditionOperator
        Public Property CompareValue As Object
        Public Property CaseSensitive As Boolean
        Public Sub New(op As ConditionOperator, compareValue As Object)
            Me.Operator = op
            Me.CompareValue = compareValue
        End Sub
        Public Sub New(op As ConditionOperator, compareValue As Object, caseSensitive As Boolean, valueType As Type)
            Me.New(op, compareValue)
            Me.CaseSensitive = caseSensitive
        End Sub
        Public Function IsMatch(value As Object) As Boolean Implements ICondition.IsMatch
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            Dim c As Integer
            Dim a, b As Double
            If Double.TryParse(value.ToString(), a) AndAlso CompareValue IsNot Nothing AndAlso Double.TryParse(CompareValue.ToString(), b) Then
                c = a.CompareTo(b)
            Else
                c = String.Compare(value.ToString(), If(CompareValue, "").ToString(), Not CaseSensitive)
            End If
            Select Case [Operator]
                Case ConditionOperator.Equals : Return c = 0
                Case ConditionOperator.NotEquals : Return c <> 0
                Case ConditionOperator.LessThan : Return c < 0
                Case ConditionOperator.LessThanOrEqualTo : Return c <= 0
                Case ConditionOperator.GreaterThan : Return c > 0
                Case Else : Return c >= 0
            End Select
        End Function
    End Class

    ''' <summary>Pairs of conditions and appearances: the first condition a value meets picks its appearance.</summary>
    Public Class ConditionValueAppearance
        Private mConds As ICondition()
        Private mApps As Appearance()
        Public Sub New(conditions As ICondition(), appearances As Appearance())
            mConds = conditions
            mApps = appearances
        End Sub
        Public Function GetAppearance(value As Object) As Appearance
            For i As Integer = 0 To Math.Min(mConds.Length, mApps.Length) - 1
                If mConds(i).IsMatch(value) Then Return mApps(i)
            Next
            Return Nothing
        End Function
    End Class

    Public Class PropertyChangedEventArgs
        Inherits EventArgs
        Public Property ChangeInfo As Object
    End Class
    Public Delegate Sub PropertyChangedEventHandler(sender As Object, e As PropertyChangedEventArgs)

    ''' <summary>Point-to-element lookup of a grid: the context is the row, cell or column under the point.</summary>
    Public Class UIElement
        Private mGrid As DataGridView
        Private mRow, mCol As Integer
        Friend Sub New(grid As DataGridView, row As Integer, col As Integer)
            mGrid = grid : mRow = row : mCol = col
        End Sub
        Public Function ElementFromPoint(pt As Point) As UIElement
            Dim h As DataGridView.HitTestInfo = mGrid.HitTest(pt.X, pt.Y)
            Return New UIElement(mGrid, h.RowIndex, h.ColumnIndex)
        End Function
        ''' <summary>The element under the mouse pointer now.</summary>
        Public ReadOnly Property LastElementEntered As UIElement
            Get
                Return ElementFromPoint(mGrid.PointToClient(System.Windows.Forms.Cursor.Position))
            End Get
        End Property
        Public Function GetContext(type As Type) As Object
            Dim g As UltraWinGrid.UltraGrid = TryCast(mGrid, UltraWinGrid.UltraGrid)
            If g Is Nothing Then Return Nothing
            Return g.ContextAt(mRow, mCol, type)
        End Function
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabs
    Public Enum TabOrientation
        [Default]
        TopLeft
        TopRight
        BottomLeft
        BottomRight
        LeftTop
        LeftBottom
        RightTop
        RightBottom
    End Enum
End Namespace
