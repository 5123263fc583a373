<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF573_Lista_de_Recibos
    Inherits PCF500_Lista_Recebimentos

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF573_Lista_de_Recibos"
        Me.Text = "List of Receipts"
        Me.ResumeLayout(False)
    End Sub

End Class
