' Holds the declarations for a list form: a navigator bar with its groups and nodes, a flex grid,
' a toolbar manager with dock areas around a panel, and menu items, all declared WithEvents so
' handlers can bind to them. The constructor builds these controls through InitializeComponent.
' Dispose tears down the components container and then hands off to the base form. The Imports
' makes the PCFListas members usable without qualification.
Imports PCF01.PCFListas
Partial Public Class PCF780_Lista
    Inherits System.Windows.Forms.Form

    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' WithEvents fields stay Nothing until they are assigned, and any handler attached with
    ''' Handles follows whatever control the field currently holds.
    ''' </summary>
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Private mLoaded As Boolean = False
    Private w_file As String

    Dim mXX As Double = 0

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindFor As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields are filled before any event
    ''' handler can reach them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed resources are released only on an explicit Dispose; on the finalizer path
        ' disposing is False and the container is left alone.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own window and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
