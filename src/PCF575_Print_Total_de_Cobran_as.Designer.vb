<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF575_Print_Total_de_Cobranças
    Inherits PCF500_Lista_Recebimentos

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF575_Print_Total_de_Cobranças"
        Me.Text = "Totals of Collections"
        Me.ResumeLayout(False)
    End Sub

End Class
