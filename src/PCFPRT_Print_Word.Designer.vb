Partial Public Class PCFPRT_Print_Word
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnWord As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sBottom As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sHeader As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sTemplate As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTexts As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sMemoriza As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sAutoSave As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sFormat As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRT_Print_Word))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnWord = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.sFormat = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sAutoSave = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sMemoriza = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.sBottom = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sHeader = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sTemplate = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTexts = New Infragistics.Win.Misc.UltraButton
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.sFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAutoSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMemoriza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.sBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFormTitle
        '
        Appearance1.BackColor = System.Drawing.Color.RoyalBlue
        Appearance1.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance1
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblFormTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(432, 48)
        Me.lblFormTitle.TabIndex = 132
        Me.lblFormTitle.Text = "Print Word Document"
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(328, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 221
        Me.btnCancel.Text = "Return"
        '
        'btnWord
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnWord.Appearance = Appearance3
        Me.btnWord.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnWord.Location = New System.Drawing.Point(120, 272)
        Me.btnWord.Name = "btnWord"
        Me.btnWord.Size = New System.Drawing.Size(96, 44)
        Me.btnWord.TabIndex = 220
        Me.btnWord.Text = "Word"
        '
        'btnPrint
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Me.btnPrint.Appearance = Appearance4
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(16, 272)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 222
        Me.btnPrint.Text = "Print"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(416, 200)
        Me.TabControl1.TabIndex = 228
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.sFormat)
        Me.TabPage1.Controls.Add(Me.sAutoSave)
        Me.TabPage1.Controls.Add(Me.sMemoriza)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(408, 174)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Table"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(272, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 233
        Me.Label5.Text = "PCFSYS_Print_Word"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFormat
        '
        Me.sFormat.DataSource = Nothing
        Me.sFormat.Location = New System.Drawing.Point(160, 40)
        Me.sFormat.Name = "sFormat"
        Me.sFormat.OcxState = CType(resources.GetObject("sFormat.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFormat.Size = New System.Drawing.Size(120, 21)
        Me.sFormat.TabIndex = 232
        '
        'sAutoSave
        '
        Me.sAutoSave.Location = New System.Drawing.Point(96, 80)
        Me.sAutoSave.Name = "sAutoSave"
        Me.sAutoSave.Size = New System.Drawing.Size(240, 24)
        Me.sAutoSave.TabIndex = 231
        Me.sAutoSave.Text = "Save document automatically"
        '
        'sMemoriza
        '
        Me.sMemoriza.Location = New System.Drawing.Point(96, 104)
        Me.sMemoriza.Name = "sMemoriza"
        Me.sMemoriza.Size = New System.Drawing.Size(184, 24)
        Me.sMemoriza.TabIndex = 230
        Me.sMemoriza.Text = "Memorize these options"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(56, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "Table Format"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.sBottom)
        Me.TabPage2.Controls.Add(Me.sHeader)
        Me.TabPage2.Controls.Add(Me.sTemplate)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(408, 174)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Text"
        '
        'sBottom
        '
        Me.sBottom.Location = New System.Drawing.Point(208, 104)
        Me.sBottom.Name = "sBottom"
        Me.sBottom.Size = New System.Drawing.Size(168, 21)
        Me.sBottom.TabIndex = 232
        '
        'sHeader
        '
        Me.sHeader.Location = New System.Drawing.Point(208, 80)
        Me.sHeader.Name = "sHeader"
        Me.sHeader.Size = New System.Drawing.Size(168, 21)
        Me.sHeader.TabIndex = 231
        '
        'sTemplate
        '
        Me.sTemplate.Location = New System.Drawing.Point(208, 48)
        Me.sTemplate.Name = "sTemplate"
        Me.sTemplate.Size = New System.Drawing.Size(168, 21)
        Me.sTemplate.TabIndex = 230
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 16)
        Me.Label4.TabIndex = 229
        Me.Label4.Text = "Footer Text"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 16)
        Me.Label3.TabIndex = 228
        Me.Label3.Text = "Header Text"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = "Word Template"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnTexts
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Me.btnTexts.Appearance = Appearance5
        Me.btnTexts.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTexts.Location = New System.Drawing.Point(224, 272)
        Me.btnTexts.Name = "btnTexts"
        Me.btnTexts.Size = New System.Drawing.Size(96, 44)
        Me.btnTexts.TabIndex = 229
        Me.btnTexts.Text = "Edit"
        '
        'PCFPRT_Print_Word
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(432, 328)
        Me.Controls.Add(Me.btnTexts)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnWord)
        Me.Controls.Add(Me.lblFormTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFPRT_Print_Word"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Print Word"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.sFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAutoSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMemoriza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
