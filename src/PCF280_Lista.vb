' Declares the controls and components of a Windows Forms window: a C1FlexGrid, an Infragistics
' UltraToolbarsManager with dock areas on the form and on a panel, two ContextMenuStrip menus
' built from ToolStripMenuItem entries and separators, and two older ContextMenu menus built from
' MenuItem entries. Every control field is Friend WithEvents, so handlers elsewhere in the class
' can bind through Handles clauses. Nothing here creates, sizes or links the controls. Each field
' is Nothing until an instance is assigned, so any code that touches these fields must run after
' that assignment.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid

Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These four dock areas, one per edge of the form, are the UltraToolbarsManager dock-area
    ''' type. A toolbar docked to an edge of the form needs the area for that edge, so removing one
    ''' also removes docking there.
    ''' </summary>
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    ''' <summary>
    ''' Node1 comes from the PureComponents Navigator library. It is the only field here of that
    ''' type.
    ''' </summary>
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    ''' <summary>
    ''' SubMenu3 is a ContextMenuStrip, so its entries must be ToolStripItem types such as the
    ''' ToolStripMenuItem and ToolStripSeparator fields below. Which entries it holds, and in what
    ''' order, is set where the menu is built, not here.
    ''' </summary>
    Friend WithEvents SubMenu3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeRemessaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeCréditoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeDébitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestDeDevoluçãoDeMaterialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeEntregaDeMaterialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Context280 is the second ContextMenuStrip. Several of its candidate entries share captions
    ''' with earlier fields and are told apart by a trailing 1 in the name, so a handler must name
    ''' the exact field it means.
    ''' </summary>
    Friend WithEvents Context280 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdicionaUmNovoDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeRemessaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeCréditoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevoluçãoDeMaterialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcertoDePreçosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeDébitoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestDeDevolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeEntradaDeMaterialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VisualizaDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CabeçalhoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EliminaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MudaNúmeroDeDoocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComverteGuiaEmInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalDeComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecalculaDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PesquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NúmeroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupplierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SequênciaDeVisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NúmeroToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupplierToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArquivoElectrónicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' This container is not declared WithEvents, so it raises no handled events. Disposing it
    ''' disposes whatever components were added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' These are System.Windows.Forms.MenuItem objects from the older menu API. They can only be
    ''' placed in a ContextMenu or MainMenu such as SubMenu1 or SubMenu2, not in a ContextMenuStrip.
    ''' </summary>
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Grid1 is a ComponentOne C1FlexGrid. Because it is WithEvents, reassigning the field moves
    ''' every Handles-bound grid handler to the new instance.
    ''' </summary>
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' Toolbar1 is the UltraToolbarsManager that the dock-area fields serve. Toolbars it manages
    ''' can only dock into dock areas that exist on their host control.
    ''' </summary>
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This second set of four dock areas sits on Panel1 rather than on the form, so the same
    ''' manager can place toolbars within the panel.
    ''' </summary>
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    ''' <summary>
    ''' This is the only _Teste2 dock area declared here. No left, right or top area with that
    ''' prefix appears among these fields.
    ''' </summary>
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea

End Class
