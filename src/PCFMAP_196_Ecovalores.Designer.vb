<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_196_Ecovalores
    Inherits PCFMAP_Periodo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFMAP_196_Ecovalores"
        Me.Text = "List of Ecotaxes"
        Me.ResumeLayout(False)
    End Sub
End Class
