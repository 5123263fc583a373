Partial Class PCFMAP_197_Sales_Diarias
    Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer"
    'O Form substitui o Dispose para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_197_Sales_Diarias))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lFrom = New System.Windows.Forms.Label
        Me.lExtract = New System.Windows.Forms.Label
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.lFrom2 = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lDocTypes = New System.Windows.Forms.GroupBox
        Me.sNC_VD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sGT = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sND = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sVD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sGR = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(280, 80)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(74, 21)
        Me.lFrom.TabIndex = 239
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(256, 368)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 258
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(256, 384)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 256
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(56, 304)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 255
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance4.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnPrint.Appearance = Appearance4
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(56, 248)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 254
        Me.btnPrint.Text = "Print"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(472, 80)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 275
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(504, 80)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 274
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(360, 80)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 273
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sNC_VD)
        Me.lDocTypes.Controls.Add(Me.sGT)
        Me.lDocTypes.Controls.Add(Me.sND)
        Me.lDocTypes.Controls.Add(Me.sVD)
        Me.lDocTypes.Controls.Add(Me.sNC)
        Me.lDocTypes.Controls.Add(Me.sGR)
        Me.lDocTypes.Controls.Add(Me.sInv)
        Me.lDocTypes.Location = New System.Drawing.Point(368, 136)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(192, 208)
        Me.lDocTypes.TabIndex = 276
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documents"
        '
        'sNC_VD
        '
        Me.sNC_VD.Location = New System.Drawing.Point(24, 168)
        Me.sNC_VD.Name = "sNC_VD"
        Me.sNC_VD.Size = New System.Drawing.Size(152, 17)
        Me.sNC_VD.TabIndex = 10
        Me.sNC_VD.Text = "Cash Sales Credits"
        '
        'sGT
        '
        Me.sGT.Location = New System.Drawing.Point(24, 144)
        Me.sGT.Name = "sGT"
        Me.sGT.Size = New System.Drawing.Size(152, 17)
        Me.sGT.TabIndex = 6
        Me.sGT.Text = "Transport Documents"
        '
        'sND
        '
        Me.sND.Location = New System.Drawing.Point(24, 88)
        Me.sND.Name = "sND"
        Me.sND.Size = New System.Drawing.Size(152, 32)
        Me.sND.TabIndex = 3
        Me.sND.Text = "Debit Notes"
        '
        'sVD
        '
        Me.sVD.Location = New System.Drawing.Point(24, 112)
        Me.sVD.Name = "sVD"
        Me.sVD.Size = New System.Drawing.Size(152, 32)
        Me.sVD.TabIndex = 4
        Me.sVD.Text = "Cash Sales"
        '
        'sNC
        '
        Me.sNC.Location = New System.Drawing.Point(24, 64)
        Me.sNC.Name = "sNC"
        Me.sNC.Size = New System.Drawing.Size(152, 32)
        Me.sNC.TabIndex = 2
        Me.sNC.Text = "Credit Notes"
        '
        'sGR
        '
        Me.sGR.Location = New System.Drawing.Point(24, 40)
        Me.sGR.Name = "sGR"
        Me.sGR.Size = New System.Drawing.Size(152, 32)
        Me.sGR.TabIndex = 1
        Me.sGR.Text = "Shipping Documents"
        '
        'sInv
        '
        Me.sInv.Location = New System.Drawing.Point(24, 16)
        Me.sInv.Name = "sInv"
        Me.sInv.Size = New System.Drawing.Size(152, 32)
        Me.sInv.TabIndex = 0
        Me.sInv.Text = "Invoices"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_197"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Tool_Text
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 64)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 392)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Middle
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Elliptic_Gradient
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 335
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 184)
        Me.Label6.TabIndex = 0
        '
        'UltraLabel1
        '
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance2.BackColor2 = System.Drawing.Color.LightCyan
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance2
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
        Me.UltraLabel1.TabIndex = 334
        Me.UltraLabel1.Text = "Daily Sales"
        '
        'PCFMAP_197_Sales_Diarias
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.BurlyWood
        Me.ClientSize = New System.Drawing.Size(705, 462)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.lDocTypes)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lFrom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_197_Sales_Diarias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents sGT As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sND As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sVD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sGR As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sNC_VD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
#End Region
End Class
