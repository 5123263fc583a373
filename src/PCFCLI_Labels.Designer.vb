Partial Public Class PCFCLI_Labels
    Inherits System.Windows.Forms.Form

    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents sRegion As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lReg As System.Windows.Forms.Label
    Friend WithEvents sGrupo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNivel As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lGroup As System.Windows.Forms.Label
    Friend WithEvents lLevel As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sActive As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sFormat As Infragistics.Win.UltraWinEditors.UltraOptionSet
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFCLI_Labels))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.sActive = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lTip = New System.Windows.Forms.Label
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lReg = New System.Windows.Forms.Label
        Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit
        Me.sNivel = New AxPOWEREDITLib.AxPowerEdit
        Me.lGroup = New System.Windows.Forms.Label
        Me.lLevel = New System.Windows.Forms.Label
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lVend = New System.Windows.Forms.Label
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.sFormat = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        CType(Me.sActive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNivel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sActive
        '
        Me.sActive.Location = New System.Drawing.Point(184, 200)
        Me.sActive.Name = "sActive"
        Me.sActive.Size = New System.Drawing.Size(136, 24)
        Me.sActive.TabIndex = 2
        Me.sActive.Text = "only Active Clients"
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(264, 56)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(152, 21)
        Me.sType.TabIndex = 39
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(176, 56)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(96, 21)
        Me.lTip.TabIndex = 40
        Me.lTip.Text = "Client Type"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRegion
        '
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(264, 80)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(152, 21)
        Me.sRegion.TabIndex = 41
        '
        'lReg
        '
        Me.lReg.BackColor = System.Drawing.Color.Transparent
        Me.lReg.Location = New System.Drawing.Point(176, 80)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(96, 21)
        Me.lReg.TabIndex = 42
        Me.lReg.Text = "Region"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sGrupo
        '
        Me.sGrupo.Location = New System.Drawing.Point(264, 128)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(24, 22)
        Me.sGrupo.TabIndex = 44
        '
        'sNivel
        '
        Me.sNivel.Location = New System.Drawing.Point(264, 104)
        Me.sNivel.Name = "sNivel"
        Me.sNivel.OcxState = CType(resources.GetObject("sNivel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNivel.Size = New System.Drawing.Size(24, 22)
        Me.sNivel.TabIndex = 43
        '
        'lGroup
        '
        Me.lGroup.BackColor = System.Drawing.Color.Transparent
        Me.lGroup.Location = New System.Drawing.Point(176, 128)
        Me.lGroup.Name = "lGroup"
        Me.lGroup.Size = New System.Drawing.Size(96, 21)
        Me.lGroup.TabIndex = 46
        Me.lGroup.Text = "Group"
        Me.lGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLevel
        '
        Me.lLevel.BackColor = System.Drawing.Color.Transparent
        Me.lLevel.Location = New System.Drawing.Point(176, 104)
        Me.lLevel.Name = "lLevel"
        Me.lLevel.Size = New System.Drawing.Size(96, 21)
        Me.lLevel.TabIndex = 45
        Me.lLevel.Text = "Level"
        Me.lLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(264, 152)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(152, 21)
        Me.sVend.TabIndex = 47
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(176, 152)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(88, 21)
        Me.lVend.TabIndex = 48
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage1
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.Label9)
        Me.NicePanel5.Controls.Add(Me.PictureBox1)
        Me.NicePanel5.Controls.Add(Me.btnReturn)
        Me.NicePanel5.Controls.Add(Me.btnPrint)
        Me.NicePanel5.Controls.Add(Me.sFormat)
        Me.NicePanel5.Controls.Add(Me.sNivel)
        Me.NicePanel5.Controls.Add(Me.sRegion)
        Me.NicePanel5.Controls.Add(Me.lReg)
        Me.NicePanel5.Controls.Add(Me.sGrupo)
        Me.NicePanel5.Controls.Add(Me.sActive)
        Me.NicePanel5.Controls.Add(Me.sType)
        Me.NicePanel5.Controls.Add(Me.lGroup)
        Me.NicePanel5.Controls.Add(Me.lLevel)
        Me.NicePanel5.Controls.Add(Me.lVend)
        Me.NicePanel5.Controls.Add(Me.lTip)
        Me.NicePanel5.Controls.Add(Me.sVend)
        Me.NicePanel5.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage1
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Notepad
        HeaderImage2.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage2
        Me.NicePanel5.HeaderText = "Print Labels"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(469, 324)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FlatRaised
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.MiddleCenter
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel5.Style = PanelStyle1
        Me.NicePanel5.TabIndex = 138
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(8, 304)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 15)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "PCFCLI_Labels"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 251
        Me.PictureBox1.TabStop = False
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(320, 256)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 140
        Me.btnReturn.Text = "Return"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(192, 256)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 139
        Me.btnPrint.Text = "Print"
        '
        'sFormat
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sFormat.Appearance = Appearance3
        Me.sFormat.BackColor = System.Drawing.Color.Transparent
        Me.sFormat.BackColorInternal = System.Drawing.Color.Transparent
        Me.sFormat.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "7 x 3"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "8 x 3"
        Me.sFormat.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sFormat.ItemSpacingVertical = 3
        Me.sFormat.Location = New System.Drawing.Point(320, 200)
        Me.sFormat.Name = "sFormat"
        Me.sFormat.Size = New System.Drawing.Size(88, 40)
        Me.sFormat.TabIndex = 49
        Me.sFormat.TextIndentation = 4
        '
        'PCFCLI_Labels
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(469, 324)
        Me.Controls.Add(Me.NicePanel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFCLI_Labels"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sActive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNivel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        Me.NicePanel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFormat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
