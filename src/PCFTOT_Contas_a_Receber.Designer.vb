<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFTOT_Contas_a_Receber
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblClient = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.gridTot = New System.Windows.Forms.DataGridView
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.gridTot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(12, 17)
        Me.lblClient.Size = New System.Drawing.Size(80, 17)
        Me.lblClient.Text = "Client"
        Me.lblClient.Name = "lblClient"
        Me.lblClient.TabIndex = 0
        '
        'cboClient
        '
        Me.cboClient.Location = New System.Drawing.Point(95, 14)
        Me.cboClient.Size = New System.Drawing.Size(360, 22)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.TabIndex = 1
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(465, 11)
        Me.btnCalc.Size = New System.Drawing.Size(88, 28)
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.TabIndex = 2
        '
        'gridTot
        '
        Me.gridTot.Location = New System.Drawing.Point(12, 46)
        Me.gridTot.Size = New System.Drawing.Size(676, 306)
        Me.gridTot.AllowUserToAddRows = False
        Me.gridTot.AllowUserToDeleteRows = False
        Me.gridTot.RowHeadersVisible = False
        Me.gridTot.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridTot.Name = "gridTot"
        Me.gridTot.TabIndex = 3
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(600, 362)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Text = "Close"
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 4
        '
        'PCFTOT_Contas_a_Receber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblClient, Me.cboClient, Me.btnCalc, Me.gridTot, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFTOT_Contas_a_Receber"
        Me.Text = "Receivables Totals"
        CType(Me.gridTot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents gridTot As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
