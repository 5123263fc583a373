Partial Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindNum As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miHeader As System.Windows.Forms.MenuItem
    Friend WithEvents miDetails As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents miMudaNum As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindFor As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem
    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqNum As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqFor As System.Windows.Forms.MenuItem
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextF80 As System.Windows.Forms.ContextMenu
    Friend WithEvents MainMenu0F As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents miPrintPor As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintSpa As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintEng As System.Windows.Forms.MenuItem
End Class
