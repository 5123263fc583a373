Partial Class PCF112
    Inherits System.Windows.Forms.Form

    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents sCurrency As System.Windows.Forms.Label
    Friend WithEvents lblStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRecNum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sMotivoAnula As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sControlo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCli As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cbContasReceber As System.Windows.Forms.CheckBox
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents sRegion As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sMoeda As AxPOWERCOMBOLib.AxPowerCombo
End Class
