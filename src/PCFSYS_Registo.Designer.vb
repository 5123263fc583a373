<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Registo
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gFolders = New System.Windows.Forms.GroupBox()
        Me.lPath1 = New System.Windows.Forms.Label()
        Me.txPath1 = New System.Windows.Forms.TextBox()
        Me.lPath2 = New System.Windows.Forms.Label()
        Me.txPath2 = New System.Windows.Forms.TextBox()
        Me.lPath3 = New System.Windows.Forms.Label()
        Me.txPath3 = New System.Windows.Forms.TextBox()
        Me.lPath8 = New System.Windows.Forms.Label()
        Me.txPath8 = New System.Windows.Forms.TextBox()
        Me.lPath9 = New System.Windows.Forms.Label()
        Me.txPath9 = New System.Windows.Forms.TextBox()
        Me.gCompany = New System.Windows.Forms.GroupBox()
        Me.lCompany = New System.Windows.Forms.Label()
        Me.sCompany = New System.Windows.Forms.TextBox()
        Me.lAddr1 = New System.Windows.Forms.Label()
        Me.sAddr1 = New System.Windows.Forms.TextBox()
        Me.sAddr2 = New System.Windows.Forms.TextBox()
        Me.sAddr3 = New System.Windows.Forms.TextBox()
        Me.lCountry = New System.Windows.Forms.Label()
        Me.sCountry = New System.Windows.Forms.TextBox()
        Me.lContrib = New System.Windows.Forms.Label()
        Me.sContrib = New System.Windows.Forms.TextBox()
        Me.gOper = New System.Windows.Forms.GroupBox()
        Me.lOper = New System.Windows.Forms.Label()
        Me.sOper = New System.Windows.Forms.TextBox()
        Me.lOperName = New System.Windows.Forms.Label()
        Me.sOperName = New System.Windows.Forms.TextBox()
        Me.lPass = New System.Windows.Forms.Label()
        Me.sPass = New System.Windows.Forms.TextBox()
        Me.lPass2 = New System.Windows.Forms.Label()
        Me.sPass2 = New System.Windows.Forms.TextBox()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gFolders.SuspendLayout()
        Me.gCompany.SuspendLayout()
        Me.gOper.SuspendLayout()
        Me.SuspendLayout()
        '
        'gFolders
        '
        Me.gFolders.Controls.Add(Me.lPath1)
        Me.gFolders.Controls.Add(Me.txPath1)
        Me.gFolders.Controls.Add(Me.lPath2)
        Me.gFolders.Controls.Add(Me.txPath2)
        Me.gFolders.Controls.Add(Me.lPath3)
        Me.gFolders.Controls.Add(Me.txPath3)
        Me.gFolders.Controls.Add(Me.lPath8)
        Me.gFolders.Controls.Add(Me.txPath8)
        Me.gFolders.Controls.Add(Me.lPath9)
        Me.gFolders.Controls.Add(Me.txPath9)
        Me.gFolders.Location = New System.Drawing.Point(12, 8)
        Me.gFolders.Name = "gFolders"
        Me.gFolders.Size = New System.Drawing.Size(560, 172)
        Me.gFolders.TabIndex = 0
        Me.gFolders.Text = "Folders"
        '
        'lPath1
        '
        Me.lPath1.AutoSize = True
        Me.lPath1.Location = New System.Drawing.Point(12, 27)
        Me.lPath1.Name = "lPath1"
        Me.lPath1.Size = New System.Drawing.Size(120, 17)
        Me.lPath1.Text = "Data files"
        '
        'txPath1
        '
        Me.txPath1.Location = New System.Drawing.Point(136, 24)
        Me.txPath1.MaxLength = 60
        Me.txPath1.Name = "txPath1"
        Me.txPath1.Size = New System.Drawing.Size(410, 22)
        Me.txPath1.TabIndex = 1
        '
        'lPath2
        '
        Me.lPath2.AutoSize = True
        Me.lPath2.Location = New System.Drawing.Point(12, 56)
        Me.lPath2.Name = "lPath2"
        Me.lPath2.Size = New System.Drawing.Size(120, 17)
        Me.lPath2.Text = "User files"
        '
        'txPath2
        '
        Me.txPath2.Location = New System.Drawing.Point(136, 53)
        Me.txPath2.MaxLength = 60
        Me.txPath2.Name = "txPath2"
        Me.txPath2.Size = New System.Drawing.Size(410, 22)
        Me.txPath2.TabIndex = 2
        '
        'lPath3
        '
        Me.lPath3.AutoSize = True
        Me.lPath3.Location = New System.Drawing.Point(12, 85)
        Me.lPath3.Name = "lPath3"
        Me.lPath3.Size = New System.Drawing.Size(120, 17)
        Me.lPath3.Text = "System files"
        '
        'txPath3
        '
        Me.txPath3.Location = New System.Drawing.Point(136, 82)
        Me.txPath3.MaxLength = 60
        Me.txPath3.Name = "txPath3"
        Me.txPath3.Size = New System.Drawing.Size(410, 22)
        Me.txPath3.TabIndex = 3
        '
        'lPath8
        '
        Me.lPath8.AutoSize = True
        Me.lPath8.Location = New System.Drawing.Point(12, 114)
        Me.lPath8.Name = "lPath8"
        Me.lPath8.Size = New System.Drawing.Size(120, 17)
        Me.lPath8.Text = "Crystal Reports"
        '
        'txPath8
        '
        Me.txPath8.Location = New System.Drawing.Point(136, 111)
        Me.txPath8.MaxLength = 60
        Me.txPath8.Name = "txPath8"
        Me.txPath8.Size = New System.Drawing.Size(410, 22)
        Me.txPath8.TabIndex = 4
        '
        'lPath9
        '
        Me.lPath9.AutoSize = True
        Me.lPath9.Location = New System.Drawing.Point(12, 143)
        Me.lPath9.Name = "lPath9"
        Me.lPath9.Size = New System.Drawing.Size(120, 17)
        Me.lPath9.Text = "Programs"
        '
        'txPath9
        '
        Me.txPath9.Location = New System.Drawing.Point(136, 140)
        Me.txPath9.MaxLength = 60
        Me.txPath9.Name = "txPath9"
        Me.txPath9.Size = New System.Drawing.Size(410, 22)
        Me.txPath9.TabIndex = 5
        '
        'gCompany
        '
        Me.gCompany.Controls.Add(Me.lCompany)
        Me.gCompany.Controls.Add(Me.sCompany)
        Me.gCompany.Controls.Add(Me.lAddr1)
        Me.gCompany.Controls.Add(Me.sAddr1)
        Me.gCompany.Controls.Add(Me.sAddr2)
        Me.gCompany.Controls.Add(Me.sAddr3)
        Me.gCompany.Controls.Add(Me.lCountry)
        Me.gCompany.Controls.Add(Me.sCountry)
        Me.gCompany.Controls.Add(Me.lContrib)
        Me.gCompany.Controls.Add(Me.sContrib)
        Me.gCompany.Location = New System.Drawing.Point(12, 186)
        Me.gCompany.Name = "gCompany"
        Me.gCompany.Size = New System.Drawing.Size(560, 200)
        Me.gCompany.TabIndex = 6
        Me.gCompany.Text = "Company"
        '
        'lCompany
        '
        Me.lCompany.AutoSize = True
        Me.lCompany.Location = New System.Drawing.Point(12, 27)
        Me.lCompany.Name = "lCompany"
        Me.lCompany.Size = New System.Drawing.Size(120, 17)
        Me.lCompany.Text = "Name"
        '
        'sCompany
        '
        Me.sCompany.Location = New System.Drawing.Point(136, 24)
        Me.sCompany.MaxLength = 80
        Me.sCompany.Name = "sCompany"
        Me.sCompany.Size = New System.Drawing.Size(410, 22)
        Me.sCompany.TabIndex = 7
        '
        'lAddr1
        '
        Me.lAddr1.AutoSize = True
        Me.lAddr1.Location = New System.Drawing.Point(12, 55)
        Me.lAddr1.Name = "lAddr1"
        Me.lAddr1.Size = New System.Drawing.Size(120, 17)
        Me.lAddr1.Text = "Address"
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(136, 52)
        Me.sAddr1.MaxLength = 50
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.Size = New System.Drawing.Size(410, 22)
        Me.sAddr1.TabIndex = 8
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(136, 80)
        Me.sAddr2.MaxLength = 50
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.Size = New System.Drawing.Size(410, 22)
        Me.sAddr2.TabIndex = 9
        '
        'sAddr3
        '
        Me.sAddr3.Location = New System.Drawing.Point(136, 108)
        Me.sAddr3.MaxLength = 50
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.Size = New System.Drawing.Size(410, 22)
        Me.sAddr3.TabIndex = 10
        '
        'lCountry
        '
        Me.lCountry.AutoSize = True
        Me.lCountry.Location = New System.Drawing.Point(12, 139)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(120, 17)
        Me.lCountry.Text = "Country"
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(136, 136)
        Me.sCountry.MaxLength = 20
        Me.sCountry.Name = "sCountry"
        Me.sCountry.Size = New System.Drawing.Size(160, 22)
        Me.sCountry.TabIndex = 11
        '
        'lContrib
        '
        Me.lContrib.AutoSize = True
        Me.lContrib.Location = New System.Drawing.Point(12, 167)
        Me.lContrib.Name = "lContrib"
        Me.lContrib.Size = New System.Drawing.Size(120, 17)
        Me.lContrib.Text = "Tax number"
        '
        'sContrib
        '
        Me.sContrib.Location = New System.Drawing.Point(136, 164)
        Me.sContrib.MaxLength = 14
        Me.sContrib.Name = "sContrib"
        Me.sContrib.Size = New System.Drawing.Size(160, 22)
        Me.sContrib.TabIndex = 12
        '
        'gOper
        '
        Me.gOper.Controls.Add(Me.lOper)
        Me.gOper.Controls.Add(Me.sOper)
        Me.gOper.Controls.Add(Me.lOperName)
        Me.gOper.Controls.Add(Me.sOperName)
        Me.gOper.Controls.Add(Me.lPass)
        Me.gOper.Controls.Add(Me.sPass)
        Me.gOper.Controls.Add(Me.lPass2)
        Me.gOper.Controls.Add(Me.sPass2)
        Me.gOper.Location = New System.Drawing.Point(12, 392)
        Me.gOper.Name = "gOper"
        Me.gOper.Size = New System.Drawing.Size(560, 118)
        Me.gOper.TabIndex = 13
        Me.gOper.Text = "First operator (all rights)"
        '
        'lOper
        '
        Me.lOper.AutoSize = True
        Me.lOper.Location = New System.Drawing.Point(12, 25)
        Me.lOper.Name = "lOper"
        Me.lOper.Size = New System.Drawing.Size(120, 17)
        Me.lOper.Text = "Code"
        '
        'sOper
        '
        Me.sOper.Location = New System.Drawing.Point(136, 22)
        Me.sOper.MaxLength = 4
        Me.sOper.Name = "sOper"
        Me.sOper.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sOper.Size = New System.Drawing.Size(80, 21)
        Me.sOper.TabIndex = 14
        '
        'lOperName
        '
        Me.lOperName.AutoSize = True
        Me.lOperName.Location = New System.Drawing.Point(12, 48)
        Me.lOperName.Name = "lOperName"
        Me.lOperName.Size = New System.Drawing.Size(120, 17)
        Me.lOperName.Text = "Name"
        '
        'sOperName
        '
        Me.sOperName.Location = New System.Drawing.Point(136, 45)
        Me.sOperName.MaxLength = 35
        Me.sOperName.Name = "sOperName"
        Me.sOperName.Size = New System.Drawing.Size(410, 21)
        Me.sOperName.TabIndex = 15
        '
        'lPass
        '
        Me.lPass.AutoSize = True
        Me.lPass.Location = New System.Drawing.Point(12, 71)
        Me.lPass.Name = "lPass"
        Me.lPass.Size = New System.Drawing.Size(120, 17)
        Me.lPass.Text = "Password"
        '
        'sPass
        '
        Me.sPass.Location = New System.Drawing.Point(136, 68)
        Me.sPass.MaxLength = 8
        Me.sPass.PasswordChar = "*"c
        Me.sPass.Name = "sPass"
        Me.sPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sPass.Size = New System.Drawing.Size(120, 21)
        Me.sPass.TabIndex = 16
        '
        'lPass2
        '
        Me.lPass2.AutoSize = True
        Me.lPass2.Location = New System.Drawing.Point(12, 94)
        Me.lPass2.Name = "lPass2"
        Me.lPass2.Size = New System.Drawing.Size(120, 17)
        Me.lPass2.Text = "Repeat password"
        '
        'sPass2
        '
        Me.sPass2.Location = New System.Drawing.Point(136, 91)
        Me.sPass2.MaxLength = 8
        Me.sPass2.PasswordChar = "*"c
        Me.sPass2.Name = "sPass2"
        Me.sPass2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sPass2.Size = New System.Drawing.Size(120, 21)
        Me.sPass2.TabIndex = 17
        '
        'lStatus
        '
        Me.lStatus.Location = New System.Drawing.Point(12, 522)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(340, 20)
        Me.lStatus.Text = ""
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(382, 516)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(92, 30)
        Me.btnCreate.TabIndex = 18
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 516)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 30)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'PCFSYS_Registo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(584, 556)
        Me.Controls.Add(Me.gFolders)
        Me.Controls.Add(Me.gCompany)
        Me.Controls.Add(Me.gOper)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFSYS_Registo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Create Database"
        Me.gFolders.ResumeLayout(False)
        Me.gFolders.PerformLayout()
        Me.gCompany.ResumeLayout(False)
        Me.gCompany.PerformLayout()
        Me.gOper.ResumeLayout(False)
        Me.gOper.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gFolders As System.Windows.Forms.GroupBox
    Friend WithEvents lPath1 As System.Windows.Forms.Label
    Friend WithEvents txPath1 As System.Windows.Forms.TextBox
    Friend WithEvents lPath2 As System.Windows.Forms.Label
    Friend WithEvents txPath2 As System.Windows.Forms.TextBox
    Friend WithEvents lPath3 As System.Windows.Forms.Label
    Friend WithEvents txPath3 As System.Windows.Forms.TextBox
    Friend WithEvents lPath8 As System.Windows.Forms.Label
    Friend WithEvents txPath8 As System.Windows.Forms.TextBox
    Friend WithEvents lPath9 As System.Windows.Forms.Label
    Friend WithEvents txPath9 As System.Windows.Forms.TextBox
    Friend WithEvents gCompany As System.Windows.Forms.GroupBox
    Friend WithEvents lCompany As System.Windows.Forms.Label
    Friend WithEvents sCompany As System.Windows.Forms.TextBox
    Friend WithEvents lAddr1 As System.Windows.Forms.Label
    Friend WithEvents sAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents sAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents sAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents lCountry As System.Windows.Forms.Label
    Friend WithEvents sCountry As System.Windows.Forms.TextBox
    Friend WithEvents lContrib As System.Windows.Forms.Label
    Friend WithEvents sContrib As System.Windows.Forms.TextBox
    Friend WithEvents gOper As System.Windows.Forms.GroupBox
    Friend WithEvents lOper As System.Windows.Forms.Label
    Friend WithEvents sOper As System.Windows.Forms.TextBox
    Friend WithEvents lOperName As System.Windows.Forms.Label
    Friend WithEvents sOperName As System.Windows.Forms.TextBox
    Friend WithEvents lPass As System.Windows.Forms.Label
    Friend WithEvents sPass As System.Windows.Forms.TextBox
    Friend WithEvents lPass2 As System.Windows.Forms.Label
    Friend WithEvents sPass2 As System.Windows.Forms.TextBox
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
