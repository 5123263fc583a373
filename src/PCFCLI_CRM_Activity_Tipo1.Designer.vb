<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLI_CRM_Activity_Tipo1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lNumber = New System.Windows.Forms.Label()
        Me.sNumber = New System.Windows.Forms.TextBox()
        Me.lTypeAct = New System.Windows.Forms.Label()
        Me.sTypeAct = New System.Windows.Forms.ComboBox()
        Me.lClient = New System.Windows.Forms.Label()
        Me.sClient = New System.Windows.Forms.ComboBox()
        Me.lContact = New System.Windows.Forms.Label()
        Me.sContact = New System.Windows.Forms.TextBox()
        Me.lPhone = New System.Windows.Forms.Label()
        Me.sPhone = New System.Windows.Forms.TextBox()
        Me.lEmail = New System.Windows.Forms.Label()
        Me.sEmail = New System.Windows.Forms.TextBox()
        Me.lCampaign = New System.Windows.Forms.Label()
        Me.sCampaign = New System.Windows.Forms.TextBox()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.TextBox()
        Me.lInicio = New System.Windows.Forms.Label()
        Me.sInicio = New System.Windows.Forms.TextBox()
        Me.lFim = New System.Windows.Forms.Label()
        Me.sFim = New System.Windows.Forms.TextBox()
        Me.lVend = New System.Windows.Forms.Label()
        Me.sVend = New System.Windows.Forms.ComboBox()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.sStatus = New System.Windows.Forms.ComboBox()
        Me.lFollow = New System.Windows.Forms.Label()
        Me.sFollow = New System.Windows.Forms.TextBox()
        Me.sFollowUp = New System.Windows.Forms.CheckBox()
        Me.lAssunto = New System.Windows.Forms.Label()
        Me.sAssunto = New System.Windows.Forms.TextBox()
        Me.lNotes = New System.Windows.Forms.Label()
        Me.sNotes = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lNumber
        '
        Me.lNumber.Location = New System.Drawing.Point(12, 15)
        Me.lNumber.Name = "lNumber"
        Me.lNumber.Size = New System.Drawing.Size(90, 20)
        Me.lNumber.Text = "Number"
        Me.lNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(106, 12)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.Size = New System.Drawing.Size(100, 21)
        '
        'lTypeAct
        '
        Me.lTypeAct.Location = New System.Drawing.Point(12, 41)
        Me.lTypeAct.Name = "lTypeAct"
        Me.lTypeAct.Size = New System.Drawing.Size(90, 20)
        Me.lTypeAct.Text = "Type"
        Me.lTypeAct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTypeAct
        '
        Me.sTypeAct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sTypeAct.Location = New System.Drawing.Point(106, 38)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.Size = New System.Drawing.Size(220, 21)
        '
        'lClient
        '
        Me.lClient.Location = New System.Drawing.Point(12, 67)
        Me.lClient.Name = "lClient"
        Me.lClient.Size = New System.Drawing.Size(90, 20)
        Me.lClient.Text = "Client *"
        Me.lClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClient
        '
        Me.sClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sClient.Location = New System.Drawing.Point(106, 64)
        Me.sClient.Name = "sClient"
        Me.sClient.Size = New System.Drawing.Size(220, 21)
        '
        'lContact
        '
        Me.lContact.Location = New System.Drawing.Point(12, 93)
        Me.lContact.Name = "lContact"
        Me.lContact.Size = New System.Drawing.Size(90, 20)
        Me.lContact.Text = "Contact"
        Me.lContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(106, 90)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(220, 21)
        '
        'lPhone
        '
        Me.lPhone.Location = New System.Drawing.Point(12, 119)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(90, 20)
        Me.lPhone.Text = "Phone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(106, 116)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(220, 21)
        '
        'lEmail
        '
        Me.lEmail.Location = New System.Drawing.Point(12, 145)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(90, 20)
        Me.lEmail.Text = "E-mail"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(106, 142)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.Size = New System.Drawing.Size(220, 21)
        '
        'lCampaign
        '
        Me.lCampaign.Location = New System.Drawing.Point(12, 171)
        Me.lCampaign.Name = "lCampaign"
        Me.lCampaign.Size = New System.Drawing.Size(90, 20)
        Me.lCampaign.Text = "Campaign"
        Me.lCampaign.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCampaign
        '
        Me.sCampaign.Location = New System.Drawing.Point(106, 168)
        Me.sCampaign.Name = "sCampaign"
        Me.sCampaign.Size = New System.Drawing.Size(100, 21)
        '
        'lDate
        '
        Me.lDate.Location = New System.Drawing.Point(360, 15)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(90, 20)
        Me.lDate.Text = "Date"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(454, 12)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(100, 21)
        '
        'lInicio
        '
        Me.lInicio.Location = New System.Drawing.Point(360, 41)
        Me.lInicio.Name = "lInicio"
        Me.lInicio.Size = New System.Drawing.Size(90, 20)
        Me.lInicio.Text = "Start"
        Me.lInicio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sInicio
        '
        Me.sInicio.Location = New System.Drawing.Point(454, 38)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.Size = New System.Drawing.Size(60, 21)
        '
        'lFim
        '
        Me.lFim.Location = New System.Drawing.Point(360, 67)
        Me.lFim.Name = "lFim"
        Me.lFim.Size = New System.Drawing.Size(90, 20)
        Me.lFim.Text = "End"
        Me.lFim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFim
        '
        Me.sFim.Location = New System.Drawing.Point(454, 64)
        Me.sFim.Name = "sFim"
        Me.sFim.Size = New System.Drawing.Size(60, 21)
        '
        'lVend
        '
        Me.lVend.Location = New System.Drawing.Point(360, 93)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(90, 20)
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sVend.Location = New System.Drawing.Point(454, 90)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(220, 21)
        '
        'lStatus
        '
        Me.lStatus.Location = New System.Drawing.Point(360, 119)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(90, 20)
        Me.lStatus.Text = "Status"
        Me.lStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatus
        '
        Me.sStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sStatus.Location = New System.Drawing.Point(454, 116)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(220, 21)
        '
        'lFollow
        '
        Me.lFollow.Location = New System.Drawing.Point(360, 145)
        Me.lFollow.Name = "lFollow"
        Me.lFollow.Size = New System.Drawing.Size(90, 20)
        Me.lFollow.Text = "Follow-up"
        Me.lFollow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFollow
        '
        Me.sFollow.Location = New System.Drawing.Point(454, 142)
        Me.sFollow.Name = "sFollow"
        Me.sFollow.Size = New System.Drawing.Size(100, 21)
        '
        'sFollowUp
        '
        Me.sFollowUp.Location = New System.Drawing.Point(580, 142)
        Me.sFollowUp.Name = "sFollowUp"
        Me.sFollowUp.Size = New System.Drawing.Size(100, 22)
        Me.sFollowUp.Text = "Follow-up"
        '
        'lAssunto
        '
        Me.lAssunto.Location = New System.Drawing.Point(12, 201)
        Me.lAssunto.Name = "lAssunto"
        Me.lAssunto.Size = New System.Drawing.Size(90, 20)
        Me.lAssunto.Text = "Subject *"
        Me.lAssunto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAssunto
        '
        Me.sAssunto.Location = New System.Drawing.Point(106, 198)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.Size = New System.Drawing.Size(576, 21)
        '
        'lNotes
        '
        Me.lNotes.Location = New System.Drawing.Point(12, 226)
        Me.lNotes.Name = "lNotes"
        Me.lNotes.Size = New System.Drawing.Size(90, 20)
        Me.lNotes.Text = "Notes"
        Me.lNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNotes
        '
        Me.sNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sNotes.Multiline = True
        Me.sNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Location = New System.Drawing.Point(106, 226)
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Size = New System.Drawing.Size(576, 190)
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(12, 430)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(602, 430)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(86, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFCLI_CRM_Activity_Tipo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 470)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.sNotes)
        Me.Controls.Add(Me.lNotes)
        Me.Controls.Add(Me.sAssunto)
        Me.Controls.Add(Me.lAssunto)
        Me.Controls.Add(Me.sFollowUp)
        Me.Controls.Add(Me.sFollow)
        Me.Controls.Add(Me.lFollow)
        Me.Controls.Add(Me.sStatus)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.sFim)
        Me.Controls.Add(Me.lFim)
        Me.Controls.Add(Me.sInicio)
        Me.Controls.Add(Me.lInicio)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.sCampaign)
        Me.Controls.Add(Me.lCampaign)
        Me.Controls.Add(Me.sEmail)
        Me.Controls.Add(Me.lEmail)
        Me.Controls.Add(Me.sPhone)
        Me.Controls.Add(Me.lPhone)
        Me.Controls.Add(Me.sContact)
        Me.Controls.Add(Me.lContact)
        Me.Controls.Add(Me.sClient)
        Me.Controls.Add(Me.lClient)
        Me.Controls.Add(Me.sTypeAct)
        Me.Controls.Add(Me.lTypeAct)
        Me.Controls.Add(Me.sNumber)
        Me.Controls.Add(Me.lNumber)
        Me.KeyPreview = True
        Me.Name = "PCFCLI_CRM_Activity_Tipo1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lNumber As System.Windows.Forms.Label
    Friend WithEvents sNumber As System.Windows.Forms.TextBox
    Friend WithEvents lTypeAct As System.Windows.Forms.Label
    Friend WithEvents sTypeAct As System.Windows.Forms.ComboBox
    Friend WithEvents lClient As System.Windows.Forms.Label
    Friend WithEvents sClient As System.Windows.Forms.ComboBox
    Friend WithEvents lContact As System.Windows.Forms.Label
    Friend WithEvents sContact As System.Windows.Forms.TextBox
    Friend WithEvents lPhone As System.Windows.Forms.Label
    Friend WithEvents sPhone As System.Windows.Forms.TextBox
    Friend WithEvents lEmail As System.Windows.Forms.Label
    Friend WithEvents sEmail As System.Windows.Forms.TextBox
    Friend WithEvents lCampaign As System.Windows.Forms.Label
    Friend WithEvents sCampaign As System.Windows.Forms.TextBox
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.TextBox
    Friend WithEvents lInicio As System.Windows.Forms.Label
    Friend WithEvents sInicio As System.Windows.Forms.TextBox
    Friend WithEvents lFim As System.Windows.Forms.Label
    Friend WithEvents sFim As System.Windows.Forms.TextBox
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents sVend As System.Windows.Forms.ComboBox
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents sStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lFollow As System.Windows.Forms.Label
    Friend WithEvents sFollow As System.Windows.Forms.TextBox
    Friend WithEvents sFollowUp As System.Windows.Forms.CheckBox
    Friend WithEvents lAssunto As System.Windows.Forms.Label
    Friend WithEvents sAssunto As System.Windows.Forms.TextBox
    Friend WithEvents lNotes As System.Windows.Forms.Label
    Friend WithEvents sNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
