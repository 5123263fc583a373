<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK40_Lista_FollowUps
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
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(760, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Follow Ups"
        Me.Grid1.Location = New System.Drawing.Point(12, 40)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(860, 330)
        Me.Grid1.TabIndex = 1
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.MultiSelect = False
        Me.Grid1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(12, 382)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(95, 28)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        Me.btnView.Location = New System.Drawing.Point(112, 382)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(95, 28)
        Me.btnView.TabIndex = 3
        Me.btnView.Text = "View"
        Me.btnModify.Location = New System.Drawing.Point(212, 382)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(95, 28)
        Me.btnModify.TabIndex = 4
        Me.btnModify.Text = "Modify"
        Me.btnDelete.Location = New System.Drawing.Point(312, 382)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(95, 28)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Delete"
        Me.btnReturn.Location = New System.Drawing.Point(777, 382)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(95, 28)
        Me.btnReturn.TabIndex = 6
        Me.btnReturn.Text = "Return"
        '
        'PCFK40_Lista_FollowUps
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(884, 420)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Grid1, Me.btnAdd, Me.btnView, Me.btnModify, Me.btnDelete, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFK40_Lista_FollowUps"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quotation Follow Ups"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
