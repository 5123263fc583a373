<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_199_Analise_Descontos
    Inherits PCFMAP_Periodo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFMAP_199_Analise_Descontos"
        Me.Text = "List of Discounts"
        Me.ResumeLayout(False)
    End Sub
End Class
