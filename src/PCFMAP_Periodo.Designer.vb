<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_Periodo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents sDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents sCliCode As System.Windows.Forms.TextBox
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sDateFrom = New System.Windows.Forms.DateTimePicker
        Me.sDateTo = New System.Windows.Forms.DateTimePicker
        Me.sCliCode = New System.Windows.Forms.TextBox
        Me.lExtract = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(20, 22) : Me.Label1.Size = New System.Drawing.Size(80, 20) : Me.Label1.Text = "Date from"
        Me.sDateFrom.Location = New System.Drawing.Point(104, 20) : Me.sDateFrom.Size = New System.Drawing.Size(110, 20)
        Me.sDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label2.Location = New System.Drawing.Point(20, 52) : Me.Label2.Size = New System.Drawing.Size(80, 20) : Me.Label2.Text = "Date to"
        Me.sDateTo.Location = New System.Drawing.Point(104, 50) : Me.sDateTo.Size = New System.Drawing.Size(110, 20)
        Me.sDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label3.Location = New System.Drawing.Point(20, 82) : Me.Label3.Size = New System.Drawing.Size(80, 20) : Me.Label3.Text = "Client"
        Me.sCliCode.Location = New System.Drawing.Point(104, 80) : Me.sCliCode.Size = New System.Drawing.Size(80, 20) : Me.sCliCode.MaxLength = 8
        Me.lExtract.Location = New System.Drawing.Point(20, 136) : Me.lExtract.Size = New System.Drawing.Size(300, 20)
        Me.btnPrint.Location = New System.Drawing.Point(64, 164) : Me.btnPrint.Size = New System.Drawing.Size(96, 36) : Me.btnPrint.Text = "Print"
        Me.btnCancel.Location = New System.Drawing.Point(168, 164) : Me.btnCancel.Size = New System.Drawing.Size(96, 36) : Me.btnCancel.Text = "Cancel"
        Me.Label22.Location = New System.Drawing.Point(236, 204) : Me.Label22.Size = New System.Drawing.Size(90, 16)
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(336, 224)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sDateFrom, Me.Label2, Me.sDateTo, Me.Label3, Me.sCliCode,
            Me.lExtract, Me.btnPrint, Me.btnCancel, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFMAP_Periodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
