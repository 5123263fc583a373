' Partial Windows Forms form that declares its toolbar, scroll bar, grid, status bar and menu
' controls, plus form-level state fields, and whose constructor builds the controls while Dispose
' releases the component container before the base form cleans up.
Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents miDetails As System.Windows.Forms.MenuItem
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miHeader As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem

    Dim mSearchDate As String
    Dim mSearchClient As String

    Dim cb, db As Long
    Dim rc As Integer
    Dim w_file As String
    Dim curImage As Image = Nothing
    Dim curFileName As String = Nothing
    Dim connectionString As String
    Dim mFilter As Object
    Dim filtro As Object
    Dim mTp As Object
    Dim mAfterScroll As Boolean = False

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so it must come
    ''' first in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, where other managed objects
        ' may already be gone, so the container is released only on an explicit Dispose.
        If disposing Then
            ' Guard for the case where the components container was never assigned.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Reached on every path, so the base form always does its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
