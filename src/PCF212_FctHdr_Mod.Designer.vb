<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF212_FctHdr_Mod
    Inherits PCF211_Novo_Documento

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "PCF212_FctHdr_Mod"
        Me.Text = "Supplier Document - Header"
        Me.ResumeLayout(False)
    End Sub

End Class
