Partial Class PCF780_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqFor As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents MainMenu07 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Context780 As System.Windows.Forms.ContextMenu
    Friend WithEvents miMod As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDoc As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDoc As System.Windows.Forms.MenuItem
    Friend WithEvents miCCor As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
End Class
