' Stand-in for the Infragistics WinForms editors, buttons, labels, option sets, masked edit,
' progress bar, scroll bar, calendar combo, status bar and tab control. Each derives from the
' nearest WinForms control and maps the Infragistics members the forms use onto it; members
' that only style are plain properties.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Collections.ObjectModel
Imports Infragistics.Win

Namespace Infragistics.Win.Misc

    Public Class UltraButton
        Inherits Button
        Implements ISupportInitialize
        Private mApp As AppearanceSlot
        Public Sub New()
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me, HAlign.Center))
        End Sub
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(v As Color)
                Try
                    BackColor = v
                Catch ex As ArgumentException
                End Try
            End Set
        End Property
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property ImageSize As Size
        Public Property ShowOutline As Boolean = True
        Public Property ShowFocusRect As Boolean = True
        Public Property UseOsThemes As DefaultableBoolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraLabel
        Inherits Label
        Implements ISupportInitialize
        Private mApp As AppearanceSlot
        Private mOuter As UIElementBorderStyle
        Public Sub New()
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me))
        End Sub
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(v As Color)
                BackColor = v
            End Set
        End Property
        ''' <summary>The outer border is drawn by the label: none, flat or sunken.</summary>
        Public Property BorderStyleOuter As UIElementBorderStyle
            Get
                Return mOuter
            End Get
            Set(v As UIElementBorderStyle)
                mOuter = v
                Select Case v
                    Case UIElementBorderStyle.Default, UIElementBorderStyle.None : BorderStyle = System.Windows.Forms.BorderStyle.None
                    Case UIElementBorderStyle.Inset, UIElementBorderStyle.InsetSoft, UIElementBorderStyle.Etched : BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Case Else : BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                End Select
            End Set
        End Property
        Public Property BorderStyleInner As UIElementBorderStyle
        Public Property ImageSize As Size
        Public Property InnerBorderPadding As Size
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize
        Private mApp As AppearanceSlot
        Private mBorder As UIElementBorderStyle
        Public Sub New()
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me))
        End Sub
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return mBorder
            End Get
            Set(v As UIElementBorderStyle)
                mBorder = v
                MyBase.BorderStyle = If(v = UIElementBorderStyle.None, System.Windows.Forms.BorderStyle.None, If(v = UIElementBorderStyle.Default OrElse v = UIElementBorderStyle.Inset, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property
        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(v As Object)
                Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())
            End Set
        End Property
        Public Property AlwaysInEditMode As Boolean
        Public Property UseOsThemes As DefaultableBoolean
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize
        Private mApp As AppearanceSlot
        Private mInit As Boolean
        Public Sub New()
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me))
        End Sub
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(v As Color)
                Try
                    BackColor = v
                Catch ex As ArgumentException
                End Try
            End Set
        End Property
        Public Property GlyphStyle As Object
        Public Property UseOsThemes As DefaultableBoolean
        ''' <summary>Between BeginInit and EndInit (the designer's settings) a change of Checked
        ''' raises no CheckedChanged.</summary>
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Not mInit Then MyBase.OnCheckedChanged(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
        End Sub
    End Class

    ''' <summary>Radio buttons made from the value list items, laid out from ItemOrigin downwards
    ''' (a new column when the height is used up).</summary>
    Public Class UltraOptionSet
        Inherits Panel
        Implements ISupportInitialize, IValueListOwner
        Private mItems As ValueListItemsCollection
        Private mButtons As New List(Of RadioButton)
        Private mIndex As Integer = -1
        Private mApp As AppearanceSlot
        Private mOrigin As Point
        Private mSpacingH, mSpacingV As Integer
        Private mSetting As Boolean
        Public Event ValueChanged As EventHandler
        Public Sub New()
            mItems = New ValueListItemsCollection(Me)
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me) : ArrangeButtons())
        End Sub
        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                Return mItems
            End Get
        End Property
        Public Property CheckedIndex As Integer
            Get
                Return mIndex
            End Get
            Set(v As Integer)
                If v < -1 OrElse v >= mButtons.Count Then v = -1
                If v = mIndex Then Return
                mSetting = True
                For i As Integer = 0 To mButtons.Count - 1
                    mButtons(i).Checked = (i = v)
                    mItems(i).CheckState = If(i = v, CheckState.Checked, CheckState.Unchecked)
                Next
                mSetting = False
                mIndex = v
                OnValueChanged(EventArgs.Empty)
            End Set
        End Property
        Public Property CheckedItem As ValueListItem
            Get
                Return If(mIndex < 0, Nothing, mItems(mIndex))
            End Get
            Set(v As ValueListItem)
                CheckedIndex = mItems.IndexOf(v)
            End Set
        End Property
        Public Property Value As Object
            Get
                Return If(mIndex < 0, Nothing, mItems(mIndex).DataValue)
            End Get
            Set(v As Object)
                CheckedIndex = mItems.IndexOfData(v)
            End Set
        End Property
        Protected Overridable Sub OnValueChanged(e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(v As Color)
                BackColor = v
            End Set
        End Property
        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public Property ItemOrigin As Point
            Get
                Return mOrigin
            End Get
            Set(v As Point)
                mOrigin = v : ArrangeButtons()
            End Set
        End Property
        Public Property ItemSpacingHorizontal As Integer
            Get
                Return mSpacingH
            End Get
            Set(v As Integer)
                mSpacingH = v : ArrangeButtons()
            End Set
        End Property
        Public Property ItemSpacingVertical As Integer
            Get
                Return mSpacingV
            End Get
            Set(v As Integer)
                mSpacingV = v : ArrangeButtons()
            End Set
        End Property
        Public Property TextIndentation As Integer
        Public Property UseOsThemes As DefaultableBoolean

        Private Sub ItemInserted(index As Integer, item As ValueListItem) Implements IValueListOwner.ItemInserted
            Dim rb As New RadioButton With {.AutoSize = True, .Text = item.DisplayText, .BackColor = Color.Transparent}
            AddHandler rb.CheckedChanged, AddressOf ButtonChanged
            mButtons.Insert(index, rb)
            Controls.Add(rb)
            If mIndex >= index Then mIndex += 1
            If item.CheckState = CheckState.Checked Then CheckedIndex = index
            ArrangeButtons()
        End Sub
        Private Sub ItemRemoved(index As Integer) Implements IValueListOwner.ItemRemoved
            Controls.Remove(mButtons(index))
            mButtons(index).Dispose()
            mButtons.RemoveAt(index)
            If mIndex = index Then mIndex = -1 : OnValueChanged(EventArgs.Empty) Else If mIndex > index Then mIndex -= 1
            ArrangeButtons()
        End Sub
        Private Sub ItemsCleared() Implements IValueListOwner.ItemsCleared
            For Each rb As RadioButton In mButtons
                Controls.Remove(rb)
                rb.Dispose()
            Next
            mButtons.Clear()
            If mIndex >= 0 Then mIndex = -1 : OnValueChanged(EventArgs.Empty)
        End Sub
        Private Sub ItemChanged(item As ValueListItem) Implements IValueListOwner.ItemChanged
            Dim i As Integer = mItems.IndexOf(item)
            If i < 0 OrElse mSetting Then Return
            mButtons(i).Text = item.DisplayText
            If item.CheckState = CheckState.Checked AndAlso mIndex <> i Then CheckedIndex = i
            If item.CheckState = CheckState.Unchecked AndAlso mIndex = i Then CheckedIndex = -1
            ArrangeButtons()
        End Sub
        Private Sub ButtonChanged(sender As Object, e As EventArgs)
            If mSetting Then Return
            Dim rb As RadioButton = DirectCast(sender, RadioButton)
            If rb.Checked Then CheckedIndex = mButtons.IndexOf(rb)
        End Sub
        ''' <summary>An item is as high as its text (at least its 13-pixel round glyph), as in the real
        ''' option set; a WinForms radio button adds padding to that, so it is centred on its item.</summary>
        Private Sub ArrangeButtons()
            Dim x As Integer = mOrigin.X + Padding.Left, y As Integer = mOrigin.Y, colW As Integer = 0
            Dim h As Integer = Math.Max(Font.Height, 13)
            For Each rb As RadioButton In mButtons
                rb.Font = Font
                rb.ForeColor = ForeColor
                Dim sz As Size = rb.PreferredSize
                rb.Size = sz   ' Mono's AutoSize keeps the default width, which covered the next item's button
                If y > mOrigin.Y AndAlso y + h > ClientSize.Height Then
                    x += colW + mSpacingH : y = mOrigin.Y : colW = 0
                End If
                rb.Location = New Point(x, y - (sz.Height - h) \ 2)
                y += h + mSpacingV
                colW = Math.Max(colW, sz.Width)
            Next
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ArrangeButtons()
        End Sub
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ArrangeButtons()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ArrangeButtons()
        End Sub
    End Class

    ''' <summary>Combo over the WinForms ComboBox: its list mirrors Items (ValueListItems, shown by
    ''' DisplayText); Value is the DataValue of the chosen item, or the text typed.</summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize, IValueListOwner
        Private mItems As ValueListItemsCollection
        Private mApp As AppearanceSlot
        Private mAuto As Infragistics.Win.AutoCompleteMode
        Private mListWidth As Integer
        Private mLast As Object
        Public Event ValueChanged As EventHandler
        Public Sub New()
            mItems = New ValueListItemsCollection(Me)
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me))
        End Sub
        Public Shadows ReadOnly Property Items As ValueListItemsCollection
            Get
                Return mItems
            End Get
        End Property
        Public Property Value As Object
            Get
                If SelectedIndex >= 0 AndAlso SelectedIndex < mItems.Count AndAlso mItems(SelectedIndex).DisplayText = Text Then Return mItems(SelectedIndex).DataValue
                Return Text
            End Get
            Set(v As Object)
                Dim i As Integer = mItems.IndexOfData(v)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    If SelectedIndex <> -1 Then SelectedIndex = -1
                    Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())
                End If
            End Set
        End Property
        Protected Overridable Sub OnValueChanged(e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FireValue()
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            FireValue()
        End Sub
        Private Sub FireValue()
            Dim v As Object = Value
            If Object.Equals(v, mLast) Then Return
            mLast = v
            OnValueChanged(EventArgs.Empty)
        End Sub
        Public Shadows Property AutoCompleteMode As Infragistics.Win.AutoCompleteMode
            Get
                Return mAuto
            End Get
            Set(v As Infragistics.Win.AutoCompleteMode)
                mAuto = v
                Try
                    MyBase.AutoCompleteSource = AutoCompleteSource.ListItems
                    MyBase.AutoCompleteMode = If(v = Infragistics.Win.AutoCompleteMode.Append, System.Windows.Forms.AutoCompleteMode.Append,
                        If(v = Infragistics.Win.AutoCompleteMode.Suggest, System.Windows.Forms.AutoCompleteMode.Suggest,
                        If(v = Infragistics.Win.AutoCompleteMode.SuggestAppend, System.Windows.Forms.AutoCompleteMode.SuggestAppend, System.Windows.Forms.AutoCompleteMode.None)))
                Catch ex As Exception
                End Try
            End Set
        End Property
        Public Property DropDownListWidth As Integer
            Get
                Return mListWidth
            End Get
            Set(v As Integer)
                mListWidth = v
                If v > 0 Then DropDownWidth = v
            End Set
        End Property
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        ''' <summary>
        ''' Stored only, so the list never gains most-recently-used entries. Infragistics, by
        ''' contrast, keeps up to this many of the last chosen values at the head of the drop-down
        ''' list.
        ''' </summary>
        Public Property MaxMRUItems As Integer
        Public Property UseOsThemes As DefaultableBoolean

        Private Sub ItemInserted(index As Integer, item As ValueListItem) Implements IValueListOwner.ItemInserted
            MyBase.Items.Insert(index, item)
        End Sub
        Private Sub ItemRemoved(index As Integer) Implements IValueListOwner.ItemRemoved
            MyBase.Items.RemoveAt(index)
        End Sub
        Private Sub ItemsCleared() Implements IValueListOwner.ItemsCleared
            MyBase.Items.Clear()
        End Sub
        Private Sub ItemChanged(item As ValueListItem) Implements IValueListOwner.ItemChanged
            Dim i As Integer = mItems.IndexOf(item)
            If i >= 0 Then MyBase.Items(i) = item
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraDateTimeEditor
        Inherits Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Public Property PromptChar As Char
        Public Shadows Property BorderStyle As UIElementBorderStyle
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit

    Public Enum EditAsType
        UseSpecifiedMask
        [String]
        [Integer]
        [Double]
        Currency
        [Date]
        Time
        DateTime
        Percent
    End Enum

    ''' <summary>Masked editor for the numeric masks the forms use ("nnnnnn", "nn"): accepts digits
    ''' (and sign and decimal point unless EditAs is Integer) up to the mask length.</summary>
    Public Class UltraMaskedEdit
        Inherits TextBox
        Implements ISupportInitialize
        Private mMask As String = ""
        Private mApp As AppearanceSlot
        Public Sub New()
            mApp = New AppearanceSlot(Sub() If mApp.IsSet Then mApp.Peek.ApplyTo(Me))
        End Sub
        Public Property EditAs As EditAsType
        ''' <summary>
        ''' Stored only, so empty mask positions show nothing while the user edits. Infragistics
        ''' fills those positions with this prompt character.
        ''' </summary>
        Public Property PromptChar As Char = "_"c
        Public Property InputMask As String
            Get
                Return mMask
            End Get
            Set(v As String)
                mMask = If(v, "")
                Dim n As Integer = 0
                For Each ch As Char In mMask
                    If ch = "n"c OrElse ch = "#"c OrElse ch = "9"c Then n += 1
                Next
                MaxLength = If(n > 0 AndAlso mMask.Trim("n"c, "#"c, "9"c) = "", n, 32767)
            End Set
        End Property
        Private ReadOnly Property Numeric As Boolean
            Get
                Return mMask <> "" AndAlso mMask.Trim("n"c, "#"c, "9"c, "."c, ","c, "-"c) = ""
            End Get
        End Property
        Public Property Value As Object
            Get
                If Not Numeric AndAlso EditAs <> EditAsType.Integer AndAlso EditAs <> EditAsType.Double AndAlso EditAs <> EditAsType.Percent Then Return Text
                Dim d As Double
                If Not Double.TryParse(Text.Trim(), d) Then Return If(Text.Trim() = "", CObj(DBNull.Value), Text)
                If EditAs = EditAsType.Integer Then Return CInt(Math.Truncate(d))
                Return d
            End Get
            Set(v As Object)
                Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())
            End Set
        End Property
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Numeric AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
                If EditAs = EditAsType.Integer OrElse Not (e.KeyChar = "-"c OrElse e.KeyChar = "."c OrElse e.KeyChar = ","c) Then e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub
        Public Shadows Property Appearance As Appearance
            Get
                Return mApp.Value
            End Get
            Set(v As Appearance)
                mApp.Value = v
            End Set
        End Property
        Public Property UseOsThemes As DefaultableBoolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinProgressBar

    ''' <summary>Progress bar; Value is kept within Minimum..Maximum.</summary>
    Public Class UltraProgressBar
        Inherits ProgressBar
        Implements ISupportInitialize
        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(v As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property
        Public Shadows Property Maximum As Integer
            Get
                Return MyBase.Maximum
            End Get
            Set(v As Integer)
                If MyBase.Value > v Then MyBase.Value = Math.Max(MyBase.Minimum, v)
                MyBase.Maximum = v
            End Set
        End Property
        Public Property BorderStyle As UIElementBorderStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinScrollBar

    Public Class ScrollBarInfo
        Private mOwner As UltraScrollBar
        Private mOrient As Orientation = Orientation.Horizontal
        Friend Sub New(owner As UltraScrollBar)
            mOwner = owner
        End Sub
        Public Property Enabled As Boolean = True
        Public Property SetFocusOnClick As Boolean
        Public Property Orientation As Orientation
            Get
                Return mOrient
            End Get
            Set(v As Orientation)
                mOrient = v : mOwner.MakeBar()
            End Set
        End Property
    End Class

    ''' <summary>Hosts a WinForms VScrollBar or HScrollBar by ScrollBarInfo.Orientation and passes
    ''' on its values, Scroll and MouseUp.</summary>
    Public Class UltraScrollBar
        Inherits Control
        Implements ISupportInitialize
        Private mBar As ScrollBar
        Private mInfo As ScrollBarInfo
        Public Event Scroll As ScrollEventHandler
        Public Event ValueChanged As EventHandler
        Public Sub New()
            mInfo = New ScrollBarInfo(Me)
            MakeBar()
        End Sub
        Friend Sub MakeBar()
            Dim min As Integer = 0, max As Integer = 100, val As Integer = 0, sm As Integer = 1, lg As Integer = 10
            If mBar IsNot Nothing Then
                min = mBar.Minimum : max = mBar.Maximum : val = mBar.Value : sm = mBar.SmallChange : lg = mBar.LargeChange
                Controls.Remove(mBar)
                mBar.Dispose()
            End If
            mBar = If(mInfo.Orientation = Orientation.Vertical, CType(New VScrollBar(), ScrollBar), New HScrollBar())
            mBar.Minimum = min : mBar.Maximum = max : mBar.SmallChange = sm : mBar.LargeChange = lg : mBar.Value = val
            mBar.Dock = DockStyle.Fill
            AddHandler mBar.Scroll, Sub(s, e) RaiseEvent Scroll(Me, e)
            AddHandler mBar.ValueChanged, Sub(s, e) RaiseEvent ValueChanged(Me, e)
            AddHandler mBar.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler mBar.MouseDown, Sub(s, e) OnMouseDown(e)
            Controls.Add(mBar)
        End Sub
        Public ReadOnly Property ScrollBarInfo As ScrollBarInfo
            Get
                Return mInfo
            End Get
        End Property
        Public Property Minimum As Integer
            Get
                Return mBar.Minimum
            End Get
            Set(v As Integer)
                mBar.Minimum = v
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return mBar.Maximum
            End Get
            Set(v As Integer)
                mBar.Maximum = v
            End Set
        End Property
        Public Property Value As Integer
            Get
                Return mBar.Value
            End Get
            Set(v As Integer)
                mBar.Value = Math.Max(mBar.Minimum, Math.Min(mBar.Maximum, v))
            End Set
        End Property
        Public Property SmallChange As Integer
            Get
                Return mBar.SmallChange
            End Get
            Set(v As Integer)
                mBar.SmallChange = v
            End Set
        End Property
        Public Property LargeChange As Integer
            Get
                Return mBar.LargeChange
            End Get
            Set(v As Integer)
                mBar.LargeChange = v
            End Set
        End Property
        Public Property NonAutoSize As Size
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule

    Public Enum SpinIncrementUnit
        None
        Days
        Weeks
        Months
        Years
    End Enum

    ''' <summary>Date picker whose Value may be empty (Nothing): Text is then "". Text and Value
    ''' take a date or a date string in the current culture.</summary>
    Public Class UltraCalendarCombo
        Inherits DateTimePicker
        Implements ISupportInitialize
        Private mNull As Boolean
        Private mButtons As New List(Of CalendarCombo.DateButton)
        ''' <summary>Day-first forms tried when the current culture does not read the text.</summary>
        Private Shared ReadOnly DateForms As String() = {"d/M/yyyy", "d/M/yy", "d-M-yyyy", "d.M.yyyy", "yyyyMMdd", "yyyy-MM-dd", "d/M/yyyy H:mm:ss"}
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        Public Shadows Property Value As Object
            Get
                Return If(mNull, Nothing, CObj(MyBase.Value))
            End Get
            Set(v As Object)
                Dim d As Date
                If v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso Trim(CStr(v)) = "") Then
                    If Not mNull Then mNull = True : Invalidate() : OnValueChanged(EventArgs.Empty)
                    Return
                End If
                If TypeOf v Is Date Then
                    d = CDate(v)
                ElseIf Not Date.TryParse(v.ToString(), d) AndAlso Not Date.TryParseExact(Trim(v.ToString()), DateForms, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
                    Throw New FormatException("Not a date: " & v.ToString())
                End If
                If d < MinDate Then d = MinDate
                If d > MaxDate Then d = MaxDate
                Dim wasNull As Boolean = mNull
                mNull = False
                If MyBase.Value <> d Then
                    MyBase.Value = d
                ElseIf wasNull Then
                    Invalidate() : OnValueChanged(EventArgs.Empty)
                End If
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return If(mNull, "", MyBase.Value.ToShortDateString())
            End Get
            Set(v As String)
                Value = v
            End Set
        End Property
        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            MyBase.OnTextChanged(e)
        End Sub
        ''' <summary>
        ''' Only kept, not shown: nothing here reads the list, so no date button reaches the
        ''' drop-down. Infragistics shows each date button in its drop-down calendar.
        ''' </summary>
        Public ReadOnly Property DateButtons As List(Of CalendarCombo.DateButton)
            Get
                Return mButtons
            End Get
        End Property
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property NonAutoSizeHeight As Integer
        Public Property SpinButtonIncrement As SpinIncrementUnit
        Public Property UseOsThemes As DefaultableBoolean
        Public Property AllowNull As Boolean = True
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
    Public Class DateButton
        Public Property Caption As String
        Public Property [Date] As Date
        Public Property Type As Integer
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinStatusBar

    Public Enum PanelStyle
        Text
        AutoStatusText
        Button
        ControlContainer
        [Date]
        DateTime
        DateWithUserFormat
        Image
        KeyState
        KeyStateLock
        LogoImageAndText
        MDIList
        Progress
        ResizeGrip
        Time
        ZoomSlider
    End Enum
    Public Enum KeyState
        CapsLock
        Caps = 0
        NumLock
        ScrollLock
        Insert
    End Enum
    Public Enum KeyStateDisplayStyle
        [Default]
        Caps
        Flag
        IconAndText
        Image
        ImageAndText
        Indicator
        Off
        Symbol
        Text
        Toggle
        UnicodeCharacter
    End Enum

    Public Class KeyStateInfo
        Public Property Key As KeyState
        Public Property DisplayStyle As KeyStateDisplayStyle
    End Class

    ''' <summary>One status bar panel, shown as a ToolStripStatusLabel. Date, time and key-state
    ''' panels show the current date, time and lock-key state.</summary>
    Public Class UltraStatusPanel
        Friend ReadOnly Label As New ToolStripStatusLabel()
        Private mApp As AppearanceSlot
        Private mStyle As PanelStyle
        Private mWidth As Integer
        Public Sub New()
            mApp = New AppearanceSlot(AddressOf ApplyApp)
            Label.TextAlign = ContentAlignment.MiddleLeft
        End Sub
        Private Sub ApplyApp()
            If Not mApp.IsSet Then Return
            Dim a As Appearance = mApp.Peek
            If Not a.BackColor.IsEmpty Then Label.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then Label.ForeColor = a.ForeColor
            If a.GetImage() IsNot Nothing Then Label.Image = a.GetImage()
        End Sub
        Public Property Key As String
        Public Property Text As String
            Get
                Return Label.Text
            End Get
            Set(v As String)
                Label.Text = v
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(v As Integer)
                mWidth = v
                Label.AutoSize = v <= 0
                If v > 0 Then Label.Size = New Size(v, Label.Font.Height + 4)
            End Set
        End Property
        Public Property Style As PanelStyle
            Get
                Return mStyle
            End Get
            Set(v As PanelStyle)
                mStyle = v : Refresh()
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
        Public Property DateTimeFormat As String
        Public ReadOnly Property KeyStateInfo As New KeyStateInfo
        ''' <summary>
        ''' Read back through the ToolStripStatusLabel. ToolStripItem.Visible gives False while the
        ''' status bar itself is not on screen, so this can read False after True was set. The
        ''' Infragistics panel's Visible gives back the value that was set.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return Label.Visible
            End Get
            Set(v As Boolean)
                Label.Visible = v
            End Set
        End Property
        Public Property SizingMode As Integer
        Friend ReadOnly Property IsLive As Boolean
            Get
                Return mStyle = PanelStyle.Date OrElse mStyle = PanelStyle.DateTime OrElse mStyle = PanelStyle.DateWithUserFormat OrElse mStyle = PanelStyle.Time OrElse mStyle = PanelStyle.KeyState OrElse mStyle = PanelStyle.KeyStateLock
            End Get
        End Property
        Friend Sub Refresh()
            Select Case mStyle
                Case PanelStyle.Date : Label.Text = Now.ToShortDateString()
                Case PanelStyle.Time : Label.Text = Now.ToShortTimeString()
                Case PanelStyle.DateTime : Label.Text = Now.ToShortDateString() & " " & Now.ToShortTimeString()
                Case PanelStyle.DateWithUserFormat : Label.Text = Now.ToString(If(String.IsNullOrEmpty(DateTimeFormat), "d", DateTimeFormat))
                Case PanelStyle.KeyState, PanelStyle.KeyStateLock
                    Dim k As Keys = If(KeyStateInfo.Key = KeyState.NumLock, Keys.NumLock, If(KeyStateInfo.Key = KeyState.ScrollLock, Keys.Scroll, If(KeyStateInfo.Key = KeyState.Insert, Keys.Insert, Keys.CapsLock)))
                    Dim name As String = If(KeyStateInfo.Key = KeyState.NumLock, "NUM", If(KeyStateInfo.Key = KeyState.ScrollLock, "SCRL", If(KeyStateInfo.Key = KeyState.Insert, "INS", "CAPS")))
                    Dim locked As Boolean = False
                    Try
                        locked = Control.IsKeyLocked(k)
                    Catch ex As Exception
                    End Try
                    Label.Text = name
                    Label.Enabled = locked
            End Select
        End Sub
    End Class

    Public Class UltraStatusPanelsCollection
        Inherits Collection(Of UltraStatusPanel)
        Private mBar As UltraStatusBar
        Friend Sub New(bar As UltraStatusBar)
            mBar = bar
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraStatusPanel
            Get
                For Each p As UltraStatusPanel In Me
                    If String.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Throw New ArgumentException("Key not found: " & key, "key")
            End Get
        End Property
        Public Function Exists(key As String) As Boolean
            Return Me.Any(Function(p) String.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Sub AddRange(panels As UltraStatusPanel())
            For Each p As UltraStatusPanel In panels
                Add(p)
            Next
        End Sub
        Public Overloads Function Add(key As String) As UltraStatusPanel
            Dim p As New UltraStatusPanel With {.Key = key}
            Add(p)
            Return p
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As UltraStatusPanel)
            MyBase.InsertItem(index, item)
            mBar.Items.Insert(index, item.Label)
            mBar.PanelsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            mBar.Items.Remove(Me(index).Label)
            MyBase.RemoveItem(index)
        End Sub
        Protected Overrides Sub ClearItems()
            For Each p As UltraStatusPanel In Me
                mBar.Items.Remove(p.Label)
            Next
            MyBase.ClearItems()
        End Sub
    End Class

    ''' <summary>Status bar over StatusStrip with keyed panels; a timer keeps date, time and
    ''' key-state panels current.</summary>
    Public Class UltraStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize
        Private mPanels As UltraStatusPanelsCollection
        Private mTimer As Timer
        Public Sub New()
            mPanels = New UltraStatusPanelsCollection(Me)
            AutoSize = False
            Height = 23
        End Sub
        Public ReadOnly Property Panels As UltraStatusPanelsCollection
            Get
                Return mPanels
            End Get
        End Property
        Public Property ImageTransparentColor As Color
        Public Property UseOsThemes As DefaultableBoolean
        Friend Sub PanelsChanged()
            For Each p As UltraStatusPanel In mPanels
                p.Refresh()
            Next
            If mTimer Is Nothing AndAlso mPanels.Any(Function(p) p.IsLive) Then
                mTimer = New Timer With {.Interval = 1000}
                AddHandler mTimer.Tick, Sub(s, e) PanelsChanged()
                mTimer.Start()
            End If
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso mTimer IsNot Nothing Then mTimer.Dispose() : mTimer = Nothing
            MyBase.Dispose(disposing)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Enum ViewStyle
        [Default]
        Standard
        Office2003
        VisualStudio2005
        Office2007
    End Enum

    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    ''' <summary>Holds the controls shared by all tabs; the forms leave it empty, so it is not shown.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits TabPage
    End Class

    ''' <summary>One tab: its text and page; hiding it takes its page out of the tab control.</summary>
    Public Class UltraTab
        Private mText As String = ""
        Private mPage As UltraTabPageControl
        Private mVisible As Boolean = True
        Friend Owner As UltraTabControl
        Public Sub New()
        End Sub
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public Property Key As String
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(v As String)
                mText = v
                If mPage IsNot Nothing Then mPage.Text = v
            End Set
        End Property
        Public Property TabPage As UltraTabPageControl
            Get
                Return mPage
            End Get
            Set(v As UltraTabPageControl)
                mPage = v
                If v IsNot Nothing Then v.Text = mText
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(v As Boolean)
                mVisible = v
                If Owner IsNot Nothing Then Owner.RebuildPages()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Tabs.IndexOf(Me))
            End Get
        End Property
        Public Property Appearance As Appearance
        ''' <summary>
        ''' Stored only: a tab set to False can still be chosen and shows its page. In Infragistics
        ''' a disabled tab cannot be selected.
        ''' </summary>
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        ''' <summary>
        ''' Stored only: no tooltip appears for the tab here. Infragistics shows this text when the
        ''' mouse rests on the tab.
        ''' </summary>
        Public Property ToolTipText As String
        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.ActiveTab Is Me
            End Get
            Set(v As Boolean)
                If v AndAlso Owner IsNot Nothing Then Owner.ActiveTab = Me
            End Set
        End Property
    End Class

    Public Class UltraTabsCollection
        Inherits Collection(Of UltraTab)
        Private mOwner As UltraTabControl
        Friend Sub New(owner As UltraTabControl)
            mOwner = owner
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraTab
            Get
                For Each t As UltraTab In Me
                    If String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Throw New ArgumentException("Key not found: " & key, "key")
            End Get
        End Property
        Public Sub AddRange(tabs As UltraTab())
            For Each t As UltraTab In tabs
                MyBase.Items.Add(t)
                t.Owner = mOwner
            Next
            mOwner.RebuildPages()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraTab)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner
            mOwner.RebuildPages()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            mOwner.RebuildPages()
        End Sub
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PreviousSelectedTab As UltraTab
        Public ReadOnly Property Tab As UltraTab
        Public Sub New(previous As UltraTab, tab As UltraTab)
            PreviousSelectedTab = previous
            Me.Tab = tab
        End Sub
    End Class
    Public Delegate Sub SelectedTabChangedEventHandler(sender As Object, e As SelectedTabChangedEventArgs)

    ''' <summary>Tab control over the WinForms TabControl: the pages shown are those of the visible
    ''' Tabs, in Tabs order.</summary>
    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private mTabs As UltraTabsCollection
        Private mRebuilding As Boolean
        Private mPrev As UltraTab
        Private mOrient As Infragistics.Win.UltraWinTabs.TabOrientation
        Public Event SelectedTabChanged As SelectedTabChangedEventHandler
        Public Sub New()
            mTabs = New UltraTabsCollection(Me)
        End Sub
        Public ReadOnly Property Tabs As UltraTabsCollection
            Get
                Return mTabs
            End Get
        End Property
        Public Property ActiveTab As UltraTab
            Get
                Dim p As TabPage = MyBase.SelectedTab
                Return mTabs.FirstOrDefault(Function(t) t.TabPage IsNot Nothing AndAlso t.TabPage Is p)
            End Get
            Set(v As UltraTab)
                If v IsNot Nothing AndAlso v.TabPage IsNot Nothing AndAlso TabPages.Contains(v.TabPage) Then MyBase.SelectedTab = v.TabPage
            End Set
        End Property
        Public Shadows Property SelectedTab As UltraTab
            Get
                Return ActiveTab
            End Get
            Set(v As UltraTab)
                ActiveTab = v
            End Set
        End Property
        Friend Sub RebuildPages()
            Dim active As UltraTab = ActiveTab
            mRebuilding = True
            SuspendLayout()
            TabPages.Clear()
            For Each t As UltraTab In mTabs
                If t.Visible AndAlso t.TabPage IsNot Nothing Then
                    t.TabPage.Text = t.Text
                    TabPages.Add(t.TabPage)
                End If
            Next
            ResumeLayout()
            mRebuilding = False
            If active IsNot Nothing AndAlso active.Visible Then ActiveTab = active
            FireSelected()
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mRebuilding Then FireSelected()
        End Sub
        Private Sub FireSelected()
            Dim t As UltraTab = ActiveTab
            If t Is mPrev Then Return
            Dim p As UltraTab = mPrev
            mPrev = t
            RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(p, t))
        End Sub
        ''' <summary>
        ''' Only the first word of the value picks the side. A value such as TopRight puts the tabs
        ''' on top, laid out from the usual edge, whereas in Infragistics the second part picks the
        ''' end the tabs start from.
        ''' </summary>
        Public Property TabOrientation As Infragistics.Win.UltraWinTabs.TabOrientation
            Get
                Return mOrient
            End Get
            Set(v As Infragistics.Win.UltraWinTabs.TabOrientation)
                mOrient = v
                Dim n As String = v.ToString()
                Alignment = If(n.StartsWith("Bottom"), TabAlignment.Bottom, If(n.StartsWith("Left"), TabAlignment.Left, If(n.StartsWith("Right"), TabAlignment.Right, TabAlignment.Top)))
            End Set
        End Property
        Public Shadows Property Appearance As Appearance
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property ViewStyle As ViewStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RebuildPages()
        End Sub
    End Class

End Namespace
