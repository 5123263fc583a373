<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF723_Del_Item
    Inherits PCF720_Add_Item

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF723_Del_Item"
        Me.Text = "Payable - Delete"
        Me.ResumeLayout(False)
    End Sub

End Class
