<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF722_Mod_Item
    Inherits PCF720_Add_Item

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF722_Mod_Item"
        Me.Text = "Payable - Modify"
        Me.ResumeLayout(False)
    End Sub

End Class
