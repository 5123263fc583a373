<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK70_Totais
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sDateFrom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sDateTo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sCliCode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sVend = New System.Windows.Forms.TextBox()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(600, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Quotation totals"
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "From"
        Me.sDateFrom.Location = New System.Drawing.Point(75, 40)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.Size = New System.Drawing.Size(100, 20)
        Me.sDateFrom.TabIndex = 2
        Me.Label2.Location = New System.Drawing.Point(190, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "To"
        Me.sDateTo.Location = New System.Drawing.Point(235, 40)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.Size = New System.Drawing.Size(100, 20)
        Me.sDateTo.TabIndex = 4
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Client"
        Me.sCliCode.Location = New System.Drawing.Point(75, 68)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(100, 20)
        Me.sCliCode.TabIndex = 6
        Me.Label4.Location = New System.Drawing.Point(190, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Sales"
        Me.sVend.Location = New System.Drawing.Point(235, 68)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(100, 20)
        Me.sVend.TabIndex = 8
        Me.Grid1.Location = New System.Drawing.Point(12, 100)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(700, 180)
        Me.Grid1.TabIndex = 9
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.MultiSelect = False
        Me.Grid1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Location = New System.Drawing.Point(517, 290)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(95, 28)
        Me.btnCalc.TabIndex = 10
        Me.btnCalc.Text = "Calculate"
        Me.btnReturn.Location = New System.Drawing.Point(617, 290)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(95, 28)
        Me.btnReturn.TabIndex = 11
        Me.btnReturn.Text = "Return"
        '
        'PCFK70_Totais
        '
        Me.AcceptButton = Me.btnCalc
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(724, 330)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Label1, Me.sDateFrom, Me.Label2, Me.sDateTo, Me.Label3, Me.sCliCode, Me.Label4, Me.sVend, Me.Grid1, Me.btnCalc, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFK70_Totais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quotation Totals"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sVend As System.Windows.Forms.TextBox
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
