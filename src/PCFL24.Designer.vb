Partial Class PCFL24
    Inherits System.Windows.Forms.Form

    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNotes As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sPack As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents P1 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P3 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P4 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P5 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P6 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sCorte As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
