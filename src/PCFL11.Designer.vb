<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL11
    Inherits PCFL22

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFL11"
        Me.Text = "RobotNet - New Order"
        Me.ResumeLayout(False)
    End Sub
End Class
