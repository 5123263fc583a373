<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Descobre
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
        Me.lText = New System.Windows.Forms.Label()
        Me.sText = New System.Windows.Forms.TextBox()
        Me.cbName = New System.Windows.Forms.CheckBox()
        Me.cbRef = New System.Windows.Forms.CheckBox()
        Me.cbCode = New System.Windows.Forms.CheckBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lText
        '
        Me.lText.AutoSize = False
        Me.lText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lText.Location = New System.Drawing.Point(12, 14)
        Me.lText.Name = "lText"
        Me.lText.Size = New System.Drawing.Size(110, 20)
        Me.lText.TabIndex = 0
        Me.lText.Text = "Text to find"
        '
        'sText
        '
        Me.sText.MaxLength = 35
        Me.sText.Location = New System.Drawing.Point(130, 14)
        Me.sText.Name = "sText"
        Me.sText.Size = New System.Drawing.Size(270, 20)
        Me.sText.TabIndex = 1
        '
        'cbName
        '
        Me.cbName.Location = New System.Drawing.Point(130, 40)
        Me.cbName.Name = "cbName"
        Me.cbName.Size = New System.Drawing.Size(130, 20)
        Me.cbName.TabIndex = 2
        Me.cbName.Text = "Description"
        '
        'cbRef
        '
        Me.cbRef.Location = New System.Drawing.Point(260, 40)
        Me.cbRef.Name = "cbRef"
        Me.cbRef.Size = New System.Drawing.Size(130, 20)
        Me.cbRef.TabIndex = 3
        Me.cbRef.Text = "References"
        '
        'cbCode
        '
        Me.cbCode.Location = New System.Drawing.Point(130, 62)
        Me.cbCode.Name = "cbCode"
        Me.cbCode.Size = New System.Drawing.Size(130, 20)
        Me.cbCode.TabIndex = 4
        Me.cbCode.Text = "Code"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(130, 100)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(100, 28)
        Me.btnFind.TabIndex = 5
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(300, 100)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 6
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFPRO_Descobre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btnFind
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(420, 150)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.cbCode)
        Me.Controls.Add(Me.cbRef)
        Me.Controls.Add(Me.cbName)
        Me.Controls.Add(Me.sText)
        Me.Controls.Add(Me.lText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Descobre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Substring Search"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lText As System.Windows.Forms.Label
    Friend WithEvents sText As System.Windows.Forms.TextBox
    Friend WithEvents cbName As System.Windows.Forms.CheckBox
    Friend WithEvents cbRef As System.Windows.Forms.CheckBox
    Friend WithEvents cbCode As System.Windows.Forms.CheckBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
