<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Ultimos_Preços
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
        Me.lHeader = New System.Windows.Forms.Label()
        Me.sKind = New System.Windows.Forms.ComboBox()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lHeader
        '
        Me.lHeader.AutoSize = False
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lHeader.Location = New System.Drawing.Point(12, 10)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(500, 20)
        Me.lHeader.TabIndex = 0
        Me.lHeader.Text = ""
        '
        'sKind
        '
        Me.sKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sKind.Location = New System.Drawing.Point(560, 8)
        Me.sKind.Name = "sKind"
        Me.sKind.Size = New System.Drawing.Size(188, 20)
        Me.sKind.TabIndex = 1
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = "10,1,0,0,0,85,Columns:0{Width:17;}" & vbTab & "1{Width:80;Caption:""Date"";}" & vbTab & "2{Width:70;Caption:""Doc"";}" & vbTab & "3{Width:70;Caption:""Number"";}" & vbTab & "4{Width:70;Caption:""Code"";}" & vbTab & "5{Width:180;Caption:""Name"";}" & vbTab & "6{Width:70;Caption:""Quantity"";}" & vbTab & "7{Width:80;Caption:""Unit"";}" & vbTab & "8{Width:50;Caption:""Disc %"";}" & vbTab & "9{Width:80;Caption:""Net Unit"";}"
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Location = New System.Drawing.Point(12, 36)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(736, 330)
        Me.Grid1.TabIndex = 2
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(12, 378)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(50, 28)
        Me.btnPrev.TabIndex = 3
        Me.btnPrev.Text = "<"
        Me.btnPrev.UseVisualStyleBackColor = True
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(68, 378)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(50, 28)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(648, 378)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PCFPRO_Ultimos_Preços
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(760, 420)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.sKind)
        Me.Controls.Add(Me.lHeader)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Ultimos_Preços"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Last Prices"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents sKind As System.Windows.Forms.ComboBox
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
