<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF583_Delete_Received_Payment
    Inherits PCF592_View_Item_Recebido

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnDelete = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(138, 383)
        Me.btnDelete.Size = New System.Drawing.Size(96, 44)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 300
        '
        'PCF583_Delete_Received_Payment
        '
        Me.NicePanel1.Controls.Add(Me.btnDelete)
        Me.Name = "PCF583_Delete_Received_Payment"
        Me.Text = "Received Payment - Delete"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnDelete As System.Windows.Forms.Button

End Class
