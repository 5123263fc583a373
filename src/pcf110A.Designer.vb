Partial Class pcf110
    Inherits System.Windows.Forms.Form

    Friend WithEvents sPlafInt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sNotesCli As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnSaveCli As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cbContasReceber As System.Windows.Forms.CheckBox
    Friend WithEvents sMoeda As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents sGroup As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents sReg As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblRegistration As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sMotivo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents btnMethods As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnVend As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReasons As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDept As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCurr As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLocais As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sStocks As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnRegion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sRegion As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
End Class
