<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF783_Delete_Pagamento
    Inherits PCF782_Mod_Pagamento

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF783_Delete_Pagamento"
        Me.Text = "Payment - Delete"
        Me.ResumeLayout(False)
    End Sub

End Class
