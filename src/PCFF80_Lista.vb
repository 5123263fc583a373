' Declares the controls of a Windows Forms list form: a navigator bar with groups and nodes, menu
' items, two context menus, a panel with a key text box, OK and Cancel buttons and a date editor.
' The constructor builds them through InitializeComponent, and Dispose releases the designer's
' component container before the base form. Two Boolean flags start as False.
Imports VB = Microsoft.VisualBasic
Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form
    Dim mAfterScroll As Boolean = False

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets any handler with a Handles clause on these fields attach to their events.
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
    Friend WithEvents miGera As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents miRecalc As System.Windows.Forms.MenuItem
    Friend WithEvents miArquivo As System.Windows.Forms.MenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sChave As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so it must run before any
    ''' of them is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A False disposing value means no managed objects are touched, and the null check covers
        ' a form that never created its container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu

#End Region


    Private mLoaded As Boolean = False

End Class
