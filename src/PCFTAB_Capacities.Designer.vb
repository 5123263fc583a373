<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PCFTAB_Capacities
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
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFTAB_Capacities))
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.MenuItem21 = New System.Windows.Forms.MenuItem
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.TabContext = New System.Windows.Forms.ContextMenu
		Me.miAdd = New System.Windows.Forms.MenuItem
		Me.miMod = New System.Windows.Forms.MenuItem
		Me.miDel = New System.Windows.Forms.MenuItem
		Me.miPrint = New System.Windows.Forms.MenuItem
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
		Me.sPack = New AxPOWEREDITLib.AxPowerEdit
		Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel
		Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
		Me.btnReturn = New Infragistics.Win.Misc.UltraButton
		Me.GroupBox1.SuspendLayout()
		CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sPack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'MenuItem21
		'
		Me.MenuItem21.Index = 3
		Me.MenuItem21.Text = "-"
		'
		'ToolTip1
		'
		Me.ToolTip1.AutoPopDelay = 15000
		Me.ToolTip1.InitialDelay = 100
		Me.ToolTip1.ReshowDelay = 100
		Me.ToolTip1.ShowAlways = True
		'
		'TabContext
		'
		Me.TabContext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miMod, Me.miDel, Me.MenuItem21, Me.miPrint})
		'
		'miAdd
		'
		Me.miAdd.Index = 0
		Me.miAdd.Text = "Add"
		'
		'miMod
		'
		Me.miMod.Index = 1
		Me.miMod.Text = "Modify"
		'
		'miDel
		'
		Me.miDel.Index = 2
		Me.miDel.Text = "Delete"
		'
		'miPrint
		'
		Me.miPrint.Index = 4
		Me.miPrint.Text = "Print"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.sDescr)
		Me.GroupBox1.Controls.Add(Me.sPack)
		Me.GroupBox1.Location = New System.Drawing.Point(4, 340)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(344, 84)
		Me.GroupBox1.TabIndex = 256
		Me.GroupBox1.TabStop = False
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(32, 24)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(84, 24)
		Me.Label2.TabIndex = 7
		Me.Label2.Text = "Description"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(32, 48)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(84, 24)
		Me.Label1.TabIndex = 6
		Me.Label1.Text = "Packaging"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'sDescr
		'
		Me.sDescr.Location = New System.Drawing.Point(120, 24)
		Me.sDescr.Name = "sDescr"
		Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDescr.Size = New System.Drawing.Size(84, 22)
		Me.sDescr.TabIndex = 5
		'
		'sPack
		'
		Me.sPack.Location = New System.Drawing.Point(120, 48)
		Me.sPack.Name = "sPack"
		Me.sPack.OcxState = CType(resources.GetObject("sPack.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sPack.Size = New System.Drawing.Size(84, 22)
		Me.sPack.TabIndex = 4
		'
		'lblFormTitle
		'
		Appearance1.BackColor = System.Drawing.Color.Gainsboro
		Appearance1.BackColor2 = System.Drawing.Color.White
		Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance1.ForeColor = System.Drawing.Color.Black
		Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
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
		Me.lblFormTitle.Size = New System.Drawing.Size(359, 48)
		Me.lblFormTitle.TabIndex = 255
		Me.lblFormTitle.Text = "Table of Reel Capacities"
		'
		'Grid1
		'
		Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
		Me.Grid1.ExtendLastCol = True
		Me.Grid1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Grid1.Location = New System.Drawing.Point(4, 60)
		Me.Grid1.Name = "Grid1"
		Me.Grid1.Rows.Count = 200
		Me.Grid1.Rows.DefaultSize = 19
		Me.Grid1.Rows.MaxSize = 20
		Me.Grid1.Rows.MinSize = 20
		Me.Grid1.Size = New System.Drawing.Size(348, 268)
		Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
		Me.Grid1.TabIndex = 253
		Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
		'
		'btnReturn
		'
		Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
		Me.btnReturn.Appearance = Appearance2
		Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
		Me.btnReturn.Location = New System.Drawing.Point(8, 432)
		Me.btnReturn.Name = "btnReturn"
		Me.btnReturn.Size = New System.Drawing.Size(96, 44)
		Me.btnReturn.TabIndex = 254
		Me.btnReturn.TabStop = False
		Me.btnReturn.Text = "Return"
		'
		'PCFTAB_Capacities
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(359, 482)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.lblFormTitle)
		Me.Controls.Add(Me.Grid1)
		Me.Controls.Add(Me.btnReturn)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "PCFTAB_Capacities"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RobotNet"
		Me.GroupBox1.ResumeLayout(False)
		CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sPack, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabContext As System.Windows.Forms.ContextMenu
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miMod As System.Windows.Forms.MenuItem
    Friend WithEvents miDel As System.Windows.Forms.MenuItem
	Friend WithEvents miPrint As System.Windows.Forms.MenuItem
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sPack As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
	Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
End Class
