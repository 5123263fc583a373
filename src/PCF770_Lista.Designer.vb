Partial Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDoc As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqFor As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu07 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF780_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Context770 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents miRegPag As System.Windows.Forms.MenuItem
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miCCor As System.Windows.Forms.MenuItem
End Class
