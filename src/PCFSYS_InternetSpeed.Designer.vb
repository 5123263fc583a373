<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_InternetSpeed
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
        Me.components = New System.ComponentModel.Container()
        Dim CircularGauge4 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer4 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange4 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale4 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim NumericIndicator4 As Dundas.Gauges.WinControl.NumericIndicator = New Dundas.Gauges.WinControl.NumericIndicator()
        Dim InputValue4 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim CircularGauge3 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer3 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange3 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale3 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim NumericIndicator3 As Dundas.Gauges.WinControl.NumericIndicator = New Dundas.Gauges.WinControl.NumericIndicator()
        Dim InputValue3 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_InternetSpeed))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage14 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage25 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage26 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle14 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle14 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle27 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle28 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.sDownloadGauge = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.sUploadGauge = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.sDownload = New System.Windows.Forms.Label()
        Me.sUpload = New System.Windows.Forms.Label()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnTest = New Infragistics.Win.Misc.UltraButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lUp = New System.Windows.Forms.Label()
        Me.lDown = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.pb1 = New System.Windows.Forms.ProgressBar()
        Me.s5000K = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.s1000K = New System.Windows.Forms.RadioButton()
        Me.s500K = New System.Windows.Forms.RadioButton()
        Me.s250K = New System.Windows.Forms.RadioButton()
        Me.s100K = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.sDownloadGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUploadGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sDownloadGauge
        '
        Me.sDownloadGauge.BackColor = System.Drawing.Color.Transparent
        Me.sDownloadGauge.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.sDownloadGauge.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge4.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.CustomCircular4
        CircularGauge4.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        CircularGauge4.Location.X = 0.0!
        CircularGauge4.Location.Y = 0.0!
        CircularGauge4.Name = "Default"
        CircularGauge4.PivotPoint.X = 50.0!
        CircularGauge4.PivotPoint.Y = 50.0!
        CircularPointer4.Name = "Default"
        CircularGauge4.Pointers.Add(CircularPointer4)
        CircularRange4.EndWidth = 20.0!
        CircularRange4.Name = "MaxLimit"
        CircularRange4.StartWidth = 5.0!
        CircularGauge4.Ranges.Add(CircularRange4)
        CircularScale4.Name = "Default"
        CircularScale4.Radius = 36.0!
        CircularScale4.StartAngle = 60.0!
        CircularScale4.SweepAngle = 240.0!
        CircularGauge4.Scales.Add(CircularScale4)
        CircularGauge4.Size.Height = 100.0!
        CircularGauge4.Size.Width = 100.0!
        Me.sDownloadGauge.CircularGauges.Add(CircularGauge4)
        Me.sDownloadGauge.InternalBackgroundPaint = False
        Me.sDownloadGauge.Location = New System.Drawing.Point(457, 95)
        Me.sDownloadGauge.Name = "sDownloadGauge"
        NumericIndicator4.LedDimColor = System.Drawing.Color.Empty
        NumericIndicator4.Location.X = 30.0!
        NumericIndicator4.Location.Y = 72.0!
        NumericIndicator4.Name = "NumericIndicator1"
        NumericIndicator4.Parent = "CircularGauges.Default"
        NumericIndicator4.Size.Height = 10.0!
        NumericIndicator4.Size.Width = 40.0!
        NumericIndicator4.Value = 46.28
        Me.sDownloadGauge.NumericIndicators.Add(NumericIndicator4)
        Me.sDownloadGauge.Size = New System.Drawing.Size(228, 200)
        Me.sDownloadGauge.TabIndex = 0
        InputValue4.Name = "Default"
        Me.sDownloadGauge.Values.Add(InputValue4)
        '
        'sUploadGauge
        '
        Me.sUploadGauge.BackColor = System.Drawing.Color.Transparent
        Me.sUploadGauge.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.sUploadGauge.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge3.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.CustomCircular4
        CircularGauge3.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        CircularGauge3.Location.X = 0.0!
        CircularGauge3.Location.Y = 0.0!
        CircularGauge3.Name = "Default"
        CircularGauge3.PivotPoint.X = 50.0!
        CircularGauge3.PivotPoint.Y = 50.0!
        CircularPointer3.Name = "Default"
        CircularGauge3.Pointers.Add(CircularPointer3)
        CircularRange3.EndWidth = 20.0!
        CircularRange3.Name = "MaxLimit"
        CircularRange3.StartWidth = 5.0!
        CircularGauge3.Ranges.Add(CircularRange3)
        CircularScale3.Name = "Default"
        CircularScale3.Radius = 36.0!
        CircularScale3.StartAngle = 60.0!
        CircularScale3.SweepAngle = 240.0!
        CircularGauge3.Scales.Add(CircularScale3)
        CircularGauge3.Size.Height = 100.0!
        CircularGauge3.Size.Width = 100.0!
        Me.sUploadGauge.CircularGauges.Add(CircularGauge3)
        Me.sUploadGauge.InternalBackgroundPaint = False
        Me.sUploadGauge.Location = New System.Drawing.Point(200, 95)
        Me.sUploadGauge.Name = "sUploadGauge"
        NumericIndicator3.LedDimColor = System.Drawing.Color.Empty
        NumericIndicator3.Location.X = 30.0!
        NumericIndicator3.Location.Y = 72.0!
        NumericIndicator3.Name = "NumericIndicator1"
        NumericIndicator3.Parent = "CircularGauges.Default"
        NumericIndicator3.Size.Height = 10.0!
        NumericIndicator3.Size.Width = 40.0!
        NumericIndicator3.Value = 46.28
        Me.sUploadGauge.NumericIndicators.Add(NumericIndicator3)
        Me.sUploadGauge.Size = New System.Drawing.Size(228, 200)
        Me.sUploadGauge.TabIndex = 1
        InputValue3.Name = "Default"
        Me.sUploadGauge.Values.Add(InputValue3)
        '
        'sDownload
        '
        Me.sDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDownload.Location = New System.Drawing.Point(457, 299)
        Me.sDownload.Name = "sDownload"
        Me.sDownload.Size = New System.Drawing.Size(228, 35)
        Me.sDownload.TabIndex = 2
        Me.sDownload.Text = "0 MBytes/seg"
        Me.sDownload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sUpload
        '
        Me.sUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sUpload.Location = New System.Drawing.Point(200, 299)
        Me.sUpload.Name = "sUpload"
        Me.sUpload.Size = New System.Drawing.Size(228, 35)
        Me.sUpload.TabIndex = 3
        Me.sUpload.Text = "0 MBytes/seg"
        Me.sUpload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnReturn.Appearance = Appearance9
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(453, 427)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 373
        Me.btnReturn.Text = "Return"
        '
        'btnTest
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnTest.Appearance = Appearance10
        Me.btnTest.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTest.Location = New System.Drawing.Point(329, 428)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(96, 44)
        Me.btnTest.TabIndex = 372
        Me.btnTest.Text = "Start"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 35)
        Me.Label1.TabIndex = 375
        Me.Label1.Text = "Upload"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(457, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 35)
        Me.Label2.TabIndex = 374
        Me.Label2.Text = "Download"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'lUp
        '
        Me.lUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lUp.Location = New System.Drawing.Point(200, 334)
        Me.lUp.Name = "lUp"
        Me.lUp.Size = New System.Drawing.Size(228, 35)
        Me.lUp.TabIndex = 377
        Me.lUp.Text = "0 Sec"
        Me.lUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDown
        '
        Me.lDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDown.Location = New System.Drawing.Point(457, 334)
        Me.lDown.Name = "lDown"
        Me.lDown.Size = New System.Drawing.Size(228, 35)
        Me.lDown.TabIndex = 376
        Me.lDown.Text = "0 Sec"
        Me.lDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage14.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage14.Image = Nothing
        ContainerImage14.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage14.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage14
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.pb1)
        Me.NicePanel1.Controls.Add(Me.s5000K)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.s1000K)
        Me.NicePanel1.Controls.Add(Me.s500K)
        Me.NicePanel1.Controls.Add(Me.lUp)
        Me.NicePanel1.Controls.Add(Me.s250K)
        Me.NicePanel1.Controls.Add(Me.lDown)
        Me.NicePanel1.Controls.Add(Me.s100K)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sUploadGauge)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.sDownloadGauge)
        Me.NicePanel1.Controls.Add(Me.btnTest)
        Me.NicePanel1.Controls.Add(Me.sDownload)
        Me.NicePanel1.Controls.Add(Me.sUpload)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage25.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage25.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage25
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage26.ClipArt = PureComponents.NicePanel.ImageClipArt.Info_Blue_32x32
        HeaderImage26.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage26
        Me.NicePanel1.HeaderText = "Download / Uoload Speed Test"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(698, 517)
        ContainerStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle14.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle14.BorderStyle = PureComponents.NicePanel.BorderStyle.Raisedinset
        ContainerStyle14.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle14.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle14.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle14.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle14.ForeColor = System.Drawing.Color.Black
        ContainerStyle14.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle14.ContainerStyle = ContainerStyle14
        PanelHeaderStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle27.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle27.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle27.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle27.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle27.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle27.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle27.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle14.FooterStyle = PanelHeaderStyle27
        PanelHeaderStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle28.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle28.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle28.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle28.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle28.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle28.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle28.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle14.HeaderStyle = PanelHeaderStyle28
        Me.NicePanel1.Style = PanelStyle14
        Me.NicePanel1.TabIndex = 378
        '
        'pb1
        '
        Me.pb1.BackColor = System.Drawing.Color.Honeydew
        Me.pb1.Location = New System.Drawing.Point(225, 383)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(436, 23)
        Me.pb1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pb1.TabIndex = 380
        '
        's5000K
        '
        Me.s5000K.AutoSize = True
        Me.s5000K.Location = New System.Drawing.Point(68, 424)
        Me.s5000K.Name = "s5000K"
        Me.s5000K.Size = New System.Drawing.Size(50, 17)
        Me.s5000K.TabIndex = 383
        Me.s5000K.Text = "5 MB"
        Me.s5000K.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(546, 483)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 16)
        Me.Label4.TabIndex = 379
        Me.Label4.Text = "PCFSYS_InternetSpeed"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        's1000K
        '
        Me.s1000K.AutoSize = True
        Me.s1000K.Checked = True
        Me.s1000K.Location = New System.Drawing.Point(68, 405)
        Me.s1000K.Name = "s1000K"
        Me.s1000K.Size = New System.Drawing.Size(50, 17)
        Me.s1000K.TabIndex = 382
        Me.s1000K.TabStop = True
        Me.s1000K.Text = "1 MB"
        Me.s1000K.UseVisualStyleBackColor = True
        '
        's500K
        '
        Me.s500K.AutoSize = True
        Me.s500K.Location = New System.Drawing.Point(68, 386)
        Me.s500K.Name = "s500K"
        Me.s500K.Size = New System.Drawing.Size(53, 17)
        Me.s500K.TabIndex = 381
        Me.s500K.Text = "500 K"
        Me.s500K.UseVisualStyleBackColor = True
        '
        's250K
        '
        Me.s250K.AutoSize = True
        Me.s250K.Location = New System.Drawing.Point(68, 365)
        Me.s250K.Name = "s250K"
        Me.s250K.Size = New System.Drawing.Size(53, 17)
        Me.s250K.TabIndex = 380
        Me.s250K.Text = "250 K"
        Me.s250K.UseVisualStyleBackColor = True
        '
        's100K
        '
        Me.s100K.AutoSize = True
        Me.s100K.Location = New System.Drawing.Point(68, 346)
        Me.s100K.Name = "s100K"
        Me.s100K.Size = New System.Drawing.Size(53, 17)
        Me.s100K.TabIndex = 379
        Me.s100K.Text = "100 K"
        Me.s100K.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 244)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label3"
        '
        'PCFSYS_InternetSpeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 517)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFSYS_InternetSpeed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sDownloadGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUploadGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sDownloadGauge As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sUploadGauge As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sDownload As System.Windows.Forms.Label
    Friend WithEvents sUpload As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnTest As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lUp As System.Windows.Forms.Label
    Friend WithEvents lDown As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents s1000K As System.Windows.Forms.RadioButton
    Friend WithEvents s500K As System.Windows.Forms.RadioButton
    Friend WithEvents s250K As System.Windows.Forms.RadioButton
    Friend WithEvents s100K As System.Windows.Forms.RadioButton
    Friend WithEvents s5000K As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pb1 As System.Windows.Forms.ProgressBar
End Class
