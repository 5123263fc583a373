<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF781_View_Pagamento
    Inherits PCF782_Mod_Pagamento

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF781_View_Pagamento"
        Me.Text = "Payment - View"
        Me.ResumeLayout(False)
    End Sub

End Class
