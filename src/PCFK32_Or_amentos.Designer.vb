<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_K32_Orçamentos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lLimit As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SitA As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitB As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents SitD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_K32_Orçamentos))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.VendControl = New Infragistics.Win.Misc.UltraButton
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lVend = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lLimit = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SitA = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitB = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.SitD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SitA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 225
        Me.Label1.Text = "PCFK32"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(208, 104)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 223
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sVendCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.sVendCode.Location = New System.Drawing.Point(96, 104)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(104, 21)
        Me.sVendCode.TabIndex = 220
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(208, 80)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 222
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sCliCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.sCliCode.Location = New System.Drawing.Point(96, 80)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 219
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(32, 104)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(56, 21)
        Me.lVend.TabIndex = 221
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(32, 80)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(56, 21)
        Me.lCli.TabIndex = 218
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(16, 328)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 217
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.Tan
        Appearance1.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.WindowsXPCommand
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(432, 48)
        Me.UltraLabel1.TabIndex = 216
        Me.UltraLabel1.Text = "List of Quotations"
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(256, 360)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 215
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(104, 360)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 214
        Me.btnPrint.Text = "Print"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(208, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 21)
        Me.Label2.TabIndex = 238
        Me.Label2.Text = "to"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(256, 128)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 16
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 237
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(96, 128)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 235
        '
        'lLimit
        '
        Me.lLimit.BackColor = System.Drawing.Color.Transparent
        Me.lLimit.Location = New System.Drawing.Point(32, 128)
        Me.lLimit.Name = "lLimit"
        Me.lLimit.Size = New System.Drawing.Size(56, 21)
        Me.lLimit.TabIndex = 236
        Me.lLimit.Text = "Date"
        Me.lLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SitA)
        Me.GroupBox1.Controls.Add(Me.SitX)
        Me.GroupBox1.Controls.Add(Me.SitC)
        Me.GroupBox1.Controls.Add(Me.SitB)
        Me.GroupBox1.Controls.Add(Me.SitD)
        Me.GroupBox1.Location = New System.Drawing.Point(128, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 152)
        Me.GroupBox1.TabIndex = 256
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'SitA
        '
        Me.SitA.Location = New System.Drawing.Point(16, 24)
        Me.SitA.Name = "SitA"
        Me.SitA.Size = New System.Drawing.Size(144, 20)
        Me.SitA.TabIndex = 250
        Me.SitA.Text = "Status A (Open)"
        '
        'SitX
        '
        Me.SitX.Location = New System.Drawing.Point(16, 120)
        Me.SitX.Name = "SitX"
        Me.SitX.Size = New System.Drawing.Size(192, 20)
        Me.SitX.TabIndex = 254
        Me.SitX.Text = "Status X (Not Accepted)"
        '
        'SitC
        '
        Me.SitC.Location = New System.Drawing.Point(16, 72)
        Me.SitC.Name = "SitC"
        Me.SitC.Size = New System.Drawing.Size(192, 20)
        Me.SitC.TabIndex = 252
        Me.SitC.Text = "Status C (Accepted - All Items)"
        '
        'SitB
        '
        Me.SitB.Location = New System.Drawing.Point(16, 48)
        Me.SitB.Name = "SitB"
        Me.SitB.Size = New System.Drawing.Size(192, 20)
        Me.SitB.TabIndex = 251
        Me.SitB.Text = "Status B (Sent)"
        '
        'SitD
        '
        Me.SitD.Location = New System.Drawing.Point(16, 96)
        Me.SitD.Name = "SitD"
        Me.SitD.Size = New System.Drawing.Size(192, 20)
        Me.SitD.TabIndex = 253
        Me.SitD.Text = "Status D (Accepte - Partial)"
        '
        'PCFMAP_K32_Orçamentos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(449, 413)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lLimit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VendControl)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_K32_Orçamentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SitA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
