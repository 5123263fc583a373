<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFTAB_Descontos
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdicionaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sClient = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sClass = New System.Windows.Forms.ComboBox()
        Me.lblClass = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDesct1 = New System.Windows.Forms.TextBox()
        Me.sDesct2 = New System.Windows.Forms.TextBox()
        Me.sDesct3 = New System.Windows.Forms.TextBox()
        Me.sDesct4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sNivel = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sFim = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sProd1 = New System.Windows.Forms.TextBox()
        Me.sPre1 = New System.Windows.Forms.TextBox()
        Me.sProd2 = New System.Windows.Forms.TextBox()
        Me.sPre2 = New System.Windows.Forms.TextBox()
        Me.sProd3 = New System.Windows.Forms.TextBox()
        Me.sPre3 = New System.Windows.Forms.TextBox()
        Me.sProd4 = New System.Windows.Forms.TextBox()
        Me.sPre4 = New System.Windows.Forms.TextBox()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid1
        '
        Me.Grid1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Location = New System.Drawing.Point(8, 8)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(744, 330)
        Me.Grid1.TabIndex = 0
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdicionaToolStripMenuItem, Me.ModificaToolStripMenuItem, Me.EliminaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.AdicionaToolStripMenuItem.Name = "AdicionaToolStripMenuItem"
        Me.AdicionaToolStripMenuItem.Text = "Add"
        Me.ModificaToolStripMenuItem.Name = "ModificaToolStripMenuItem"
        Me.ModificaToolStripMenuItem.Text = "Modify"
        Me.EliminaToolStripMenuItem.Name = "EliminaToolStripMenuItem"
        Me.EliminaToolStripMenuItem.Text = "Delete"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 350)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.Text = "Client"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClient
        '
        Me.sClient.Location = New System.Drawing.Point(100, 348)
        Me.sClient.Name = "sClient"
        Me.sClient.Size = New System.Drawing.Size(90, 22)
        Me.sClient.TabIndex = 1
        Me.sClient.MaxLength = 8
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(200, 350)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(400, 22)
        Me.lblName.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 22)
        Me.Label2.Text = "Class (family)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(100, 374)
        Me.sClass.Name = "sClass"
        Me.sClass.Size = New System.Drawing.Size(90, 22)
        Me.sClass.TabIndex = 2
        Me.sClass.MaxLength = 6
        '
        'lblClass
        '
        Me.lblClass.Location = New System.Drawing.Point(200, 376)
        Me.lblClass.Name = "lblClass"
        Me.lblClass.Size = New System.Drawing.Size(300, 22)
        Me.lblClass.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.Text = "Discounts %"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(100, 400)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.Size = New System.Drawing.Size(62, 22)
        Me.sDesct1.TabIndex = 3
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(170, 400)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.Size = New System.Drawing.Size(62, 22)
        Me.sDesct2.TabIndex = 4
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(240, 400)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.Size = New System.Drawing.Size(62, 22)
        Me.sDesct3.TabIndex = 5
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(310, 400)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.Size = New System.Drawing.Size(62, 22)
        Me.sDesct4.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(400, 402)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 22)
        Me.Label4.Text = "Price level"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNivel
        '
        Me.sNivel.Location = New System.Drawing.Point(480, 400)
        Me.sNivel.Name = "sNivel"
        Me.sNivel.Size = New System.Drawing.Size(60, 22)
        Me.sNivel.TabIndex = 7
        Me.sNivel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 428)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 22)
        Me.Label5.Text = "From"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sInicio
        '
        Me.sInicio.Location = New System.Drawing.Point(100, 426)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.Size = New System.Drawing.Size(130, 22)
        Me.sInicio.TabIndex = 8
        Me.sInicio.ShowCheckBox = True
        Me.sInicio.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sInicio.Checked = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(250, 428)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 22)
        Me.Label6.Text = "To"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFim
        '
        Me.sFim.Location = New System.Drawing.Point(290, 426)
        Me.sFim.Name = "sFim"
        Me.sFim.Size = New System.Drawing.Size(130, 22)
        Me.sFim.TabIndex = 9
        Me.sFim.ShowCheckBox = True
        Me.sFim.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sFim.Checked = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 454)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 22)
        Me.Label7.Text = "Special prices"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sProd1
        '
        Me.sProd1.Location = New System.Drawing.Point(100, 452)
        Me.sProd1.Name = "sProd1"
        Me.sProd1.Size = New System.Drawing.Size(120, 22)
        Me.sProd1.TabIndex = 10
        Me.sProd1.MaxLength = 12
        '
        'sPre1
        '
        Me.sPre1.Location = New System.Drawing.Point(224, 452)
        Me.sPre1.Name = "sPre1"
        Me.sPre1.Size = New System.Drawing.Size(80, 22)
        Me.sPre1.TabIndex = 11
        '
        'sProd2
        '
        Me.sProd2.Location = New System.Drawing.Point(320, 452)
        Me.sProd2.Name = "sProd2"
        Me.sProd2.Size = New System.Drawing.Size(120, 22)
        Me.sProd2.TabIndex = 12
        Me.sProd2.MaxLength = 12
        '
        'sPre2
        '
        Me.sPre2.Location = New System.Drawing.Point(444, 452)
        Me.sPre2.Name = "sPre2"
        Me.sPre2.Size = New System.Drawing.Size(80, 22)
        Me.sPre2.TabIndex = 13
        '
        'sProd3
        '
        Me.sProd3.Location = New System.Drawing.Point(100, 478)
        Me.sProd3.Name = "sProd3"
        Me.sProd3.Size = New System.Drawing.Size(120, 22)
        Me.sProd3.TabIndex = 14
        Me.sProd3.MaxLength = 12
        '
        'sPre3
        '
        Me.sPre3.Location = New System.Drawing.Point(224, 478)
        Me.sPre3.Name = "sPre3"
        Me.sPre3.Size = New System.Drawing.Size(80, 22)
        Me.sPre3.TabIndex = 15
        '
        'sProd4
        '
        Me.sProd4.Location = New System.Drawing.Point(320, 478)
        Me.sProd4.Name = "sProd4"
        Me.sProd4.Size = New System.Drawing.Size(120, 22)
        Me.sProd4.TabIndex = 16
        Me.sProd4.MaxLength = 12
        '
        'sPre4
        '
        Me.sPre4.Location = New System.Drawing.Point(444, 478)
        Me.sPre4.Name = "sPre4"
        Me.sPre4.Size = New System.Drawing.Size(80, 22)
        Me.sPre4.TabIndex = 17
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(8, 520)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 18
        Me.btnReturn.Text = "Return"
        Me.btnReturn.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(112, 520)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 19
        Me.btnSave.Text = "Save"
        Me.btnSave.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(216, 520)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 20
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TabStop = False
        '
        'PCFTAB_Descontos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 572)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sClient)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sClass)
        Me.Controls.Add(Me.lblClass)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sDesct1)
        Me.Controls.Add(Me.sDesct2)
        Me.Controls.Add(Me.sDesct3)
        Me.Controls.Add(Me.sDesct4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sNivel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sInicio)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sFim)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sProd1)
        Me.Controls.Add(Me.sPre1)
        Me.Controls.Add(Me.sProd2)
        Me.Controls.Add(Me.sPre2)
        Me.Controls.Add(Me.sProd3)
        Me.Controls.Add(Me.sPre3)
        Me.Controls.Add(Me.sProd4)
        Me.Controls.Add(Me.sPre4)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Grid1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "PCFTAB_Descontos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Discounts"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdicionaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sClient As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sClass As System.Windows.Forms.ComboBox
    Friend WithEvents lblClass As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDesct1 As System.Windows.Forms.TextBox
    Friend WithEvents sDesct2 As System.Windows.Forms.TextBox
    Friend WithEvents sDesct3 As System.Windows.Forms.TextBox
    Friend WithEvents sDesct4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sNivel As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sFim As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sProd1 As System.Windows.Forms.TextBox
    Friend WithEvents sPre1 As System.Windows.Forms.TextBox
    Friend WithEvents sProd2 As System.Windows.Forms.TextBox
    Friend WithEvents sPre2 As System.Windows.Forms.TextBox
    Friend WithEvents sProd3 As System.Windows.Forms.TextBox
    Friend WithEvents sPre3 As System.Windows.Forms.TextBox
    Friend WithEvents sProd4 As System.Windows.Forms.TextBox
    Friend WithEvents sPre4 As System.Windows.Forms.TextBox
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
End Class
