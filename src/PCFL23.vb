' Partial Windows Forms form class that declares its toolbar, menu, grid, button, panel and
' tooltip controls, plus a named DataTable and three private state fields. The constructor builds
' the controls through InitializeComponent, and Dispose releases the component container before
' handing off to the base Form.
Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handler methods attach to their events through
    ''' Handles clauses, and Friend makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents m1View As System.Windows.Forms.MenuItem
    Friend WithEvents m1Add As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mod As System.Windows.Forms.MenuItem
    Friend WithEvents m1Del As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Tot As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mem As System.Windows.Forms.MenuItem
    Friend WithEvents m1Prod As System.Windows.Forms.MenuItem
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea2 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents L23Context As System.Windows.Forms.ContextMenu
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnHeader As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAdd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
#End Region

    ''' <summary>
    ''' The field initializer runs before the constructor body, so the table exists, with TableName
    ''' "Products", before InitializeComponent is called.
    ''' </summary>
    Dim DT1 As New DataTable("Products")
    ''' <summary>
    ''' These fields start at their language defaults: 0, False and Nothing.
    ''' </summary>
    Private mRecNo As Double
    Private mLoadingGrid As Boolean
    Private mControlField As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The null check skips the container dispose when no container was assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call is still needed so the Form itself and its child controls are released.
        MyBase.Dispose(disposing)
    End Sub
End Class
