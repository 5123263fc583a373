<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFEML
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
        Me.lblFrom = New System.Windows.Forms.Label
        Me.lblTo = New System.Windows.Forms.Label
        Me.sTo = New System.Windows.Forms.TextBox
        Me.lblCc = New System.Windows.Forms.Label
        Me.sCc = New System.Windows.Forms.TextBox
        Me.lblSubject = New System.Windows.Forms.Label
        Me.sSubject = New System.Windows.Forms.TextBox
        Me.lblAttach = New System.Windows.Forms.Label
        Me.sAttach = New System.Windows.Forms.TextBox
        Me.btnAttach = New System.Windows.Forms.Button
        Me.sBody = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = False
        Me.lblFrom.Location = New System.Drawing.Point(8, 8)
        Me.lblFrom.Size = New System.Drawing.Size(560, 20)
        Me.lblFrom.Text = "From:"
        Me.lblFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.TabIndex = 0
        '
        'lblTo
        '
        Me.lblTo.AutoSize = False
        Me.lblTo.Location = New System.Drawing.Point(8, 36)
        Me.lblTo.Size = New System.Drawing.Size(80, 20)
        Me.lblTo.Text = "To:"
        Me.lblTo.Name = "lblTo"
        Me.lblTo.TabIndex = 1
        '
        'sTo
        '
        Me.sTo.Location = New System.Drawing.Point(92, 34)
        Me.sTo.Size = New System.Drawing.Size(476, 20)
        Me.sTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sTo.Name = "sTo"
        Me.sTo.TabIndex = 2
        '
        'lblCc
        '
        Me.lblCc.AutoSize = False
        Me.lblCc.Location = New System.Drawing.Point(8, 62)
        Me.lblCc.Size = New System.Drawing.Size(80, 20)
        Me.lblCc.Text = "Cc:"
        Me.lblCc.Name = "lblCc"
        Me.lblCc.TabIndex = 3
        '
        'sCc
        '
        Me.sCc.Location = New System.Drawing.Point(92, 60)
        Me.sCc.Size = New System.Drawing.Size(476, 20)
        Me.sCc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sCc.Name = "sCc"
        Me.sCc.TabIndex = 4
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = False
        Me.lblSubject.Location = New System.Drawing.Point(8, 88)
        Me.lblSubject.Size = New System.Drawing.Size(80, 20)
        Me.lblSubject.Text = "Subject:"
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.TabIndex = 5
        '
        'sSubject
        '
        Me.sSubject.Location = New System.Drawing.Point(92, 86)
        Me.sSubject.Size = New System.Drawing.Size(476, 20)
        Me.sSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sSubject.Name = "sSubject"
        Me.sSubject.TabIndex = 6
        '
        'lblAttach
        '
        Me.lblAttach.AutoSize = False
        Me.lblAttach.Location = New System.Drawing.Point(8, 114)
        Me.lblAttach.Size = New System.Drawing.Size(80, 20)
        Me.lblAttach.Text = "Attachment:"
        Me.lblAttach.Name = "lblAttach"
        Me.lblAttach.TabIndex = 7
        '
        'sAttach
        '
        Me.sAttach.Location = New System.Drawing.Point(92, 112)
        Me.sAttach.Size = New System.Drawing.Size(390, 20)
        Me.sAttach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sAttach.Name = "sAttach"
        Me.sAttach.TabIndex = 8
        '
        'btnAttach
        '
        Me.btnAttach.Location = New System.Drawing.Point(488, 110)
        Me.btnAttach.Size = New System.Drawing.Size(80, 24)
        Me.btnAttach.Text = "Browse..."
        Me.btnAttach.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAttach.Name = "btnAttach"
        Me.btnAttach.TabIndex = 9
        '
        'sBody
        '
        Me.sBody.AcceptsReturn = True
        Me.sBody.Location = New System.Drawing.Point(8, 142)
        Me.sBody.Multiline = True
        Me.sBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.sBody.Size = New System.Drawing.Size(560, 250)
        Me.sBody.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sBody.Name = "sBody"
        Me.sBody.TabIndex = 10
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(370, 400)
        Me.btnSend.Size = New System.Drawing.Size(96, 30)
        Me.btnSend.Text = "Send"
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.TabIndex = 11
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 400)
        Me.btnCancel.Size = New System.Drawing.Size(96, 30)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 12
        '
        'PCFEML
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 438)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.sTo)
        Me.Controls.Add(Me.lblCc)
        Me.Controls.Add(Me.sCc)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.sSubject)
        Me.Controls.Add(Me.lblAttach)
        Me.Controls.Add(Me.sAttach)
        Me.Controls.Add(Me.btnAttach)
        Me.Controls.Add(Me.sBody)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.btnCancel)
        Me.CancelButton = Me.btnCancel
        Me.MinimumSize = New System.Drawing.Size(480, 360)
        Me.Name = "PCFEML"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-mail"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.TextBox
    Friend WithEvents lblCc As System.Windows.Forms.Label
    Friend WithEvents sCc As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents sSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblAttach As System.Windows.Forms.Label
    Friend WithEvents sAttach As System.Windows.Forms.TextBox
    Friend WithEvents btnAttach As System.Windows.Forms.Button
    Friend WithEvents sBody As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
