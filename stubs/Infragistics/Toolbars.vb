' Stand-in for Infragistics.Win.UltraWinToolbars (UltraToolbarsManager). The manager keeps the
' tools and toolbars the designer defines and, at EndInit, shows each toolbar as a WinForms
' MenuStrip (main menu bar) or ToolStrip in the dock area of its side (or in DockWithinContainer),
' ribbon groups as a ToolStrip, and popup tools as drop-down menus. An instance tool takes
' caption, image, shortcut and state from the manager's tool of the same key (SharedProps).
' Clicking an item raises ToolClick with the tool (e.Tool.Key is its key).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Collections.ObjectModel
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinToolbars

    Public Enum DockedPosition
        Top
        Bottom
        Left
        Right
        Floating
    End Enum
    Public Enum GrabHandleStyle
        [Default]
        None
        Hidden
        Standard
        Office2003
        Office2007
        Solid
        VisualStudio2005
    End Enum
    Public Enum MenuAnimationStyle
        [Default]
        None
        Random
        Fade
        FadeIn
        Slide
        System
    End Enum
    Public Enum MiniToolbarAutoShow
        [Default]
        [True]
        [False]
    End Enum
    Public Enum RibbonToolSize
        [Default]
        ImageOnly
        Normal
        Large
    End Enum
    Public Enum RuntimeCustomizationOptions
        None = 0
        AllowToolbarCustomization = 1
        AllowAll = 255
    End Enum
    Public Enum ToolDisplayStyle
        [Default]
        ImageOnlyOnToolbars
        TextOnlyAlways
        TextOnlyInMenus
        ImageAndText
        ImageAndTextVertical
    End Enum
    Public Enum ToolbarStyle
        [Default]
        Office2000
        OfficeXP
        Office2003
        VisualStudio2005
        Office2007
        WindowsVista
        VisualStudio2008
    End Enum

    ''' <summary>Properties shared by all instances of a tool key; changes reach the shown items.</summary>
    Public Class SharedProps
        Friend ReadOnly Items As New List(Of ToolStripItem)
        Private mCaption As String = ""
        Private mTip As String = ""
        Private mEnabled As Boolean = True
        Private mVisible As Boolean = True
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(v As String)
                mCaption = If(v, "")
                For Each i As ToolStripItem In Items : i.Text = mCaption : Next
            End Set
        End Property
        Public Property ToolTipText As String
            Get
                Return mTip
            End Get
            Set(v As String)
                mTip = If(v, "")
                For Each i As ToolStripItem In Items : i.ToolTipText = mTip : Next
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(v As Boolean)
                mEnabled = v
                For Each i As ToolStripItem In Items : i.Enabled = v : Next
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(v As Boolean)
                mVisible = v
                For Each i As ToolStripItem In Items : i.Visible = v : Next
            End Set
        End Property
        Public Property Category As String
        Public Property Shortcut As Shortcut
        Public Property DisplayStyle As ToolDisplayStyle
        Public Property AllowMultipleInstances As Boolean = True
        Public Property Spring As Boolean
        Public ReadOnly Property AppearancesLarge As New AppearanceHolder
        Public ReadOnly Property AppearancesSmall As New AppearanceHolder
    End Class

    Public Class InstanceProps
        Public Property IsFirstInGroup As Boolean
        Public Property MinimumSizeOnRibbon As RibbonToolSize
        Public Property PreferredSizeOnRibbon As RibbonToolSize
        Public Property RecentlyUsed As Boolean
        ''' <summary>
        ''' Only stored here: an item's text always comes from the shared caption of its key, or
        ''' from the key itself. In Infragistics, an instance caption that has been set overrides
        ''' the shared caption for that one instance.
        ''' </summary>
        Public Property Caption As String
    End Class

    ''' <summary>A tool: the manager's own (root) tool of a key, or an instance of it on a toolbar,
    ''' popup menu or ribbon group.</summary>
    Public MustInherit Class ToolBase
        Friend Manager As UltraToolbarsManager
        Private mShared As New SharedProps
        Private mInstance As New InstanceProps
        Protected Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public ReadOnly Property SharedPropsInternal As SharedProps
            Get
                Return mShared
            End Get
        End Property
        Public ReadOnly Property SharedProps As SharedProps
            Get
                Return Root().mShared
            End Get
        End Property
        Public ReadOnly Property InstanceProps As InstanceProps
            Get
                Return mInstance
            End Get
        End Property
        Public Property Tag As Object
        Public Property Enabled As Boolean
            Get
                Return SharedProps.Enabled
            End Get
            Set(v As Boolean)
                SharedProps.Enabled = v
            End Set
        End Property
        Friend Function Root() As ToolBase
            If Manager IsNot Nothing Then
                Dim r As ToolBase = Manager.Tools.Find(Key)
                If r IsNot Nothing Then Return r
            End If
            Return Me
        End Function
        Friend Overridable Sub SetManager(m As UltraToolbarsManager)
            Manager = m
        End Sub
        Public Overrides Function ToString() As String
            Return Key
        End Function
    End Class

    Public Class ButtonTool
        Inherits ToolBase
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class StateButtonTool
        Inherits ToolBase
        Private mChecked As Boolean
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
        Public Sub New(key As String, optionSetKey As String)
            MyBase.New(key)
            Me.OptionSetKey = optionSetKey
        End Sub
        Public ReadOnly Property OptionSetKey As String
        Public Property Checked As Boolean
            Get
                Return DirectCast(Root(), StateButtonTool).mChecked
            End Get
            Set(v As Boolean)
                Dim r As StateButtonTool = DirectCast(Root(), StateButtonTool)
                r.mChecked = v
                For Each i As ToolStripItem In r.SharedPropsInternal.Items
                    If TypeOf i Is ToolStripButton Then DirectCast(i, ToolStripButton).Checked = v
                    If TypeOf i Is ToolStripMenuItem Then DirectCast(i, ToolStripMenuItem).Checked = v
                Next
            End Set
        End Property
    End Class

    Public Class PopupMenuSettings
        Public Property SideStripAppearance As Appearance
        Public Property SideStripText As String
        Public Property SideStripWidth As Integer
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase
        Private mTools As New ToolsCollection()
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
        Public ReadOnly Property Tools As ToolsCollection
            Get
                Return mTools
            End Get
        End Property
        Public ReadOnly Property Settings As New PopupMenuSettings
        Friend Overrides Sub SetManager(m As UltraToolbarsManager)
            MyBase.SetManager(m)
            mTools.SetManager(m)
        End Sub
    End Class

    ''' <summary>Opens a colour dialog; the colour chosen becomes SelectedColor and raises ToolValueChanged.</summary>
    Public Class PopupColorPickerTool
        Inherits ToolBase
        Private mColor As Color = Color.Black
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
        Public Property SelectedColor As Color
            Get
                Return DirectCast(Root(), PopupColorPickerTool).mColor
            End Get
            Set(v As Color)
                DirectCast(Root(), PopupColorPickerTool).mColor = v
            End Set
        End Property
        Public Property AllowTearaway As Boolean
    End Class

    Public Class ToolsCollection
        Inherits Collection(Of ToolBase)
        Friend Manager As UltraToolbarsManager
        Default Public Overloads ReadOnly Property Item(key As String) As ToolBase
            Get
                Dim t As ToolBase = Find(key)
                If t Is Nothing Then Throw New KeyNotFoundException("Tool key not found: " & key)
                Return t
            End Get
        End Property
        Friend Function Find(key As String) As ToolBase
            For Each t As ToolBase In Me
                If String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase) Then Return t
            Next
            Return Nothing
        End Function
        Public Function Exists(key As String) As Boolean
            Return Find(key) IsNot Nothing
        End Function
        Public Sub AddRange(tools As ToolBase())
            For Each t As ToolBase In tools
                Add(t)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As ToolBase)
            MyBase.InsertItem(index, item)
            If Manager IsNot Nothing Then item.SetManager(Manager)
        End Sub
        Friend Sub SetManager(m As UltraToolbarsManager)
            Manager = m
            For Each t As ToolBase In Me
                t.SetManager(m)
            Next
        End Sub
    End Class

    Public Class ToolbarSettings
        Public Property AllowCustomize As DefaultableBoolean
        Public Property BorderStyleDocked As UIElementBorderStyle
        Public Property CaptionPlacement As TextPlacement
        Public Property GrabHandleStyle As GrabHandleStyle
        Public Property ToolDisplayStyle As ToolDisplayStyle
        Public Property ToolSpacing As Integer
        Public Property UseLargeImages As DefaultableBoolean
    End Class

    Public Class UltraToolbar
        Friend Manager As UltraToolbarsManager
        Friend Strip As ToolStrip
        Private mTools As New ToolsCollection()
        Private mVisible As Boolean = True
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public Property Text As String
        Public Property DockedColumn As Integer
        Public Property DockedRow As Integer
        Public Property DockedPosition As DockedPosition
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property IsMainMenuBar As Boolean
        Public ReadOnly Property NonInheritedTools As ToolsCollection
            Get
                Return mTools
            End Get
        End Property
        Public ReadOnly Property Tools As ToolsCollection
            Get
                Return mTools
            End Get
        End Property
        Public ReadOnly Property Settings As New ToolbarSettings
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(v As Boolean)
                mVisible = v
                If Manager IsNot Nothing Then Manager.ShowStrip(Me)
            End Set
        End Property
    End Class

    Public Class ToolbarsCollection
        Inherits Collection(Of UltraToolbar)
        Private mManager As UltraToolbarsManager
        Friend Sub New(m As UltraToolbarsManager)
            mManager = m
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraToolbar
            Get
                For Each t As UltraToolbar In Me
                    If String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Throw New KeyNotFoundException("Toolbar key not found: " & key)
            End Get
        End Property
        Public Sub AddRange(toolbars As UltraToolbar())
            For Each t As UltraToolbar In toolbars
                Add(t)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraToolbar)
            MyBase.InsertItem(index, item)
            item.Manager = mManager
            item.Tools.SetManager(mManager)
        End Sub
    End Class

    Public Class RibbonGroup
        Private mTools As New ToolsCollection()
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public Property Caption As String = ""
        Public ReadOnly Property Tools As ToolsCollection
            Get
                Return mTools
            End Get
        End Property
    End Class

    Public Class RibbonGroupsCollection
        Inherits Collection(Of RibbonGroup)
        Public Sub AddRange(groups As RibbonGroup())
            For Each g As RibbonGroup In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class RibbonTab
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public Property Caption As String = ""
        Public ReadOnly Property Groups As New RibbonGroupsCollection
    End Class

    Public Class RibbonTabsCollection
        Inherits Collection(Of RibbonTab)
        Public Sub AddRange(tabs As RibbonTab())
            For Each t As RibbonTab In tabs
                Add(t)
            Next
        End Sub
    End Class

    Public Class RibbonGroupSettings
        Public Property CaptionAppearance As Appearance
    End Class
    Public Class RibbonTabSettings
        Public Property Appearance As Appearance
    End Class

    Public Class Ribbon
        Public Property Caption As String
        Public Property ApplicationMenuButtonImage As Image
        Public Property CaptionAreaAppearance As Appearance
        Public Property GroupBorderStyle As UIElementBorderStyle
        Public ReadOnly Property GroupSettings As New RibbonGroupSettings
        Public ReadOnly Property TabSettings As New RibbonTabSettings
        Public ReadOnly Property NonInheritedRibbonTabs As New RibbonTabsCollection
        Public ReadOnly Property Tabs As RibbonTabsCollection
            Get
                Return NonInheritedRibbonTabs
            End Get
        End Property
        Public Property Visible As Boolean
    End Class

    Public Class MiniToolbar
        Public Property AutoShow As MiniToolbarAutoShow
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As ToolBase
        Public ReadOnly Property ListToolItem As Object
        Public Sub New(tool As ToolBase, listToolItem As Object)
            Me.Tool = tool
            Me.ListToolItem = listToolItem
        End Sub
    End Class
    Public Delegate Sub ToolClickEventHandler(sender As Object, e As ToolClickEventArgs)

    Public Class ToolEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As ToolBase
        Public Sub New(tool As ToolBase)
            Me.Tool = tool
        End Sub
    End Class
    Public Delegate Sub ToolEventHandler(sender As Object, e As ToolEventArgs)

    ''' <summary>The band along one side of the container that holds the toolbars docked there; it
    ''' takes the height (or width) of the toolbars it shows.</summary>
    Public Class UltraToolbarsDockArea
        Inherits Panel
        Private mPos As DockedPosition
        Private mManager As UltraToolbarsManager
        Private mStrips As New List(Of ToolStrip)
        Public Property DockedPosition As DockedPosition
            Get
                Return mPos
            End Get
            Set(v As DockedPosition)
                mPos = v
                Dock = UltraToolbarsManager.ToDock(v)
            End Set
        End Property
        Public Property ToolbarsManager As UltraToolbarsManager
            Get
                Return mManager
            End Get
            Set(v As UltraToolbarsManager)
                If mManager IsNot Nothing Then mManager.DockAreas.Remove(Me)
                mManager = v
                If v IsNot Nothing Then v.DockAreas.Add(Me)
            End Set
        End Property
        Public Property InitialResizeAreaExtent As Integer
        Private ReadOnly Property Vertical As Boolean
            Get
                Return mPos = DockedPosition.Left OrElse mPos = DockedPosition.Right
            End Get
        End Property
        Friend Sub AddStrip(strip As ToolStrip)
            If Vertical Then strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            strip.Dock = If(Vertical, DockStyle.Left, DockStyle.Top)
            Controls.Add(strip)
            strip.BringToFront()
            mStrips.Add(strip)
            AddHandler strip.SizeChanged, Sub(s, e) Fit()
            Fit()
        End Sub
        ''' <summary>Sizes the area to the toolbars it shows (none: zero).</summary>
        Friend Sub Fit()
            Dim n As Integer = 0
            For Each s As ToolStrip In mStrips
                If Not s.IsDisposed AndAlso Controls.Contains(s) Then n += If(Vertical, Math.Max(s.Width, s.PreferredSize.Width), Math.Max(s.Height, s.PreferredSize.Height))
            Next
            If Vertical Then Width = n Else Height = n
        End Sub
        Friend Sub ShowStrip(strip As ToolStrip, shown As Boolean)
            If shown AndAlso Not Controls.Contains(strip) Then
                Controls.Add(strip)
                Controls.SetChildIndex(strip, 0)
                Dim order As List(Of ToolStrip) = mStrips.Where(Function(s) Controls.Contains(s)).ToList()
                For i As Integer = 0 To order.Count - 1
                    Controls.SetChildIndex(order(i), order.Count - 1 - i)
                Next
            ElseIf Not shown AndAlso Controls.Contains(strip) Then
                Controls.Remove(strip)
            End If
            Fit()
        End Sub
    End Class

    ''' <summary>Keeps the tools and toolbars; shows them at EndInit and raises ToolClick.</summary>
    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize
        Friend ReadOnly DockAreas As New List(Of UltraToolbarsDockArea)
        Private mTools As New ToolsCollection()
        Private mToolbars As ToolbarsCollection
        Private mContainer As Control
        Private mBuilt As Boolean
        Private mVisible As Boolean = True
        Private mPending As New List(Of KeyValuePair(Of Control, String))

        Public Event ToolClick As ToolClickEventHandler
        Public Event ToolValueChanged As ToolEventHandler
        Public Event PropertyChanged As Infragistics.Win.PropertyChangedEventHandler

        Public Sub New()
            mTools.Manager = Me
            mToolbars = New ToolbarsCollection(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Tools As ToolsCollection
            Get
                Return mTools
            End Get
        End Property
        Public ReadOnly Property Toolbars As ToolbarsCollection
            Get
                Return mToolbars
            End Get
        End Property
        Public ReadOnly Property Ribbon As New Ribbon
        Public ReadOnly Property MiniToolbar As New MiniToolbar
        Public ReadOnly Property ToolbarSettings As New ToolbarSettings
        Public Property DockWithinContainer As Control
            Get
                Return mContainer
            End Get
            Set(v As Control)
                If mContainer IsNot Nothing Then RemoveHandler mContainer.HandleCreated, AddressOf ContainerShown
                mContainer = v
                If v IsNot Nothing Then AddHandler v.HandleCreated, AddressOf ContainerShown
            End Set
        End Property
        Public Property DockWithinContainerBaseType As Type
        Public Property ImageListLarge As ImageList
        Public Property ImageListSmall As ImageList
        Public Property ImageSizeLarge As Size
        Public Property ImageSizeSmall As Size
        Public Property AlwaysShowMenusExpanded As DefaultableBoolean
        Public Property DesignerFlags As Integer
        Public Property DockAreaAppearance As Appearance
        ''' <summary>
        ''' LockToolbars, MenuAnimationStyle, ShowMenuShadows and Style are only stored in this stub
        ''' and nothing here reads them. In Infragistics they change how the toolbars and menus are
        ''' drawn and whether docked toolbars can be moved.
        ''' </summary>
        Public Property LockToolbars As Boolean
        Public Property MenuAnimationStyle As MenuAnimationStyle
        Public Property Office2007UICompatibility As Boolean
        Public Property RuntimeCustomizationOptions As RuntimeCustomizationOptions
        Public Property ShowFontNamesInFont As Boolean
        Public Property ShowFullMenusDelay As Integer
        Public Property ShowMenuShadows As DefaultableBoolean
        Public Property ShowQuickCustomizeButton As Boolean
        Public Property Style As ToolbarStyle
        Public Property UseLargeImagesOnMenu As Boolean
        Public Property UseLargeImagesOnToolbar As Boolean
        ''' <summary>Shows or hides all toolbars of this manager.</summary>
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(v As Boolean)
                mVisible = v
                For Each t As UltraToolbar In mToolbars
                    ShowStrip(t)
                Next
            End Set
        End Property

        ''' <summary>Gives the control a context menu made from the popup menu tool of that key.</summary>
        Public Sub SetContextMenuUltra(control As Control, popupMenuKey As String)
            If mBuilt Then AttachMenu(control, popupMenuKey) Else mPending.Add(New KeyValuePair(Of Control, String)(control, popupMenuKey))
        End Sub
        Public Function GetContextMenuUltra(control As Control) As String
            Return If(control Is Nothing OrElse control.ContextMenuStrip Is Nothing, Nothing, CStr(control.ContextMenuStrip.Tag))
        End Function
        Private Sub AttachMenu(control As Control, key As String)
            If control Is Nothing Then Return
            Dim p As PopupMenuTool = TryCast(mTools.Find(key), PopupMenuTool)
            If p Is Nothing Then control.ContextMenuStrip = Nothing : Return
            Dim cms As New ContextMenuStrip With {.Tag = key}
            AddItems(cms.Items, p.Tools, False)
            control.ContextMenuStrip = cms
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Build()
        End Sub
        Private Sub ContainerShown(sender As Object, e As EventArgs)
            Build()
        End Sub

        Friend Shared Function ToDock(p As DockedPosition) As DockStyle
            Select Case p
                Case DockedPosition.Bottom : Return DockStyle.Bottom
                Case DockedPosition.Left : Return DockStyle.Left
                Case DockedPosition.Right : Return DockStyle.Right
                Case DockedPosition.Top : Return DockStyle.Top
                Case Else : Return DockStyle.None
            End Select
        End Function

        ''' <summary>Shows the toolbars and ribbon as strips in their dock areas.</summary>
        Private Sub Build()
            ' Builds only once. A toolbar or tool added after the first build gets no strip item
            ' here. The Infragistics manager shows tools and toolbars that are added at run time.
            If mBuilt Then Return
            mBuilt = True
            mTools.SetManager(Me)
            For Each tb As UltraToolbar In mToolbars.OrderBy(Function(t) t.DockedRow).ThenBy(Function(t) t.DockedColumn)
                tb.Tools.SetManager(Me)
                Dim strip As ToolStrip = If(tb.IsMainMenuBar, New MenuStrip(), New ToolStrip())
                strip.Text = tb.Text
                strip.GripStyle = ToolStripGripStyle.Hidden
                strip.ShowItemToolTips = True
                AddItems(strip.Items, tb.Tools, Not tb.IsMainMenuBar)
                tb.Strip = strip
                Place(strip, tb.DockedPosition)
                ShowStrip(tb)
                If tb.IsMainMenuBar AndAlso TypeOf mContainer Is Form AndAlso DirectCast(mContainer, Form).MainMenuStrip Is Nothing Then DirectCast(mContainer, Form).MainMenuStrip = DirectCast(strip, MenuStrip)
            Next
            If Ribbon.Visible Then
                ' Each tab of a visible ribbon becomes its own strip docked at the top, and all
                ' tabs are shown at once with no tab headers. The Infragistics ribbon shows the
                ' groups of only the selected tab.
                For Each tab As RibbonTab In Ribbon.Tabs
                    ' the ribbon lays all its groups out in the width it has: the tools wrap onto
                    ' further rows instead of going into an overflow menu
                    Dim strip As New ToolStrip With {.Text = tab.Caption, .GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow}
                    For Each g As RibbonGroup In tab.Groups
                        g.Tools.SetManager(Me)
                        If strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                        If g.Caption <> "" Then strip.Items.Add(New ToolStripLabel(g.Caption & ":"))
                        AddItems(strip.Items, g.Tools, True)
                    Next
                    Place(strip, DockedPosition.Top)
                Next
            End If
            For Each a As UltraToolbarsDockArea In DockAreas
                a.Fit()
            Next
            For Each p As KeyValuePair(Of Control, String) In mPending
                AttachMenu(p.Key, p.Value)
            Next
            mPending.Clear()
        End Sub

        Private Sub Place(strip As ToolStrip, pos As DockedPosition)
            ' A floating toolbar is docked at the top here. In Infragistics it is shown in its own
            ' floating window at FloatingLocation and FloatingSize.
            If pos = DockedPosition.Floating Then pos = DockedPosition.Top
            Dim area As UltraToolbarsDockArea = DockAreas.FirstOrDefault(Function(a) a.DockedPosition = pos AndAlso Not a.IsDisposed)
            If area IsNot Nothing Then
                area.AddStrip(strip)
            ElseIf mContainer IsNot Nothing Then
                strip.Dock = ToDock(pos)
                mContainer.Controls.Add(strip)
                strip.SendToBack()
            End If
        End Sub

        Friend Sub ShowStrip(tb As UltraToolbar)
            If tb.Strip Is Nothing Then Return
            Dim shown As Boolean = tb.Visible AndAlso mVisible
            Dim area As UltraToolbarsDockArea = TryCast(tb.Strip.Parent, UltraToolbarsDockArea)
            If area Is Nothing Then area = DockAreas.FirstOrDefault(Function(a) a.DockedPosition = If(tb.DockedPosition = DockedPosition.Floating, DockedPosition.Top, tb.DockedPosition))
            If area IsNot Nothing Then area.ShowStrip(tb.Strip, shown) Else tb.Strip.Visible = shown
        End Sub

        Private Sub AddItems(items As ToolStripItemCollection, tools As ToolsCollection, onToolbar As Boolean)
            For Each t As ToolBase In tools
                If t.InstanceProps.IsFirstInGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                items.Add(MakeItem(t, onToolbar))
            Next
        End Sub

        ''' <summary>The strip item of one tool instance, with caption, image and state of its key.</summary>
        Private Function MakeItem(inst As ToolBase, onToolbar As Boolean) As ToolStripItem
            If inst.Manager Is Nothing Then inst.SetManager(Me)
            Dim root As ToolBase = inst.Root()
            Dim sp As SharedProps = root.SharedPropsInternal
            Dim item As ToolStripItem
            If TypeOf root Is PopupMenuTool Then
                Dim dd As ToolStripDropDownItem = If(onToolbar, CType(New ToolStripDropDownButton(), ToolStripDropDownItem), New ToolStripMenuItem())
                AddItems(dd.DropDownItems, DirectCast(root, PopupMenuTool).Tools, False)
                item = dd
            ElseIf onToolbar Then
                item = New ToolStripButton() With {.CheckOnClick = TypeOf root Is StateButtonTool}
            Else
                Dim mi As New ToolStripMenuItem() With {.CheckOnClick = TypeOf root Is StateButtonTool}
                If sp.Shortcut <> Shortcut.None Then
                    Try
                        mi.ShortcutKeys = CType(sp.Shortcut, Keys)
                    Catch ex As Exception
                    End Try
                End If
                item = mi
            End If
            If TypeOf root Is StateButtonTool Then
                If TypeOf item Is ToolStripButton Then DirectCast(item, ToolStripButton).Checked = DirectCast(root, StateButtonTool).Checked
                If TypeOf item Is ToolStripMenuItem Then DirectCast(item, ToolStripMenuItem).Checked = DirectCast(root, StateButtonTool).Checked
            End If
            item.Text = sp.Caption
            If onToolbar AndAlso sp.Caption = "" AndAlso TypeOf root IsNot PopupMenuTool Then item.Text = root.Key   ' shown by its key until an image comes (the forms' resx hold none)
            item.ToolTipText = sp.ToolTipText
            item.Enabled = sp.Enabled
            If Not sp.Visible Then item.Visible = False
            Dim large As Boolean = If(onToolbar, UseLargeImagesOnToolbar OrElse ToolbarSettings.UseLargeImages = DefaultableBoolean.True, UseLargeImagesOnMenu)
            Dim app As Appearance = If(large, If(sp.AppearancesLarge.Appearance, sp.AppearancesSmall.Appearance), If(sp.AppearancesSmall.Appearance, sp.AppearancesLarge.Appearance))
            Dim img As Image = If(app Is Nothing, Nothing, app.GetImage(If(large, If(ImageListLarge, ImageListSmall), If(ImageListSmall, ImageListLarge))))
            If img IsNot Nothing Then
                item.Image = img : item.Text = sp.Caption
                If onToolbar Then
                    item.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    If large Then item.TextImageRelation = TextImageRelation.ImageAboveText : item.ImageScaling = ToolStripItemImageScaling.None
                End If
            End If
            item.Tag = inst
            sp.Items.Add(item)
            If TypeOf root IsNot PopupMenuTool Then AddHandler item.Click, AddressOf ItemClick
            Return item
        End Function

        Private Sub ItemClick(sender As Object, e As EventArgs)
            Dim item As ToolStripItem = DirectCast(sender, ToolStripItem)
            Dim inst As ToolBase = DirectCast(item.Tag, ToolBase)
            Dim root As ToolBase = inst.Root()
            If TypeOf root Is PopupColorPickerTool Then
                Dim picker As PopupColorPickerTool = DirectCast(root, PopupColorPickerTool)
                ' A click opens the standard Windows colour dialog here. The Infragistics colour
                ' picker tool drops down its own colour palette instead.
                Using dlg As New ColorDialog With {.Color = picker.SelectedColor}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return
                    picker.SelectedColor = dlg.Color
                End Using
                RaiseEvent ToolValueChanged(Me, New ToolEventArgs(inst))
                Return
            End If
            If TypeOf root Is StateButtonTool Then
                DirectCast(root, StateButtonTool).Checked = If(TypeOf item Is ToolStripButton, DirectCast(item, ToolStripButton).Checked, DirectCast(item, ToolStripMenuItem).Checked)
            End If
            OnToolClick(New ToolClickEventArgs(inst, Nothing))
        End Sub

        Protected Overridable Sub OnToolClick(e As ToolClickEventArgs)
            RaiseEvent ToolClick(Me, e)
        End Sub
    End Class

End Namespace
