' Declares the form's controls as WithEvents fields so Handles clauses can bind to their events,
' keeps two private flags and two search strings, builds the controls by calling
' InitializeComponent from the constructor, and releases the component container when the form is
' disposed.
Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid

    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Two sets of toolbar dock areas are declared, one named after Panel1 and one after PCFL80,
    ''' alongside two toolbar managers, Toolbar1 and MainMenu05.
    ''' </summary>
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents MainMenu05 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group

    ''' <summary>
    ''' Both flags start False, and the two search strings start as Nothing until something assigns
    ''' them.
    ''' </summary>
    Private mAfterScroll As Boolean = False
    Private mSearchDate As String
    Private mSearchClient As String
    Private mLoaded As Boolean = False

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is still Nothing, so no control
    ''' may be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container is disposed only when disposing is True, meaning Dispose was called
            ' explicitly rather than from finalization; the Nothing check covers a form whose
            ' container was never created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases so the Form can release its own handle and resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
