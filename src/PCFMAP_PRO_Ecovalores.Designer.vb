<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_PRO_Ecovalores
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
        Me.lMapName = New System.Windows.Forms.Label()
        Me.sMapName = New System.Windows.Forms.TextBox()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.DateTimePicker()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sFrom = New System.Windows.Forms.TextBox()
        Me.lTo = New System.Windows.Forms.Label()
        Me.sTo = New System.Windows.Forms.TextBox()
        Me.lInfo = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lMapName
        '
        Me.lMapName.AutoSize = False
        Me.lMapName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lMapName.Location = New System.Drawing.Point(12, 12)
        Me.lMapName.Name = "lMapName"
        Me.lMapName.Size = New System.Drawing.Size(100, 20)
        Me.lMapName.TabIndex = 0
        Me.lMapName.Text = "Report title"
        '
        'sMapName
        '
        Me.sMapName.MaxLength = 60
        Me.sMapName.Location = New System.Drawing.Point(120, 12)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.Size = New System.Drawing.Size(320, 20)
        Me.sMapName.TabIndex = 1
        '
        'lDate
        '
        Me.lDate.AutoSize = False
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lDate.Location = New System.Drawing.Point(12, 40)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(100, 20)
        Me.lDate.TabIndex = 2
        Me.lDate.Text = "Date"
        '
        'sDate
        '
        Me.sDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sDate.Location = New System.Drawing.Point(120, 40)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(120, 20)
        Me.sDate.TabIndex = 3
        '
        'lFrom
        '
        Me.lFrom.AutoSize = False
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFrom.Location = New System.Drawing.Point(12, 66)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(100, 20)
        Me.lFrom.TabIndex = 4
        Me.lFrom.Text = "Code from"
        '
        'sFrom
        '
        Me.sFrom.MaxLength = 12
        Me.sFrom.Location = New System.Drawing.Point(120, 66)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.Size = New System.Drawing.Size(120, 20)
        Me.sFrom.TabIndex = 5
        '
        'lTo
        '
        Me.lTo.AutoSize = False
        Me.lTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lTo.Location = New System.Drawing.Point(250, 66)
        Me.lTo.Name = "lTo"
        Me.lTo.Size = New System.Drawing.Size(30, 20)
        Me.lTo.TabIndex = 6
        Me.lTo.Text = "to"
        '
        'sTo
        '
        Me.sTo.MaxLength = 12
        Me.sTo.Location = New System.Drawing.Point(284, 66)
        Me.sTo.Name = "sTo"
        Me.sTo.Size = New System.Drawing.Size(120, 20)
        Me.sTo.TabIndex = 7
        '
        'lInfo
        '
        Me.lInfo.AutoSize = False
        Me.lInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lInfo.Location = New System.Drawing.Point(12, 280)
        Me.lInfo.Name = "lInfo"
        Me.lInfo.Size = New System.Drawing.Size(430, 20)
        Me.lInfo.TabIndex = 8
        Me.lInfo.Text = ""
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(120, 310)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 28)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(340, 310)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 10
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFMAP_PRO_Ecovalores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(460, 350)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lInfo)
        Me.Controls.Add(Me.sTo)
        Me.Controls.Add(Me.lTo)
        Me.Controls.Add(Me.sFrom)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.sMapName)
        Me.Controls.Add(Me.lMapName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "PCFMAP_PRO_Ecovalores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Eco-values"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lMapName As System.Windows.Forms.Label
    Friend WithEvents sMapName As System.Windows.Forms.TextBox
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.TextBox
    Friend WithEvents lTo As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.TextBox
    Friend WithEvents lInfo As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
