<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF22_EncHdr_Mod
    Inherits PCFF11_Nova_Encomenda

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFF22_EncHdr_Mod"
        Me.Text = "Supplier Order - Header"
        Me.ResumeLayout(False)
    End Sub

End Class
