<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Leon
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
        Me.lFile = New System.Windows.Forms.Label()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.cbDiff = New System.Windows.Forms.CheckBox()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lFile
        '
        Me.lFile.AutoSize = False
        Me.lFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFile.Location = New System.Drawing.Point(12, 12)
        Me.lFile.Name = "lFile"
        Me.lFile.Size = New System.Drawing.Size(540, 20)
        Me.lFile.TabIndex = 0
        Me.lFile.Text = ""
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(560, 8)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(128, 28)
        Me.btnOpen.TabIndex = 1
        Me.btnOpen.Text = "Open File..."
        Me.btnOpen.UseVisualStyleBackColor = True
        Me.btnOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = "6,1,0,0,0,85,Columns:0{Width:17;}" & vbTab & "1{Width:100;Caption:""Code"";}" & vbTab & "2{Width:230;Caption:""Name"";}" & vbTab & "3{Width:90;Caption:""Our Stock"";}" & vbTab & "4{Width:90;Caption:""Factory Stock"";}" & vbTab & "5{Width:90;Caption:""Difference"";}"
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Location = New System.Drawing.Point(12, 40)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(676, 340)
        Me.Grid1.TabIndex = 2
        '
        'cbDiff
        '
        Me.cbDiff.Location = New System.Drawing.Point(12, 394)
        Me.cbDiff.Name = "cbDiff"
        Me.cbDiff.Size = New System.Drawing.Size(160, 20)
        Me.cbDiff.TabIndex = 3
        Me.cbDiff.Text = "Only differences"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(588, 390)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PCFPRO_Leon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(700, 440)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.cbDiff)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.lFile)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Leon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Factory Stocks"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lFile As System.Windows.Forms.Label
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents cbDiff As System.Windows.Forms.CheckBox
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
