<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFR55_Activity_Rapida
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
        Me.sFrom = New System.Windows.Forms.ComboBox()
        Me.lEstr = New System.Windows.Forms.Label()
        Me.sEstruct = New System.Windows.Forms.TextBox()
        Me.lEstrNm = New System.Windows.Forms.Label()
        Me.lFactor = New System.Windows.Forms.Label()
        Me.sFactor = New System.Windows.Forms.TextBox()
        Me.lComm = New System.Windows.Forms.Label()
        Me.sComm = New System.Windows.Forms.TextBox()
        Me.lInfo = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lFrom
        '
        Me.lFrom.AutoSize = False
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFrom.Location = New System.Drawing.Point(12, 12)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(120, 20)
        Me.lFrom.TabIndex = 0
        Me.lFrom.Text = "Copy from BOM"
        '
        'sFrom
        '
        Me.sFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sFrom.Location = New System.Drawing.Point(140, 12)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.Size = New System.Drawing.Size(300, 20)
        Me.sFrom.TabIndex = 1
        '
        'lEstr
        '
        Me.lEstr.AutoSize = False
        Me.lEstr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lEstr.Location = New System.Drawing.Point(12, 40)
        Me.lEstr.Name = "lEstr"
        Me.lEstr.Size = New System.Drawing.Size(120, 20)
        Me.lEstr.TabIndex = 2
        Me.lEstr.Text = "New BOM (Product)"
        '
        'sEstruct
        '
        Me.sEstruct.MaxLength = 12
        Me.sEstruct.Location = New System.Drawing.Point(140, 40)
        Me.sEstruct.Name = "sEstruct"
        Me.sEstruct.Size = New System.Drawing.Size(120, 20)
        Me.sEstruct.TabIndex = 3
        '
        'lEstrNm
        '
        Me.lEstrNm.AutoSize = False
        Me.lEstrNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lEstrNm.Location = New System.Drawing.Point(140, 64)
        Me.lEstrNm.Name = "lEstrNm"
        Me.lEstrNm.Size = New System.Drawing.Size(300, 20)
        Me.lEstrNm.TabIndex = 4
        Me.lEstrNm.Text = ""
        '
        'lFactor
        '
        Me.lFactor.AutoSize = False
        Me.lFactor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFactor.Location = New System.Drawing.Point(12, 90)
        Me.lFactor.Name = "lFactor"
        Me.lFactor.Size = New System.Drawing.Size(120, 20)
        Me.lFactor.TabIndex = 5
        Me.lFactor.Text = "Quantity factor"
        '
        'sFactor
        '
        Me.sFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sFactor.Location = New System.Drawing.Point(140, 90)
        Me.sFactor.Name = "sFactor"
        Me.sFactor.Size = New System.Drawing.Size(80, 20)
        Me.sFactor.TabIndex = 6
        '
        'lComm
        '
        Me.lComm.AutoSize = False
        Me.lComm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lComm.Location = New System.Drawing.Point(12, 116)
        Me.lComm.Name = "lComm"
        Me.lComm.Size = New System.Drawing.Size(120, 20)
        Me.lComm.TabIndex = 7
        Me.lComm.Text = "Comment"
        '
        'sComm
        '
        Me.sComm.MaxLength = 60
        Me.sComm.Location = New System.Drawing.Point(140, 116)
        Me.sComm.Name = "sComm"
        Me.sComm.Size = New System.Drawing.Size(300, 20)
        Me.sComm.TabIndex = 8
        '
        'lInfo
        '
        Me.lInfo.AutoSize = False
        Me.lInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lInfo.Location = New System.Drawing.Point(12, 146)
        Me.lInfo.Name = "lInfo"
        Me.lInfo.Size = New System.Drawing.Size(430, 20)
        Me.lInfo.TabIndex = 9
        Me.lInfo.Text = ""
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(140, 196)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 28)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Create"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(340, 196)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 11
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFR55_Activity_Rapida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(460, 250)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lInfo)
        Me.Controls.Add(Me.sComm)
        Me.Controls.Add(Me.lComm)
        Me.Controls.Add(Me.sFactor)
        Me.Controls.Add(Me.lFactor)
        Me.Controls.Add(Me.lEstrNm)
        Me.Controls.Add(Me.sEstruct)
        Me.Controls.Add(Me.lEstr)
        Me.Controls.Add(Me.sFrom)
        Me.Controls.Add(Me.lFrom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "PCFR55_Activity_Rapida"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quick BOM"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.ComboBox
    Friend WithEvents lEstr As System.Windows.Forms.Label
    Friend WithEvents sEstruct As System.Windows.Forms.TextBox
    Friend WithEvents lEstrNm As System.Windows.Forms.Label
    Friend WithEvents lFactor As System.Windows.Forms.Label
    Friend WithEvents sFactor As System.Windows.Forms.TextBox
    Friend WithEvents lComm As System.Windows.Forms.Label
    Friend WithEvents sComm As System.Windows.Forms.TextBox
    Friend WithEvents lInfo As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
