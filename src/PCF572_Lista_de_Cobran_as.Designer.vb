<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF572_Lista_de_Cobranças
    Inherits PCF500_Lista_Recebimentos

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF572_Lista_de_Cobranças"
        Me.Text = "List of Collections"
        Me.ResumeLayout(False)
    End Sub

End Class
