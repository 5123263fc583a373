Partial Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sAlter As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sPrazoEntDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrazoEnt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sObsExt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnNewProd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sObsInt As AxPOWEREDITLib.AxPowerEdit
End Class
