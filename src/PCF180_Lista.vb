' Declares the fields of a Windows Forms form: three search strings, three numeric fields, and the
' controls it shows. Those controls include a FlexGrid, Infragistics toolbars and status bar,
' PureComponents navigator groups and nodes, and context menus. No logic appears here. The VB
' alias lets Microsoft.VisualBasic members be called as VB.Name, which avoids clashes with
' like-named members. Controls are declared WithEvents so the class's methods can bind to their
' events through Handles clauses.
Imports VB = Microsoft.VisualBasic
Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All three are String, because As String applies to every name in the Dim list. Each starts
    ''' as Nothing until assigned, so code that reads them must allow for Nothing.
    ''' </summary>
    Dim mSearchDate, mSearchNumber, mSearchClient As String
    Dim cb, db As Long
    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-bound handlers from the
    ''' old instance and attaches them to the new one. Assigning Nothing leaves those handlers
    ''' unattached.
    ''' </summary>
    Friend WithEvents cbPrintGR As System.Windows.Forms.CheckBox
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    ''' <summary>
    ''' Unlike the Friend controls, this one is Private, so other code in the assembly cannot reach
    ''' the grid through the form.
    ''' </summary>
    Private WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Dim rc As Integer
    Friend WithEvents cbSemValores As System.Windows.Forms.CheckBox
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    ''' <summary>
    ''' ToolStripMenuItem and ToolStripSeparator fields can be placed only in a ToolStrip-based menu
    ''' like this one. The ContextMenu fields below take MenuItem entries instead.
    ''' </summary>
    Friend WithEvents SubMenu3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeRemessaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxGenerica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxNotes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAnula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents AnotherInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPayment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group7 As PureComponents.Navigator.Group
#Region " windows form Designer"

    ''' <summary>
    ''' Components added to this container are disposed when the container is disposed, so they are
    ''' released together.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    ''' <summary>
    ''' A second UltraToolbarsManager besides Toolbar1. Each manager keeps its own tools collection,
    ''' so a tool key defined in one is not found through the other.
    ''' </summary>
    Friend WithEvents MainMenu01 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Friend WithEvents Node5 As PureComponents.Navigator.Node
    Friend WithEvents Node6 As PureComponents.Navigator.Node
    Friend WithEvents Node7 As PureComponents.Navigator.Node
    Friend WithEvents Node8 As PureComponents.Navigator.Node
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' An ActiveX control hosted through a generated Ax wrapper, so its COM component must be
    ''' registered on the machine before the control can be created.
    ''' </summary>
    Friend WithEvents sCopyes As AxPOWEREDITLib.AxPowerEdit
#End Region
#Region " windows form Designer"
#End Region

End Class
