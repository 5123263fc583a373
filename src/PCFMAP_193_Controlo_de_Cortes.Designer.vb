<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_193_Controlo_de_Cortes
    Inherits PCFMAP_Periodo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFMAP_193_Controlo_de_Cortes"
        Me.Text = "Reel Cuts Control"
        Me.ResumeLayout(False)
    End Sub
End Class
