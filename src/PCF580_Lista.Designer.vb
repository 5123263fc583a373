Partial Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Node15 As PureComponents.Navigator.Node
    Friend WithEvents Node16 As PureComponents.Navigator.Node
    Friend WithEvents Node17 As PureComponents.Navigator.Node
    Friend WithEvents Node19 As PureComponents.Navigator.Node
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sCopys As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Private WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Context580X As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miCCorr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFindReceipt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFinfClient As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
End Class
