' Declares the fields and lifetime plumbing of a Windows Forms window built from Infragistics
' toolbars and scroll bar, a C1 FlexGrid and sizer, context menus and PureComponents navigator
' groups. The constructor calls InitializeComponent before anything else, and Dispose releases the
' component container before handing off to the base form.
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports VFPToolkitNET

Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to these controls' events through Handles
    ''' clauses, and Friend access lets other code in the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents MainMenu05 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group6 As PureComponents.Navigator.Group

    ''' <summary>
    ''' The field initializer runs once per form instance, before the constructor body, so a later
    ''' change to RobotNet.mTempFolder does not alter a form that already exists.
    ''' </summary>
    Dim w_file As String = RobotNet.mTempFolder + "T0000REC"
    ''' <summary>
    ''' Starts as False for every new instance of the form.
    ''' </summary>
    Dim mLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the container is released only on
        ' that path and never from the finalizer.
        If disposing Then
            ' The check against Nothing keeps Dispose from raising an exception when no container
            ' was created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the form's own resources are released whether or
        ' not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

End Class
