<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFGRA_181_Total_Sales
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents lblTot As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.sYear = New System.Windows.Forms.NumericUpDown
        Me.btnShow = New System.Windows.Forms.Button
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.lblTot = New System.Windows.Forms.Label
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.sYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 14) : Me.Label1.Size = New System.Drawing.Size(40, 20) : Me.Label1.Text = "Year"
        Me.sYear.Location = New System.Drawing.Point(56, 12) : Me.sYear.Size = New System.Drawing.Size(70, 20)
        Me.sYear.Minimum = 1990 : Me.sYear.Maximum = 2100 : Me.sYear.Value = 2000
        Me.btnShow.Location = New System.Drawing.Point(136, 8) : Me.btnShow.Size = New System.Drawing.Size(84, 28) : Me.btnShow.Text = "Show"
        Me.Chart1.Location = New System.Drawing.Point(12, 44) : Me.Chart1.Size = New System.Drawing.Size(760, 400)
        Me.lblTot.Location = New System.Drawing.Point(12, 452) : Me.lblTot.Size = New System.Drawing.Size(560, 40)
        Me.btnReturn.Location = New System.Drawing.Point(600, 452) : Me.btnReturn.Size = New System.Drawing.Size(96, 32) : Me.btnReturn.Text = "Return"
        Me.Label22.Location = New System.Drawing.Point(712, 476) : Me.Label22.Size = New System.Drawing.Size(60, 16) : Me.Label22.Text = "PCFGRA181"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AcceptButton = Me.btnShow
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(784, 496)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sYear, Me.btnShow, Me.Chart1, Me.lblTot, Me.btnReturn, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFGRA_181_Total_Sales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Total Sales by Month"
        CType(Me.sYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
