Partial Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents NotaDeCréditoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeDébitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuiaDeTransporteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaleADinheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Context180X As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdicionaUmNovoDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualizaDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxReabre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFecha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxGraVen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxTotVen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SequênciaDeVisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxRecalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxContaCorr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddFact As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddGR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeCréditoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddNCDev As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddNCPre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddND As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddVD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriaInvoiceAPartirDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddFromGR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddFromEnc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAddFromOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxHeader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintFct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintSerie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labelsDeCódigosDeBarraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintConteudo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxPrintBarrasG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintBarrasP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqDate As System.Windows.Forms.ToolStripMenuItem

End Class
