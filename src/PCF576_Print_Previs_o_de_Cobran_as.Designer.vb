<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF576_Print_Previsão_de_Cobranças
    Inherits PCF500_Lista_Recebimentos

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF576_Print_Previsão_de_Cobranças"
        Me.Text = "Forecast of Collections"
        Me.ResumeLayout(False)
    End Sub

End Class
