<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFTAB_Codigos_de_Barra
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lOrder = New System.Windows.Forms.Label()
        Me.sOrder = New System.Windows.Forms.ComboBox()
        Me.lFind = New System.Windows.Forms.Label()
        Me.sFind = New System.Windows.Forms.TextBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lOrder
        '
        Me.lOrder.AutoSize = False
        Me.lOrder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lOrder.Location = New System.Drawing.Point(12, 12)
        Me.lOrder.Name = "lOrder"
        Me.lOrder.Size = New System.Drawing.Size(50, 20)
        Me.lOrder.TabIndex = 0
        Me.lOrder.Text = "Order"
        '
        'sOrder
        '
        Me.sOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sOrder.Location = New System.Drawing.Point(64, 12)
        Me.sOrder.Name = "sOrder"
        Me.sOrder.Size = New System.Drawing.Size(130, 20)
        Me.sOrder.TabIndex = 1
        '
        'lFind
        '
        Me.lFind.AutoSize = False
        Me.lFind.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFind.Location = New System.Drawing.Point(210, 12)
        Me.lFind.Name = "lFind"
        Me.lFind.Size = New System.Drawing.Size(40, 20)
        Me.lFind.TabIndex = 2
        Me.lFind.Text = "Find"
        '
        'sFind
        '
        Me.sFind.MaxLength = 13
        Me.sFind.Location = New System.Drawing.Point(252, 12)
        Me.sFind.Name = "sFind"
        Me.sFind.Size = New System.Drawing.Size(150, 20)
        Me.sFind.TabIndex = 3
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(410, 9)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(70, 28)
        Me.btnFind.TabIndex = 4
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        Me.btnFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = "7,1,0,0,0,85,Columns:0{Width:17;}" & vbTab & "1{Width:110;Caption:""Bar Code"";}" & vbTab & "2{Width:90;Caption:""Product"";}" & vbTab & "3{Width:220;Caption:""Name"";}" & vbTab & "4{Width:80;Caption:""Colour"";}" & vbTab & "5{Width:80;Caption:""Pack"";}" & vbTab & "6{Width:40;Caption:""Recno"";Visible:False;}"
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Location = New System.Drawing.Point(12, 42)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(610, 330)
        Me.Grid1.TabIndex = 5
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(12, 384)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(90, 28)
        Me.btnNew.TabIndex = 6
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnModify
        '
        Me.btnModify.Location = New System.Drawing.Point(108, 384)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(90, 28)
        Me.btnModify.TabIndex = 7
        Me.btnModify.Text = "Modify"
        Me.btnModify.UseVisualStyleBackColor = True
        Me.btnModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(204, 384)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 28)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(300, 384)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 28)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(532, 384)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(90, 28)
        Me.btnReturn.TabIndex = 10
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PCFTAB_Codigos_de_Barra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btnFind
        Me.ClientSize = New System.Drawing.Size(634, 424)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnModify)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.sFind)
        Me.Controls.Add(Me.lFind)
        Me.Controls.Add(Me.sOrder)
        Me.Controls.Add(Me.lOrder)
        Me.KeyPreview = True
        Me.Name = "PCFTAB_Codigos_de_Barra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Bar Codes"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lOrder As System.Windows.Forms.Label
    Friend WithEvents sOrder As System.Windows.Forms.ComboBox
    Friend WithEvents lFind As System.Windows.Forms.Label
    Friend WithEvents sFind As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
