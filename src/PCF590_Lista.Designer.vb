Partial Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents cbPayment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cbDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbTotals As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SequenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbSeqCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbSeqDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbSeqInv As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Context590X As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Node3 As PureComponents.Navigator.Node
End Class
