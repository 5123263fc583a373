<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF132_Copy_Orçamento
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

    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnListView As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCardView As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sValidade As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVend As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sClient As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPedeDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOrcDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sDept As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStatus As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOrcam As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sExpDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sObs As AxPOWEREDITLib.AxPowerEdit

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF132_Copy_Orçamento))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quotation", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Client", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 3)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Value", 4)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stat", 5)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 6)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sExpDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sDept = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.sValidade = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVend = New AxPOWEREDITLib.AxPowerEdit()
        Me.sClient = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStatus = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPedeDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.sOrcDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sOrcam = New Infragistics.Win.Misc.UltraLabel()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnListView = New Infragistics.Win.Misc.UltraButton()
        Me.btnCardView = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sExpDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValidade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPedeDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel2
        '
        Appearance1.BackColor = System.Drawing.Color.SaddleBrown
        Appearance1.BackColor2 = System.Drawing.Color.PapayaWhip
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance1
        Me.UltraLabel2.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel2.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(1040, 48)
        Me.UltraLabel2.TabIndex = 227
        Me.UltraLabel2.Text = "List of Quotations"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.sExpDt)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.sDept)
        Me.GroupBox1.Controls.Add(Me.sObs)
        Me.GroupBox1.Controls.Add(Me.sTot)
        Me.GroupBox1.Controls.Add(Me.sValidade)
        Me.GroupBox1.Controls.Add(Me.sRef)
        Me.GroupBox1.Controls.Add(Me.sFax)
        Me.GroupBox1.Controls.Add(Me.sEmail)
        Me.GroupBox1.Controls.Add(Me.sPhone)
        Me.GroupBox1.Controls.Add(Me.sContact)
        Me.GroupBox1.Controls.Add(Me.sName)
        Me.GroupBox1.Controls.Add(Me.sVend)
        Me.GroupBox1.Controls.Add(Me.sClient)
        Me.GroupBox1.Controls.Add(Me.sStatus)
        Me.GroupBox1.Controls.Add(Me.sPedeDt)
        Me.GroupBox1.Controls.Add(Me.sOrcDt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.sOrcam)
        Me.GroupBox1.Location = New System.Drawing.Point(648, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 608)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(80, 22)
        Me.Label17.TabIndex = 239
        Me.Label17.Text = "Name"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sExpDt
        '
        Me.sExpDt.Location = New System.Drawing.Point(240, 336)
        Me.sExpDt.Name = "sExpDt"
        Me.sExpDt.OcxState = CType(resources.GetObject("sExpDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sExpDt.Size = New System.Drawing.Size(88, 22)
        Me.sExpDt.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(160, 472)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 136)
        Me.PictureBox1.TabIndex = 238
        Me.PictureBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 360)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(80, 22)
        Me.Label15.TabIndex = 158
        Me.Label15.Text = "Dept"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDept
        '
        Me.sDept.Location = New System.Drawing.Point(112, 360)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(56, 22)
        Me.sDept.TabIndex = 13
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(112, 408)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(256, 56)
        Me.sObs.TabIndex = 15
        '
        'sTot
        '
        Me.sTot.Location = New System.Drawing.Point(112, 384)
        Me.sTot.Name = "sTot"
        Me.sTot.OcxState = CType(resources.GetObject("sTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTot.Size = New System.Drawing.Size(88, 22)
        Me.sTot.TabIndex = 14
        '
        'sValidade
        '
        Me.sValidade.Location = New System.Drawing.Point(112, 336)
        Me.sValidade.Name = "sValidade"
        Me.sValidade.OcxState = CType(resources.GetObject("sValidade.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValidade.Size = New System.Drawing.Size(56, 22)
        Me.sValidade.TabIndex = 11
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(112, 288)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(264, 22)
        Me.sRef.TabIndex = 9
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(112, 240)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(176, 22)
        Me.sFax.TabIndex = 7
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(112, 216)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(264, 22)
        Me.sEmail.TabIndex = 6
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(112, 192)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(176, 22)
        Me.sPhone.TabIndex = 5
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(112, 168)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(264, 22)
        Me.sContact.TabIndex = 4
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(112, 144)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(264, 22)
        Me.sName.TabIndex = 3
        '
        'sVend
        '
        Me.sVend.Location = New System.Drawing.Point(112, 264)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(64, 22)
        Me.sVend.TabIndex = 8
        '
        'sClient
        '
        Me.sClient.Location = New System.Drawing.Point(112, 120)
        Me.sClient.Name = "sClient"
        Me.sClient.OcxState = CType(resources.GetObject("sClient.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClient.Size = New System.Drawing.Size(88, 22)
        Me.sClient.TabIndex = 2
        '
        'sStatus
        '
        Me.sStatus.Location = New System.Drawing.Point(112, 72)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.OcxState = CType(resources.GetObject("sStatus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatus.Size = New System.Drawing.Size(24, 22)
        Me.sStatus.TabIndex = 0
        '
        'sPedeDt
        '
        Me.sPedeDt.Location = New System.Drawing.Point(112, 312)
        Me.sPedeDt.Name = "sPedeDt"
        Me.sPedeDt.OcxState = CType(resources.GetObject("sPedeDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPedeDt.Size = New System.Drawing.Size(88, 22)
        Me.sPedeDt.TabIndex = 10
        '
        'sOrcDt
        '
        Me.sOrcDt.Location = New System.Drawing.Point(112, 96)
        Me.sOrcDt.Name = "sOrcDt"
        Me.sOrcDt.OcxState = CType(resources.GetObject("sOrcDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrcDt.Size = New System.Drawing.Size(88, 22)
        Me.sOrcDt.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(80, 22)
        Me.Label14.TabIndex = 156
        Me.Label14.Text = "Fax"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 216)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(80, 22)
        Me.Label13.TabIndex = 155
        Me.Label13.Text = "Email"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(176, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 22)
        Me.Label9.TabIndex = 154
        Me.Label9.Text = "days --->"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(80, 22)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "Telephone"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(80, 22)
        Me.Label11.TabIndex = 152
        Me.Label11.Text = "Reference"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 312)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(80, 22)
        Me.Label10.TabIndex = 151
        Me.Label10.Text = "Requested on"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(80, 22)
        Me.Label8.TabIndex = 150
        Me.Label8.Text = "Value"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(80, 32)
        Me.Label7.TabIndex = 149
        Me.Label7.Text = "Remarks"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 336)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(80, 22)
        Me.Label6.TabIndex = 146
        Me.Label6.Text = "Valid for"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(80, 22)
        Me.Label5.TabIndex = 144
        Me.Label5.Text = "Salesperson"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(80, 22)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "Contact"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(80, 22)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "Date"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(80, 22)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Client"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "Status"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrcam
        '
        Appearance2.BackColor = System.Drawing.Color.RoyalBlue
        Appearance2.BackColor2 = System.Drawing.Color.Lavender
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Appearance2.TextVAlignAsString = "Middle"
        Me.sOrcam.Appearance = Appearance2
        Me.sOrcam.BackColorInternal = System.Drawing.Color.Silver
        Me.sOrcam.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.sOrcam.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.sOrcam.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sOrcam.ImageSize = New System.Drawing.Size(32, 32)
        Me.sOrcam.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.sOrcam.Location = New System.Drawing.Point(8, 16)
        Me.sOrcam.Name = "sOrcam"
        Me.sOrcam.Size = New System.Drawing.Size(376, 48)
        Me.sOrcam.TabIndex = 128
        Me.sOrcam.Text = "Quotation"
        '
        'btnPrint
        '
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(128, 624)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 40)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Print"
        '
        'Grid2
        '
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 80
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 80
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 80
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 250
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 90
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 30
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Appearance6.BackColor = System.Drawing.Color.Gold
        Appearance6.ForeColor = System.Drawing.Color.Blue
        UltraGridBand1.Override.ActiveRowAppearance = Appearance6
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid2.DisplayLayout.PriorityScrolling = True
        Me.Grid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid2.Location = New System.Drawing.Point(8, 64)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(632, 536)
        Me.Grid2.TabIndex = 0
        '
        'btnListView
        '
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        Me.btnListView.Appearance = Appearance11
        Me.btnListView.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnListView.Location = New System.Drawing.Point(8, 624)
        Me.btnListView.Name = "btnListView"
        Me.btnListView.Size = New System.Drawing.Size(40, 40)
        Me.btnListView.TabIndex = 237
        '
        'btnCardView
        '
        Me.btnCardView.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCardView.Location = New System.Drawing.Point(64, 624)
        Me.btnCardView.Name = "btnCardView"
        Me.btnCardView.Size = New System.Drawing.Size(40, 40)
        Me.btnCardView.TabIndex = 236
        '
        'btnReturn
        '
        Me.btnReturn.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnReturn.Location = New System.Drawing.Point(384, 624)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 40)
        Me.btnReturn.TabIndex = 235
        Me.btnReturn.Text = "Return"
        '
        'btnSave
        '
        Appearance14.Image = resources.GetObject("Appearance14.Image")
        Me.btnSave.Appearance = Appearance14
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(248, 624)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 40)
        Me.btnSave.TabIndex = 234
        Me.btnSave.Text = "Create"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(520, 640)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(76, 22)
        Me.Label16.TabIndex = 239
        Me.Label16.Text = "PCF132"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCF132_Copy_Orçamento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1058, 676)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnListView)
        Me.Controls.Add(Me.btnCardView)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Grid2)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UltraLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF132_Copy_Orçamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sExpDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValidade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPedeDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
