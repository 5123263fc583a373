Partial Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents miProcAuto As System.Windows.Forms.MenuItem
    Friend WithEvents miTotais As System.Windows.Forms.MenuItem
    Friend WithEvents miContaCorr As System.Windows.Forms.MenuItem
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents miFindRef As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqRef As System.Windows.Forms.MenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sScan As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents miCleanFilter As System.Windows.Forms.MenuItem
    Friend WithEvents miPreços As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents miRecalc As System.Windows.Forms.MenuItem
    Friend WithEvents mPrintOrc3 As System.Windows.Forms.MenuItem
    Friend WithEvents _PCFK80_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFK80_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFK80_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFK80_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents miPrintOrc4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFollowUp As System.Windows.Forms.MenuItem
End Class
