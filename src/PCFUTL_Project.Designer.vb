<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFUTL_Project
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbLastYear = New System.Windows.Forms.RadioButton()
        Me.rbAverage = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sGrowth = New System.Windows.Forms.NumericUpDown()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.btnOK = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        CType(Me.sGrowth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rbLastYear
        '
        Me.rbLastYear.Checked = True
        Me.rbLastYear.Location = New System.Drawing.Point(12, 10)
        Me.rbLastYear.Name = "rbLastYear"
        Me.rbLastYear.Size = New System.Drawing.Size(330, 20)
        Me.rbLastYear.TabIndex = 0
        Me.rbLastYear.Text = "Same period of last year"
        '
        'rbAverage
        '
        Me.rbAverage.Location = New System.Drawing.Point(12, 32)
        Me.rbAverage.Name = "rbAverage"
        Me.rbAverage.Size = New System.Drawing.Size(330, 20)
        Me.rbAverage.TabIndex = 1
        Me.rbAverage.Text = "Average of the same period of the last two years"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Growth %"
        '
        'sGrowth
        '
        Me.sGrowth.DecimalPlaces = 1
        Me.sGrowth.Location = New System.Drawing.Point(115, 58)
        Me.sGrowth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.sGrowth.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.sGrowth.Name = "sGrowth"
        Me.sGrowth.Size = New System.Drawing.Size(80, 20)
        Me.sGrowth.TabIndex = 2
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Grid1.Location = New System.Drawing.Point(12, 88)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.Size = New System.Drawing.Size(330, 300)
        Me.Grid1.TabIndex = 3
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 394)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(330, 20)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(140, 420)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 36)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(246, 420)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 36)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'PCFUTL_Project
        '
        Me.ClientSize = New System.Drawing.Size(354, 466)
        Me.Controls.Add(Me.rbLastYear)
        Me.Controls.Add(Me.rbAverage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sGrowth)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFUTL_Project"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Sales Projection"
        CType(Me.sGrowth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbLastYear As System.Windows.Forms.RadioButton
    Friend WithEvents rbAverage As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sGrowth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
End Class
