<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calvalixL21
    Inherits PCFL11

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Name = "calvalixL21"
        Me.Text = "RobotNet - New Cash Order"
    End Sub
End Class
