<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Pesquisa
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
        Me.lKey = New System.Windows.Forms.Label()
        Me.sKey = New System.Windows.Forms.TextBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lKey
        '
        Me.lKey.AutoSize = False
        Me.lKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lKey.Location = New System.Drawing.Point(12, 14)
        Me.lKey.Name = "lKey"
        Me.lKey.Size = New System.Drawing.Size(110, 20)
        Me.lKey.TabIndex = 0
        Me.lKey.Text = "Code"
        '
        'sKey
        '
        Me.sKey.MaxLength = 35
        Me.sKey.Location = New System.Drawing.Point(130, 14)
        Me.sKey.Name = "sKey"
        Me.sKey.Size = New System.Drawing.Size(230, 20)
        Me.sKey.TabIndex = 1
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(130, 60)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(100, 28)
        Me.btnFind.TabIndex = 2
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(260, 60)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFPRO_Pesquisa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btnFind
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(380, 110)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.sKey)
        Me.Controls.Add(Me.lKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Pesquisa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Search Product"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lKey As System.Windows.Forms.Label
    Friend WithEvents sKey As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
