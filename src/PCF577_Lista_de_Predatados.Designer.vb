<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF577_Lista_de_Predatados
    Inherits PCF500_Lista_Recebimentos

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF577_Lista_de_Predatados"
        Me.Text = "Post-dated Cheques"
        Me.ResumeLayout(False)
    End Sub

End Class
