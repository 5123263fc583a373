<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_154_Sales_por_Cliente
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_154_Sales_por_Cliente))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lTip = New System.Windows.Forms.Label
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.lFrom2 = New System.Windows.Forms.Label
        Me.lFrom = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.VendControl = New Infragistics.Win.Misc.UltraButton
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lVend = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.lExtract = New System.Windows.Forms.Label
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.NicePanel1.SuspendLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_154"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.Information
        HeaderImage3.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage3
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(5, 62)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 416)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.None
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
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
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle3
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 184)
        Me.Label8.TabIndex = 0
        '
        'btnPrint
        '
        Appearance8.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnPrint.Appearance = Appearance8
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(56, 288)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Appearance7.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnCancel.Appearance = Appearance7
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(56, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(5, 6)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(751, 48)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Sales by Client"
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(368, 208)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(100, 21)
        Me.sType.TabIndex = 7
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(244, 208)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(115, 21)
        Me.lTip.TabIndex = 13
        Me.lTip.Text = "Client Type"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(368, 232)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(100, 21)
        Me.sDept.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(244, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 21)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Department"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(480, 183)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 9
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(244, 183)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(115, 21)
        Me.lFrom.TabIndex = 12
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.sDateTo.DateButtons.Add(DateButton2)
        Me.sDateTo.Location = New System.Drawing.Point(512, 183)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(100, 21)
        Me.sDateTo.TabIndex = 6
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.sDateFrom.DateButtons.Add(DateButton1)
        Me.sDateFrom.Location = New System.Drawing.Point(368, 183)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.sDateFrom.TabIndex = 5
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(480, 159)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 4
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sVendCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.sVendCode.Location = New System.Drawing.Point(368, 159)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(100, 21)
        Me.sVendCode.TabIndex = 3
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(480, 135)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 2
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.sCliCode.Location = New System.Drawing.Point(368, 135)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(100, 21)
        Me.sCliCode.TabIndex = 1
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(244, 159)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(115, 21)
        Me.lVend.TabIndex = 11
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(244, 135)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(115, 21)
        Me.lCli.TabIndex = 10
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(248, 383)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 15
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(248, 399)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 16
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'PCFMAP_154_Sales_por_Cliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(763, 488)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.VendControl)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.sDept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sType)
        Me.Controls.Add(Me.lTip)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PCFMAP_154_Sales_por_Cliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
End Class
