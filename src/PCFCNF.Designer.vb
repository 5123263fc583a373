<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCNF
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
    Friend WithEvents btnMap As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents txPath2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFCNF))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.btnPerm = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.Check1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.txPath2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnMap = New Infragistics.Win.Misc.UltraButton()
        Me.txPath9 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txPath8 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txPath3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txPath1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lProgs = New System.Windows.Forms.Label()
        Me.lMaps = New System.Windows.Forms.Label()
        Me.lSyst = New System.Windows.Forms.Label()
        Me.lData = New System.Windows.Forms.Label()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.txPath2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txPath9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txPath8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txPath3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txPath1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPerm
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnPerm.Appearance = Appearance1
        Me.btnPerm.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPerm.Location = New System.Drawing.Point(56, 296)
        Me.btnPerm.Name = "btnPerm"
        Me.btnPerm.Size = New System.Drawing.Size(96, 44)
        Me.btnPerm.TabIndex = 120
        Me.btnPerm.Text = "Change"
        '
        'btnCancel
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnCancel.Appearance = Appearance3
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(176, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 121
        Me.btnCancel.Text = "Exit"
        '
        'Check1
        '
        Me.Check1.Location = New System.Drawing.Point(104, 264)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(152, 16)
        Me.Check1.TabIndex = 128
        Me.Check1.Text = "Permanent Change"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.txPath2)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.TextBox3)
        Me.NicePanel1.Controls.Add(Me.TextBox2)
        Me.NicePanel1.Controls.Add(Me.TextBox1)
        Me.NicePanel1.Controls.Add(Me.btnMap)
        Me.NicePanel1.Controls.Add(Me.Check1)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnPerm)
        Me.NicePanel1.Controls.Add(Me.txPath9)
        Me.NicePanel1.Controls.Add(Me.txPath8)
        Me.NicePanel1.Controls.Add(Me.txPath3)
        Me.NicePanel1.Controls.Add(Me.txPath1)
        Me.NicePanel1.Controls.Add(Me.lProgs)
        Me.NicePanel1.Controls.Add(Me.lMaps)
        Me.NicePanel1.Controls.Add(Me.lSyst)
        Me.NicePanel1.Controls.Add(Me.lData)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.SystemTool
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "RobotNet - Database Location"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(361, 487)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Style3D
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Blend90
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Blend45
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.ExtraLarge
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 129
        '
        'txPath2
        '
        Me.txPath2.Location = New System.Drawing.Point(16, 152)
        Me.txPath2.MaxDropDownItems = 20
        Me.txPath2.MaxMRUItems = 15
        Me.txPath2.Name = "txPath2"
        Me.txPath2.Size = New System.Drawing.Size(336, 21)
        Me.txPath2.TabIndex = 158
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 16)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = "User Files"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 416)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 18)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "Password"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 18)
        Me.Label3.TabIndex = 155
        Me.Label3.Text = "User"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(112, 416)
        Me.TextBox3.MaxLength = 20
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox3.Size = New System.Drawing.Size(120, 22)
        Me.TextBox3.TabIndex = 154
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(112, 392)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 22)
        Me.TextBox2.TabIndex = 153
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(32, 360)
        Me.TextBox1.MaxLength = 80
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(304, 22)
        Me.TextBox1.TabIndex = 152
        '
        'btnMap
        '
        Me.btnMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMap.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnMap.Location = New System.Drawing.Point(248, 400)
        Me.btnMap.Name = "btnMap"
        Me.btnMap.Size = New System.Drawing.Size(80, 32)
        Me.btnMap.TabIndex = 151
        Me.btnMap.Text = "Map Now"
        '
        'txPath9
        '
        Me.txPath9.Location = New System.Drawing.Point(16, 72)
        Me.txPath9.Name = "txPath9"
        Me.txPath9.Size = New System.Drawing.Size(336, 21)
        Me.txPath9.TabIndex = 144
        '
        'txPath8
        '
        Me.txPath8.Location = New System.Drawing.Point(16, 232)
        Me.txPath8.Name = "txPath8"
        Me.txPath8.Size = New System.Drawing.Size(336, 21)
        Me.txPath8.TabIndex = 143
        '
        'txPath3
        '
        Me.txPath3.Location = New System.Drawing.Point(16, 192)
        Me.txPath3.MaxDropDownItems = 20
        Me.txPath3.MaxMRUItems = 9
        Me.txPath3.Name = "txPath3"
        Me.txPath3.Size = New System.Drawing.Size(336, 21)
        Me.txPath3.TabIndex = 142
        '
        'txPath1
        '
        Me.txPath1.Location = New System.Drawing.Point(16, 112)
        Me.txPath1.MaxDropDownItems = 20
        Me.txPath1.MaxMRUItems = 15
        Me.txPath1.Name = "txPath1"
        Me.txPath1.Size = New System.Drawing.Size(336, 21)
        Me.txPath1.TabIndex = 141
        '
        'lProgs
        '
        Me.lProgs.Location = New System.Drawing.Point(16, 56)
        Me.lProgs.Name = "lProgs"
        Me.lProgs.Size = New System.Drawing.Size(176, 16)
        Me.lProgs.TabIndex = 140
        Me.lProgs.Text = "Programs"
        '
        'lMaps
        '
        Me.lMaps.Location = New System.Drawing.Point(16, 216)
        Me.lMaps.Name = "lMaps"
        Me.lMaps.Size = New System.Drawing.Size(184, 16)
        Me.lMaps.TabIndex = 139
        Me.lMaps.Text = "Crystal Reports "
        '
        'lSyst
        '
        Me.lSyst.Location = New System.Drawing.Point(16, 176)
        Me.lSyst.Name = "lSyst"
        Me.lSyst.Size = New System.Drawing.Size(184, 16)
        Me.lSyst.TabIndex = 138
        Me.lSyst.Text = "System Files"
        '
        'lData
        '
        Me.lData.Location = New System.Drawing.Point(16, 96)
        Me.lData.Name = "lData"
        Me.lData.Size = New System.Drawing.Size(176, 16)
        Me.lData.TabIndex = 137
        Me.lData.Text = "Data Files"
        '
        'PCFCNF
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(361, 487)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFCNF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.txPath2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txPath9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txPath8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txPath3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txPath1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPerm As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Check1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents txPath9 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txPath8 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txPath3 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txPath1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lProgs As System.Windows.Forms.Label
    Friend WithEvents lMaps As System.Windows.Forms.Label
    Friend WithEvents lSyst As System.Windows.Forms.Label
    Friend WithEvents lData As System.Windows.Forms.Label
End Class
