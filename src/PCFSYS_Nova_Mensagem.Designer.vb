<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Nova_Mensagem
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
        Me.grpNew = New System.Windows.Forms.GroupBox
        Me.lblTo = New System.Windows.Forms.Label
        Me.sTo = New System.Windows.Forms.ComboBox
        Me.lblSubject = New System.Windows.Forms.Label
        Me.sSubject = New System.Windows.Forms.TextBox
        Me.lblText = New System.Windows.Forms.Label
        Me.sText = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.lblInbox = New System.Windows.Forms.Label
        Me.colDate = New System.Windows.Forms.ColumnHeader
        Me.colFrom = New System.Windows.Forms.ColumnHeader
        Me.colSubject = New System.Windows.Forms.ColumnHeader
        Me.colRead = New System.Windows.Forms.ColumnHeader
        Me.lvMsgs = New System.Windows.Forms.ListView
        Me.sRead = New System.Windows.Forms.TextBox
        Me.btnReply = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.grpNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpNew
        '
        Me.grpNew.Controls.Add(Me.lblTo)
        Me.grpNew.Controls.Add(Me.sTo)
        Me.grpNew.Controls.Add(Me.lblSubject)
        Me.grpNew.Controls.Add(Me.sSubject)
        Me.grpNew.Controls.Add(Me.lblText)
        Me.grpNew.Controls.Add(Me.sText)
        Me.grpNew.Controls.Add(Me.btnSend)
        Me.grpNew.Location = New System.Drawing.Point(8, 6)
        Me.grpNew.Size = New System.Drawing.Size(584, 186)
        Me.grpNew.Text = "New message"
        Me.grpNew.Name = "grpNew"
        Me.grpNew.TabIndex = 0
        '
        'lblTo
        '
        Me.lblTo.AutoSize = False
        Me.lblTo.Location = New System.Drawing.Point(10, 22)
        Me.lblTo.Size = New System.Drawing.Size(70, 20)
        Me.lblTo.Text = "To:"
        Me.lblTo.Name = "lblTo"
        Me.lblTo.TabIndex = 1
        '
        'sTo
        '
        Me.sTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sTo.Location = New System.Drawing.Point(84, 20)
        Me.sTo.Size = New System.Drawing.Size(300, 21)
        Me.sTo.Name = "sTo"
        Me.sTo.TabIndex = 2
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = False
        Me.lblSubject.Location = New System.Drawing.Point(10, 48)
        Me.lblSubject.Size = New System.Drawing.Size(70, 20)
        Me.lblSubject.Text = "Subject:"
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.TabIndex = 3
        '
        'sSubject
        '
        Me.sSubject.Location = New System.Drawing.Point(84, 46)
        Me.sSubject.Size = New System.Drawing.Size(490, 20)
        Me.sSubject.MaxLength = 60
        Me.sSubject.Name = "sSubject"
        Me.sSubject.TabIndex = 4
        '
        'lblText
        '
        Me.lblText.AutoSize = False
        Me.lblText.Location = New System.Drawing.Point(10, 74)
        Me.lblText.Size = New System.Drawing.Size(70, 20)
        Me.lblText.Text = "Text:"
        Me.lblText.Name = "lblText"
        Me.lblText.TabIndex = 5
        '
        'sText
        '
        Me.sText.AcceptsReturn = True
        Me.sText.Location = New System.Drawing.Point(84, 72)
        Me.sText.MaxLength = 250
        Me.sText.Multiline = True
        Me.sText.Size = New System.Drawing.Size(490, 72)
        Me.sText.Name = "sText"
        Me.sText.TabIndex = 6
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(478, 150)
        Me.btnSend.Size = New System.Drawing.Size(96, 30)
        Me.btnSend.Text = "Send"
        Me.btnSend.Name = "btnSend"
        Me.btnSend.TabIndex = 7
        '
        'lblInbox
        '
        Me.lblInbox.AutoSize = False
        Me.lblInbox.Location = New System.Drawing.Point(8, 200)
        Me.lblInbox.Size = New System.Drawing.Size(300, 20)
        Me.lblInbox.Text = "Your messages (newest first):"
        Me.lblInbox.Name = "lblInbox"
        Me.lblInbox.TabIndex = 8
        '
        'colDate
        '
        Me.colDate.Text = "Date"
        Me.colDate.Width = 110
        Me.colDate.Name = "colDate"
        '
        'colFrom
        '
        Me.colFrom.Text = "From"
        Me.colFrom.Width = 120
        Me.colFrom.Name = "colFrom"
        '
        'colSubject
        '
        Me.colSubject.Text = "Subject"
        Me.colSubject.Width = 290
        Me.colSubject.Name = "colSubject"
        '
        'colRead
        '
        Me.colRead.Text = "Read"
        Me.colRead.Width = 50
        Me.colRead.Name = "colRead"
        '
        'lvMsgs
        '
        Me.lvMsgs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colDate, Me.colFrom, Me.colSubject, Me.colRead})
        Me.lvMsgs.FullRowSelect = True
        Me.lvMsgs.HideSelection = False
        Me.lvMsgs.Location = New System.Drawing.Point(8, 222)
        Me.lvMsgs.MultiSelect = False
        Me.lvMsgs.Size = New System.Drawing.Size(584, 150)
        Me.lvMsgs.View = System.Windows.Forms.View.Details
        Me.lvMsgs.Name = "lvMsgs"
        Me.lvMsgs.TabIndex = 9
        '
        'sRead
        '
        Me.sRead.Location = New System.Drawing.Point(8, 378)
        Me.sRead.Multiline = True
        Me.sRead.ReadOnly = True
        Me.sRead.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.sRead.Size = New System.Drawing.Size(584, 70)
        Me.sRead.Name = "sRead"
        Me.sRead.TabIndex = 10
        '
        'btnReply
        '
        Me.btnReply.Location = New System.Drawing.Point(8, 456)
        Me.btnReply.Size = New System.Drawing.Size(96, 30)
        Me.btnReply.Text = "Reply"
        Me.btnReply.Name = "btnReply"
        Me.btnReply.TabIndex = 11
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(110, 456)
        Me.btnDelete.Size = New System.Drawing.Size(96, 30)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 12
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(496, 456)
        Me.btnClose.Size = New System.Drawing.Size(96, 30)
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 13
        '
        'PCFSYS_Nova_Mensagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 494)
        Me.Controls.Add(Me.grpNew)
        Me.Controls.Add(Me.lblInbox)
        Me.Controls.Add(Me.lvMsgs)
        Me.Controls.Add(Me.sRead)
        Me.Controls.Add(Me.btnReply)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClose)
        Me.CancelButton = Me.btnClose
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFSYS_Nova_Mensagem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Messages"
        Me.grpNew.ResumeLayout(False)
        Me.grpNew.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpNew As System.Windows.Forms.GroupBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents sSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents sText As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents lblInbox As System.Windows.Forms.Label
    Friend WithEvents colDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFrom As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSubject As System.Windows.Forms.ColumnHeader
    Friend WithEvents colRead As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvMsgs As System.Windows.Forms.ListView
    Friend WithEvents sRead As System.Windows.Forms.TextBox
    Friend WithEvents btnReply As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
