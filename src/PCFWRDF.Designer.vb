<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFWRDF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sFind = New System.Windows.Forms.TextBox()
        Me.sReplace = New System.Windows.Forms.TextBox()
        Me.chkCase = New System.Windows.Forms.CheckBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnReplace = New System.Windows.Forms.Button()
        Me.btnReplaceAll = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "Find"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "Replace with"
        '
        'sFind
        '
        Me.sFind.Location = New System.Drawing.Point(95, 12)
        Me.sFind.Name = "sFind"
        Me.sFind.Size = New System.Drawing.Size(220, 20)
        Me.sFind.TabIndex = 0
        '
        'sReplace
        '
        Me.sReplace.Location = New System.Drawing.Point(95, 40)
        Me.sReplace.Name = "sReplace"
        Me.sReplace.Size = New System.Drawing.Size(220, 20)
        Me.sReplace.TabIndex = 1
        '
        'chkCase
        '
        Me.chkCase.Location = New System.Drawing.Point(95, 68)
        Me.chkCase.Name = "chkCase"
        Me.chkCase.Size = New System.Drawing.Size(220, 20)
        Me.chkCase.TabIndex = 2
        Me.chkCase.Text = "Match case"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(330, 10)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(90, 24)
        Me.btnFind.TabIndex = 3
        Me.btnFind.Text = "Find Next"
        '
        'btnReplace
        '
        Me.btnReplace.Location = New System.Drawing.Point(330, 38)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(90, 24)
        Me.btnReplace.TabIndex = 4
        Me.btnReplace.Text = "Replace"
        '
        'btnReplaceAll
        '
        Me.btnReplaceAll.Location = New System.Drawing.Point(330, 66)
        Me.btnReplaceAll.Name = "btnReplaceAll"
        Me.btnReplaceAll.Size = New System.Drawing.Size(90, 24)
        Me.btnReplaceAll.TabIndex = 5
        Me.btnReplaceAll.Text = "Replace All"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(330, 94)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        '
        'PCFWRDF
        '
        Me.AcceptButton = Me.btnFind
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(432, 128)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sFind)
        Me.Controls.Add(Me.sReplace)
        Me.Controls.Add(Me.chkCase)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.btnReplaceAll)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFWRDF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RobotNet - Find"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sFind As System.Windows.Forms.TextBox
    Friend WithEvents sReplace As System.Windows.Forms.TextBox
    Friend WithEvents chkCase As System.Windows.Forms.CheckBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnReplace As System.Windows.Forms.Button
    Friend WithEvents btnReplaceAll As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
