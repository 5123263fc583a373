<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFDCT_Dicionario_de_Dados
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
        Me.lblTables = New System.Windows.Forms.Label
        Me.colTable = New System.Windows.Forms.ColumnHeader
        Me.colDesc = New System.Windows.Forms.ColumnHeader
        Me.colRecs = New System.Windows.Forms.ColumnHeader
        Me.colFolder = New System.Windows.Forms.ColumnHeader
        Me.lvTables = New System.Windows.Forms.ListView
        Me.lblFields = New System.Windows.Forms.Label
        Me.colNo = New System.Windows.Forms.ColumnHeader
        Me.colField = New System.Windows.Forms.ColumnHeader
        Me.colType = New System.Windows.Forms.ColumnHeader
        Me.colLen = New System.Windows.Forms.ColumnHeader
        Me.colDec = New System.Windows.Forms.ColumnHeader
        Me.colFDesc = New System.Windows.Forms.ColumnHeader
        Me.lvFields = New System.Windows.Forms.ListView
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTables
        '
        Me.lblTables.AutoSize = False
        Me.lblTables.Location = New System.Drawing.Point(8, 8)
        Me.lblTables.Size = New System.Drawing.Size(584, 20)
        Me.lblTables.Text = "Tables"
        Me.lblTables.Name = "lblTables"
        Me.lblTables.TabIndex = 0
        '
        'colTable
        '
        Me.colTable.Text = "Table"
        Me.colTable.Width = 90
        Me.colTable.Name = "colTable"
        '
        'colDesc
        '
        Me.colDesc.Text = "Description"
        Me.colDesc.Width = 230
        Me.colDesc.Name = "colDesc"
        '
        'colRecs
        '
        Me.colRecs.Text = "Records"
        Me.colRecs.Width = 70
        Me.colRecs.Name = "colRecs"
        '
        'colFolder
        '
        Me.colFolder.Text = "Folder"
        Me.colFolder.Width = 170
        Me.colFolder.Name = "colFolder"
        '
        'lvTables
        '
        Me.lvTables.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colTable, Me.colDesc, Me.colRecs, Me.colFolder})
        Me.lvTables.FullRowSelect = True
        Me.lvTables.HideSelection = False
        Me.lvTables.Location = New System.Drawing.Point(8, 28)
        Me.lvTables.MultiSelect = False
        Me.lvTables.Size = New System.Drawing.Size(584, 210)
        Me.lvTables.View = System.Windows.Forms.View.Details
        Me.lvTables.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvTables.Name = "lvTables"
        Me.lvTables.TabIndex = 1
        '
        'lblFields
        '
        Me.lblFields.AutoSize = False
        Me.lblFields.Location = New System.Drawing.Point(8, 246)
        Me.lblFields.Size = New System.Drawing.Size(584, 20)
        Me.lblFields.Text = "Fields"
        Me.lblFields.Name = "lblFields"
        Me.lblFields.TabIndex = 2
        '
        'colNo
        '
        Me.colNo.Text = "#"
        Me.colNo.Width = 36
        Me.colNo.Name = "colNo"
        '
        'colField
        '
        Me.colField.Text = "Field"
        Me.colField.Width = 100
        Me.colField.Name = "colField"
        '
        'colType
        '
        Me.colType.Text = "Type"
        Me.colType.Width = 80
        Me.colType.Name = "colType"
        '
        'colLen
        '
        Me.colLen.Text = "Length"
        Me.colLen.Width = 56
        Me.colLen.Name = "colLen"
        '
        'colDec
        '
        Me.colDec.Text = "Dec"
        Me.colDec.Width = 40
        Me.colDec.Name = "colDec"
        '
        'colFDesc
        '
        Me.colFDesc.Text = "Description"
        Me.colFDesc.Width = 250
        Me.colFDesc.Name = "colFDesc"
        '
        'lvFields
        '
        Me.lvFields.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colNo, Me.colField, Me.colType, Me.colLen, Me.colDec, Me.colFDesc})
        Me.lvFields.FullRowSelect = True
        Me.lvFields.HideSelection = False
        Me.lvFields.Location = New System.Drawing.Point(8, 266)
        Me.lvFields.MultiSelect = False
        Me.lvFields.Size = New System.Drawing.Size(584, 230)
        Me.lvFields.View = System.Windows.Forms.View.Details
        Me.lvFields.Name = "lvFields"
        Me.lvFields.TabIndex = 3
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(496, 504)
        Me.btnClose.Size = New System.Drawing.Size(96, 30)
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 4
        '
        'PCFDCT_Dicionario_de_Dados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 542)
        Me.Controls.Add(Me.lblTables)
        Me.Controls.Add(Me.lvTables)
        Me.Controls.Add(Me.lblFields)
        Me.Controls.Add(Me.lvFields)
        Me.Controls.Add(Me.btnClose)
        Me.CancelButton = Me.btnClose
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFDCT_Dicionario_de_Dados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Dictionary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTables As System.Windows.Forms.Label
    Friend WithEvents colTable As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDesc As System.Windows.Forms.ColumnHeader
    Friend WithEvents colRecs As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFolder As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvTables As System.Windows.Forms.ListView
    Friend WithEvents lblFields As System.Windows.Forms.Label
    Friend WithEvents colNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents colField As System.Windows.Forms.ColumnHeader
    Friend WithEvents colType As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLen As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDec As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFDesc As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvFields As System.Windows.Forms.ListView
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
