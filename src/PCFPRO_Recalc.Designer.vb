<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Recalc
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
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sFrom = New System.Windows.Forms.TextBox()
        Me.lTo = New System.Windows.Forms.Label()
        Me.sTo = New System.Windows.Forms.TextBox()
        Me.lYear = New System.Windows.Forms.Label()
        Me.sYear = New System.Windows.Forms.TextBox()
        Me.lInfo = New System.Windows.Forms.Label()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnRecalc = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lFrom
        '
        Me.lFrom.AutoSize = False
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFrom.Location = New System.Drawing.Point(12, 12)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(90, 20)
        Me.lFrom.TabIndex = 0
        Me.lFrom.Text = "Code from"
        '
        'sFrom
        '
        Me.sFrom.MaxLength = 12
        Me.sFrom.Location = New System.Drawing.Point(104, 12)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.Size = New System.Drawing.Size(120, 20)
        Me.sFrom.TabIndex = 1
        '
        'lTo
        '
        Me.lTo.AutoSize = False
        Me.lTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lTo.Location = New System.Drawing.Point(236, 12)
        Me.lTo.Name = "lTo"
        Me.lTo.Size = New System.Drawing.Size(30, 20)
        Me.lTo.TabIndex = 2
        Me.lTo.Text = "to"
        '
        'sTo
        '
        Me.sTo.MaxLength = 12
        Me.sTo.Location = New System.Drawing.Point(268, 12)
        Me.sTo.Name = "sTo"
        Me.sTo.Size = New System.Drawing.Size(120, 20)
        Me.sTo.TabIndex = 3
        '
        'lYear
        '
        Me.lYear.AutoSize = False
        Me.lYear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lYear.Location = New System.Drawing.Point(12, 38)
        Me.lYear.Name = "lYear"
        Me.lYear.Size = New System.Drawing.Size(90, 20)
        Me.lYear.TabIndex = 4
        Me.lYear.Text = "Year"
        '
        'sYear
        '
        Me.sYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sYear.MaxLength = 4
        Me.sYear.Location = New System.Drawing.Point(104, 38)
        Me.sYear.Name = "sYear"
        Me.sYear.Size = New System.Drawing.Size(60, 20)
        Me.sYear.TabIndex = 5
        '
        'lInfo
        '
        Me.lInfo.AutoSize = False
        Me.lInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lInfo.Location = New System.Drawing.Point(12, 64)
        Me.lInfo.Name = "lInfo"
        Me.lInfo.Size = New System.Drawing.Size(490, 20)
        Me.lInfo.TabIndex = 6
        Me.lInfo.Text = ""
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = "4,1,0,0,0,85,Columns:0{Width:17;}" & vbTab & "1{Width:110;Caption:""Month"";}" & vbTab & "2{Width:110;Caption:""Quantity"";}" & vbTab & "3{Width:130;Caption:""Sales"";}"
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Location = New System.Drawing.Point(12, 90)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(496, 290)
        Me.Grid1.TabIndex = 7
        '
        'btnRecalc
        '
        Me.btnRecalc.Location = New System.Drawing.Point(12, 390)
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Size = New System.Drawing.Size(110, 28)
        Me.btnRecalc.TabIndex = 8
        Me.btnRecalc.Text = "Recalculate"
        Me.btnRecalc.UseVisualStyleBackColor = True
        Me.btnRecalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(408, 390)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PCFPRO_Recalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(520, 430)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnRecalc)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lInfo)
        Me.Controls.Add(Me.sYear)
        Me.Controls.Add(Me.lYear)
        Me.Controls.Add(Me.sTo)
        Me.Controls.Add(Me.lTo)
        Me.Controls.Add(Me.sFrom)
        Me.Controls.Add(Me.lFrom)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Recalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Recalculate Products"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.TextBox
    Friend WithEvents lTo As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.TextBox
    Friend WithEvents lYear As System.Windows.Forms.Label
    Friend WithEvents sYear As System.Windows.Forms.TextBox
    Friend WithEvents lInfo As System.Windows.Forms.Label
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnRecalc As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
