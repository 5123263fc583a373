<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_L33_Itens_Encomendas_Sel
    Inherits PCFL32S

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Name = "PCFMAP_L33_Itens_Encomendas_Sel"
        Me.Text = "RobotNet - List of Order Items"
    End Sub
End Class
