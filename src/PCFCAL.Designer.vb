<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCAL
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
        Me.sDisplay = New System.Windows.Forms.TextBox
        Me.btnC = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnSign = New System.Windows.Forms.Button
        Me.btnDiv = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btnMul = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btnSub = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnDot = New System.Windows.Forms.Button
        Me.btnEq = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'sDisplay
        '
        Me.sDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.sDisplay.Location = New System.Drawing.Point(8, 8)
        Me.sDisplay.Name = "sDisplay"
        Me.sDisplay.ReadOnly = True
        Me.sDisplay.Size = New System.Drawing.Size(228, 29)
        Me.sDisplay.TabIndex = 0
        Me.sDisplay.Text = "0"
        Me.sDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnC
        '
        Me.btnC.Location = New System.Drawing.Point(8, 46)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(54, 38)
        Me.btnC.TabIndex = 1
        Me.btnC.Text = "C"
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(66, 46)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(54, 38)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "<-"
        '
        'btnSign
        '
        Me.btnSign.Location = New System.Drawing.Point(124, 46)
        Me.btnSign.Name = "btnSign"
        Me.btnSign.Size = New System.Drawing.Size(54, 38)
        Me.btnSign.TabIndex = 3
        Me.btnSign.Text = "+/-"
        '
        'btnDiv
        '
        Me.btnDiv.Location = New System.Drawing.Point(182, 46)
        Me.btnDiv.Name = "btnDiv"
        Me.btnDiv.Size = New System.Drawing.Size(54, 38)
        Me.btnDiv.TabIndex = 4
        Me.btnDiv.Text = "/"
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(8, 88)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(54, 38)
        Me.btn7.TabIndex = 5
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(66, 88)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(54, 38)
        Me.btn8.TabIndex = 6
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(124, 88)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(54, 38)
        Me.btn9.TabIndex = 7
        Me.btn9.Text = "9"
        '
        'btnMul
        '
        Me.btnMul.Location = New System.Drawing.Point(182, 88)
        Me.btnMul.Name = "btnMul"
        Me.btnMul.Size = New System.Drawing.Size(54, 38)
        Me.btnMul.TabIndex = 8
        Me.btnMul.Text = "*"
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(8, 130)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(54, 38)
        Me.btn4.TabIndex = 9
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(66, 130)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(54, 38)
        Me.btn5.TabIndex = 10
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(124, 130)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(54, 38)
        Me.btn6.TabIndex = 11
        Me.btn6.Text = "6"
        '
        'btnSub
        '
        Me.btnSub.Location = New System.Drawing.Point(182, 130)
        Me.btnSub.Name = "btnSub"
        Me.btnSub.Size = New System.Drawing.Size(54, 38)
        Me.btnSub.TabIndex = 12
        Me.btnSub.Text = "-"
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(8, 172)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(54, 38)
        Me.btn1.TabIndex = 13
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(66, 172)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(54, 38)
        Me.btn2.TabIndex = 14
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(124, 172)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(54, 38)
        Me.btn3.TabIndex = 15
        Me.btn3.Text = "3"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(182, 172)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(54, 38)
        Me.btnAdd.TabIndex = 16
        Me.btnAdd.Text = "+"
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(8, 214)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(54, 38)
        Me.btn0.TabIndex = 17
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.Location = New System.Drawing.Point(66, 214)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(54, 38)
        Me.btnDot.TabIndex = 18
        Me.btnDot.Text = "."
        '
        'btnEq
        '
        Me.btnEq.Location = New System.Drawing.Point(124, 214)
        Me.btnEq.Name = "btnEq"
        Me.btnEq.Size = New System.Drawing.Size(114, 38)
        Me.btnEq.TabIndex = 19
        Me.btnEq.Text = "="
        '
        'PCFCAL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 256)
        Me.Controls.Add(Me.sDisplay)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnSign)
        Me.Controls.Add(Me.btnDiv)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btnMul)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btnSub)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btnDot)
        Me.Controls.Add(Me.btnEq)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFCAL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sDisplay As System.Windows.Forms.TextBox
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnSign As System.Windows.Forms.Button
    Friend WithEvents btnDiv As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btnMul As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btnSub As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnDot As System.Windows.Forms.Button
    Friend WithEvents btnEq As System.Windows.Forms.Button
End Class
