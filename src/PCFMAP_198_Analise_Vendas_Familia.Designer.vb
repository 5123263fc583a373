<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_198_Analise_Vendas_Familia
    Inherits PCFMAP_Periodo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFMAP_198_Analise_Vendas_Familia"
        Me.Text = "Sales by Family Analysis"
        Me.ResumeLayout(False)
    End Sub
End Class
