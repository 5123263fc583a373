<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_152_Lista_de_Pesos
    Inherits PCFMAP_Periodo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFMAP_152_Lista_de_Pesos"
        Me.Text = "List of Weights"
        Me.ResumeLayout(False)
    End Sub
End Class
