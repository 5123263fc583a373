<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF721_View_Item
    Inherits PCF720_Add_Item

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF721_View_Item"
        Me.Text = "Payable - View"
        Me.ResumeLayout(False)
    End Sub

End Class
