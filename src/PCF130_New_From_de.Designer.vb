<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF130_New_From_de
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents rbGR As System.Windows.Forms.RadioButton
    Friend WithEvents rbEnc As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As System.Windows.Forms.TextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents lblCli As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbGR = New System.Windows.Forms.RadioButton
        Me.rbEnc = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.sCliCode = New System.Windows.Forms.TextBox
        Me.btnShow = New System.Windows.Forms.Button
        Me.lblCli = New System.Windows.Forms.Label
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.rbGR.Location = New System.Drawing.Point(12, 8) : Me.rbGR.Size = New System.Drawing.Size(200, 22) : Me.rbGR.Text = "From Shipping Documents"
        Me.rbGR.Checked = True
        Me.rbEnc.Location = New System.Drawing.Point(220, 8) : Me.rbEnc.Size = New System.Drawing.Size(200, 22) : Me.rbEnc.Text = "From Client Orders"
        Me.Label1.Location = New System.Drawing.Point(12, 40) : Me.Label1.Size = New System.Drawing.Size(50, 20) : Me.Label1.Text = "Client"
        Me.sCliCode.Location = New System.Drawing.Point(64, 38) : Me.sCliCode.Size = New System.Drawing.Size(80, 20) : Me.sCliCode.MaxLength = 8
        Me.btnShow.Location = New System.Drawing.Point(152, 34) : Me.btnShow.Size = New System.Drawing.Size(84, 28) : Me.btnShow.Text = "Show"
        Me.lblCli.Location = New System.Drawing.Point(244, 40) : Me.lblCli.Size = New System.Drawing.Size(428, 20)
        Me.Grid1.Location = New System.Drawing.Point(12, 70) : Me.Grid1.Size = New System.Drawing.Size(660, 290)
        Me.Grid1.AllowUserToAddRows = False : Me.Grid1.AllowUserToDeleteRows = False : Me.Grid1.RowHeadersVisible = False
        Me.Grid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.btnOK.Location = New System.Drawing.Point(220, 368) : Me.btnOK.Size = New System.Drawing.Size(120, 34) : Me.btnOK.Text = "Create Invoice"
        Me.btnCancel.Location = New System.Drawing.Point(348, 368) : Me.btnCancel.Size = New System.Drawing.Size(96, 34) : Me.btnCancel.Text = "Cancel"
        Me.Label22.Location = New System.Drawing.Point(612, 390) : Me.Label22.Size = New System.Drawing.Size(60, 16) : Me.Label22.Text = "PCF130"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AcceptButton = Me.btnShow
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(684, 410)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbGR, Me.rbEnc, Me.Label1, Me.sCliCode, Me.btnShow, Me.lblCli, Me.Grid1, Me.btnOK, Me.btnCancel, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCF130_New_From_de"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Invoice from Shipping Documents or Orders"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
