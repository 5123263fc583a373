<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRPrint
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Toolbar3 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea2 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents sSequence As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents CRView1 As CrystalDecisions.Windows.Forms.CrystalReportViewer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraToolbar3 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("Toolbar3")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("First Page")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prev Page")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Next Page")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Last Page")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Page Width")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Search")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Print")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Export")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRPrint))
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prev Page")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Next Page")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("First Page")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Last Page")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Search")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Print")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Export")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DocNext")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DocPrev")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Page Width")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sSequence = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraToolbarsDockArea2 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar3 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.UltraToolbarsDockArea1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.CRView1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Panel1.SuspendLayout()
        CType(Me.sSequence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.sSequence)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea2)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea1)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1104, 64)
        Me.Panel1.TabIndex = 5
        '
        'sSequence
        '
        Me.sSequence.Location = New System.Drawing.Point(868, 20)
        Me.sSequence.Name = "sSequence"
        Me.sSequence.Size = New System.Drawing.Size(176, 21)
        Me.sSequence.TabIndex = 27
        '
        'UltraToolbarsDockArea2
        '
        Me.UltraToolbarsDockArea2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea2.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me.UltraToolbarsDockArea2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea2.Location = New System.Drawing.Point(1104, 63)
        Me.UltraToolbarsDockArea2.Name = "UltraToolbarsDockArea2"
        Me.UltraToolbarsDockArea2.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea2.ToolbarsManager = Me.Toolbar3
        '
        'Toolbar3
        '
        Me.Toolbar3.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar3.DesignerFlags = 1
        Me.Toolbar3.DockWithinContainer = Me.Panel1
        Me.Toolbar3.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar3.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.None
        Me.Toolbar3.ShowFullMenusDelay = 500
        Me.Toolbar3.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar3.ShowQuickCustomizeButton = False
        Me.Toolbar3.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar3.DockedColumn = 0
        UltraToolbar3.DockedRow = 0
        UltraToolbar3.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool8, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool15, ButtonTool18})
        UltraToolbar3.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar3.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.BelowImage
        UltraToolbar3.Text = "Toolbar 3"
        Me.Toolbar3.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar3})
        Me.Toolbar3.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar3.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar3.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Hidden
        Me.Toolbar3.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar3.ToolbarSettings.ToolSpacing = 5
        ButtonTool12.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool12.SharedPropsInternal.Caption = "Help"
        ButtonTool12.SharedPropsInternal.ToolTipText = "Online Help"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool20.SharedPropsInternal.ToolTipText = "Show Previous Page"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool21.SharedPropsInternal.ToolTipText = "Show Next Page"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool22.SharedPropsInternal.Caption = "Return"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Exit this window"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool23.SharedPropsInternal.ToolTipText = "Go to Page 1"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool24.SharedPropsInternal.ToolTipText = "Go to last page"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool25.SharedPropsInternal.ToolTipText = "Serach text in the report"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool26.SharedPropsInternal.ToolTipText = "Print to one of the available printers"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool27.SharedPropsInternal.Caption = "Export"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Export report to Excel, Word, PDF, etc."
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool28.SharedPropsInternal.ToolTipText = "Print next document"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool29.SharedPropsInternal.ToolTipText = "Print previous document"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool30.SharedPropsInternal.Caption = "Email"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Send document by email"
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool31.SharedPropsInternal.ToolTipText = "Adjust to width"
        Me.Toolbar3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool12, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31})
        Me.Toolbar3.UseLargeImagesOnToolbar = True
        '
        'UltraToolbarsDockArea1
        '
        Me.UltraToolbarsDockArea1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea1.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me.UltraToolbarsDockArea1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea1.Location = New System.Drawing.Point(0, 63)
        Me.UltraToolbarsDockArea1.Name = "UltraToolbarsDockArea1"
        Me.UltraToolbarsDockArea1.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea1.ToolbarsManager = Me.Toolbar3
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1104, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar3
        '
        '_Teste2_Toolbars_Dock_Area_Bottom
        '
        Me._Teste2_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Teste2_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Teste2_Toolbars_Dock_Area_Bottom.Name = "_Teste2_Toolbars_Dock_Area_Bottom"
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1104, 0)
        Me._Teste2_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar3
        '
        'CRView1
        '
        Me.CRView1.ActiveViewIndex = -1
        Me.CRView1.AutoScroll = True
        Me.CRView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CRView1.CachedPageNumberPerDoc = 10
        Me.CRView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CRView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CRView1.EnableDrillDown = False
        Me.CRView1.Location = New System.Drawing.Point(0, 64)
        Me.CRView1.Name = "CRView1"
        Me.CRView1.ShowCloseButton = False
        Me.CRView1.ShowExportButton = False
        Me.CRView1.ShowPageNavigateButtons = False
        Me.CRView1.ShowParameterPanelButton = False
        Me.CRView1.ShowPrintButton = False
        Me.CRView1.ShowRefreshButton = False
        Me.CRView1.ShowTextSearchButton = False
        Me.CRView1.Size = New System.Drawing.Size(1104, 608)
        Me.CRView1.TabIndex = 6
        Me.CRView1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'CRPrint
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1104, 672)
        Me.Controls.Add(Me.CRView1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "CRPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Report Printing"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.sSequence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
