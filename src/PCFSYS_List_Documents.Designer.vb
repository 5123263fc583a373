<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_List_Documents
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblEntity = New System.Windows.Forms.Label
        Me.lblFolder = New System.Windows.Forms.Label
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.colSize = New System.Windows.Forms.ColumnHeader
        Me.colDate = New System.Windows.Forms.ColumnHeader
        Me.lvDocs = New System.Windows.Forms.ListView
        Me.btnOpen = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblEntity
        '
        Me.lblEntity.AutoSize = False
        Me.lblEntity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblEntity.Location = New System.Drawing.Point(8, 8)
        Me.lblEntity.Size = New System.Drawing.Size(544, 20)
        Me.lblEntity.Name = "lblEntity"
        Me.lblEntity.TabIndex = 0
        '
        'lblFolder
        '
        Me.lblFolder.AutoSize = False
        Me.lblFolder.Location = New System.Drawing.Point(8, 30)
        Me.lblFolder.Size = New System.Drawing.Size(544, 18)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.TabIndex = 1
        '
        'colName
        '
        Me.colName.Text = "Document"
        Me.colName.Width = 300
        Me.colName.Name = "colName"
        '
        'colSize
        '
        Me.colSize.Text = "Size"
        Me.colSize.Width = 80
        Me.colSize.Name = "colSize"
        '
        'colDate
        '
        Me.colDate.Text = "Modified"
        Me.colDate.Width = 130
        Me.colDate.Name = "colDate"
        '
        'lvDocs
        '
        Me.lvDocs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colSize, Me.colDate})
        Me.lvDocs.FullRowSelect = True
        Me.lvDocs.HideSelection = False
        Me.lvDocs.Location = New System.Drawing.Point(8, 52)
        Me.lvDocs.MultiSelect = False
        Me.lvDocs.Size = New System.Drawing.Size(544, 260)
        Me.lvDocs.View = System.Windows.Forms.View.Details
        Me.lvDocs.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvDocs.Name = "lvDocs"
        Me.lvDocs.TabIndex = 2
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(8, 320)
        Me.btnOpen.Size = New System.Drawing.Size(96, 30)
        Me.btnOpen.Text = "Open"
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.TabIndex = 3
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(110, 320)
        Me.btnAdd.Size = New System.Drawing.Size(96, 30)
        Me.btnAdd.Text = "Add..."
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 4
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(212, 320)
        Me.btnDelete.Size = New System.Drawing.Size(96, 30)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(456, 320)
        Me.btnClose.Size = New System.Drawing.Size(96, 30)
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 6
        '
        'PCFSYS_List_Documents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 358)
        Me.Controls.Add(Me.lblEntity)
        Me.Controls.Add(Me.lblFolder)
        Me.Controls.Add(Me.lvDocs)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClose)
        Me.CancelButton = Me.btnClose
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFSYS_List_Documents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documents"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEntity As System.Windows.Forms.Label
    Friend WithEvents lblFolder As System.Windows.Forms.Label
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvDocs As System.Windows.Forms.ListView
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
