<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFVER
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lDescr As System.Windows.Forms.Label
    Friend WithEvents lVersion As System.Windows.Forms.Label
    Friend WithEvents lContact As System.Windows.Forms.Label
    Friend WithEvents lCity As System.Windows.Forms.Label
    Friend WithEvents lCompany As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFVER))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lDescr = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lCompany = New System.Windows.Forms.Label
        Me.lVersion = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.lContact = New System.Windows.Forms.Label
        Me.lCity = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(20, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "RobotNet"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDescr
        '
        Me.lDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDescr.Location = New System.Drawing.Point(20, 40)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(328, 24)
        Me.lDescr.TabIndex = 1
        Me.lDescr.Text = "Integrated Enterprise Management System"
        Me.lDescr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lCompany)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 240)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 72)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "This program is licensed to"
        '
        'lCompany
        '
        Me.lCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCompany.Location = New System.Drawing.Point(8, 16)
        Me.lCompany.Name = "lCompany"
        Me.lCompany.Size = New System.Drawing.Size(288, 24)
        Me.lCompany.TabIndex = 0
        Me.lCompany.Text = "Free to use"
        Me.lCompany.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lVersion
        '
        Me.lVersion.Location = New System.Drawing.Point(32, 64)
        Me.lVersion.Name = "lVersion"
        Me.lVersion.Size = New System.Drawing.Size(304, 24)
        Me.lVersion.TabIndex = 4
        Me.lVersion.Text = "Version 1.0"
        Me.lVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(48, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Copyright Sample Software House 2017"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(20, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(328, 32)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Sample Software House, Ltd."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel1.Location = New System.Drawing.Point(80, 184)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(208, 20)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.product-site.example"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lContact
        '
        Me.lContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lContact.Location = New System.Drawing.Point(24, 200)
        Me.lContact.Name = "lContact"
        Me.lContact.Size = New System.Drawing.Size(320, 28)
        Me.lContact.TabIndex = 9
        Me.lContact.Text = " Email: support@product-site.example"
        Me.lContact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lCity
        '
        Me.lCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCity.Location = New System.Drawing.Point(52, 124)
        Me.lCity.Name = "lCity"
        Me.lCity.Size = New System.Drawing.Size(264, 28)
        Me.lCity.TabIndex = 10
        Me.lCity.Text = "United Kingdom"
        Me.lCity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCFVER
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(360, 349)
        Me.Controls.Add(Me.lCity)
        Me.Controls.Add(Me.lContact)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lVersion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lDescr)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFVER"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Version"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
