Partial Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnGetImage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDeletePic As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Imaging1 As AxGdPicturePro4.AxImaging
    Friend WithEvents Viewer1 As AxGdPicturePro4.AxGdViewer
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sPhoto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sSpec As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sName4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents btnClipBoard As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sUltCompraPrc As AxPOWEREDITLib.AxPowerEdit
End Class
