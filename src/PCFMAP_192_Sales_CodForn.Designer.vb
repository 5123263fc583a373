<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_192_Sales_CodForn
    Inherits PCFMAP_Periodo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCFMAP_192_Sales_CodForn"
        Me.Text = "Sales by Supplier Code"
        Me.ResumeLayout(False)
    End Sub
End Class
