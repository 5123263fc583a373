<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF574_Print_CC_Clientes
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
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF574_Print_CC_Clientes))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDate2 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDate1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lCli = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sSaldoZero = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.NicePanel01 = New PureComponents.NicePanel.NicePanel()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.sDate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSaldoZero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel01.SuspendLayout()
        Me.SuspendLayout()
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(208, 184)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(144, 16)
        Me.lExtract.TabIndex = 312
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(208, 208)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(448, 24)
        Me.UltraProgressBar1.TabIndex = 311
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(400, 96)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(40, 21)
        Me.lFrom2.TabIndex = 310
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(192, 96)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(88, 21)
        Me.lFrom.TabIndex = 309
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate2
        '
        Me.sDate2.DateButtons.Add(DateButton1)
        Me.sDate2.Location = New System.Drawing.Point(440, 96)
        Me.sDate2.Name = "sDate2"
        Me.sDate2.NonAutoSizeHeight = 24
        Me.sDate2.Size = New System.Drawing.Size(104, 21)
        Me.sDate2.TabIndex = 308
        '
        'sDate1
        '
        Me.sDate1.DateButtons.Add(DateButton2)
        Me.sDate1.Location = New System.Drawing.Point(288, 96)
        Me.sDate1.Name = "sDate1"
        Me.sDate1.NonAutoSizeHeight = 16
        Me.sDate1.Size = New System.Drawing.Size(104, 21)
        Me.sDate1.TabIndex = 307
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(400, 72)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 306
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.Location = New System.Drawing.Point(288, 72)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 305
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(192, 72)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(88, 21)
        Me.lCli.TabIndex = 304
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(608, 304)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 303
        Me.Label1.Text = "PCF574"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(472, 248)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 300
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(304, 248)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 299
        Me.btnPrint.Text = "Print"
        '
        'UltraLabel1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.LightYellow
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance4
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(184, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(512, 48)
        Me.UltraLabel1.TabIndex = 301
        Me.UltraLabel1.Text = "Print Current Accounts"
        '
        'sSaldoZero
        '
        Me.sSaldoZero.Location = New System.Drawing.Point(320, 136)
        Me.sSaldoZero.Name = "sSaldoZero"
        Me.sSaldoZero.Size = New System.Drawing.Size(235, 24)
        Me.sSaldoZero.TabIndex = 374
        Me.sSaldoZero.Text = "Exclude Clients with zero balances"
        '
        'NicePanel01
        '
        Me.NicePanel01.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel01.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel01.ContainerImage = ContainerImage1
        Me.NicePanel01.ContextMenuButton = False
        Me.NicePanel01.Controls.Add(Me.Label01)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel01.FooterImage = HeaderImage1
        Me.NicePanel01.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel01.FooterVisible = False
        Me.NicePanel01.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel01.HeaderImage = HeaderImage2
        Me.NicePanel01.HeaderText = "NicePanel05"
        Me.NicePanel01.IsExpanded = True
        Me.NicePanel01.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel01.Name = "NicePanel01"
        Me.NicePanel01.OriginalFooterVisible = False
        Me.NicePanel01.OriginalHeight = 0
        Me.NicePanel01.Resizable = False
        Me.NicePanel01.Size = New System.Drawing.Size(168, 312)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel01.Style = PanelStyle1
        Me.NicePanel01.TabIndex = 375
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(6, 46)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(154, 226)
        Me.Label01.TabIndex = 0
        Me.Label01.Text = "Label05"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(368, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 376
        Me.Label2.Text = "0000"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCF574_Print_CC_Clientes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(700, 326)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NicePanel01)
        Me.Controls.Add(Me.sSaldoZero)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDate2)
        Me.Controls.Add(Me.sDate1)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF574_Print_CC_Clientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RoboNet"
        CType(Me.sDate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSaldoZero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDate2 As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sSaldoZero As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents NicePanel01 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDate1 As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
End Class
