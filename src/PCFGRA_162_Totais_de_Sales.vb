' Holds the state of a Windows Forms window that shows a chart alongside grid, toolbar and editor
' controls. Instance fields keep three data tables, chart option defaults, month abbreviations,
' paired text and number arrays, year strings and integer layout values. Control references are
' declared WithEvents so their events can be handled. The class adds construction and disposal,
' and the window is built through InitializeComponent.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Compatibility
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid
Imports VFPToolkitNET
Imports System.Data.OleDb

Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each form instance creates its own three empty tables, each with a fixed table name.
    ''' </summary>
    Dim DataTable1 As New DataTable("Data1")
    Dim DataTable2 As New DataTable("Data2")
    Dim DataTable3 As New DataTable("Data3")


    Dim mCor1 As System.Drawing.Color
    Dim mCor2 As System.Drawing.Color
    Dim mCor3 As System.Drawing.Color


    ''' <summary>
    ''' Chart options start as strings and flags: 3D is on, while labels and legends are off until
    ''' something changes them.
    ''' </summary>
    Dim mGraphType As String = "Barras"
    Dim mFrame As String = "Quadrado"
    Dim mSerie As String = "M"
    Dim mTemplate As String = "\Sales1.xml"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = False
    Dim mPal As String = "Azul"
    ''' <summary>
    ''' The abbreviations are indexed 0 to 11.
    ''' </summary>
    Dim NomMeses() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    ''' <summary>
    ''' An upper bound of 35 gives each array 36 elements, so any index valid in xTips is also valid
    ''' in vTips.
    ''' </summary>
    Dim xTips(35) As String
    Dim vTips(35) As Double
    Dim mAnoA As String
    Dim mAnoB As String
    Dim mAnoC As String

    Private mouseDownPoint As New Point()
    Private origYAngle As Integer = 0
    Private origXAngle As Integer = 0

    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 616
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412

    Dim mMask As String
    Dim mCliCode As String

    Private components As System.ComponentModel.IContainer

    Friend WithEvents sTodos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCopy As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRetorna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents sProject As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Teste4_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents sPopup As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea

    ''' <summary>
    ''' Field initializers above run before this body, so the tables and defaults already exist when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Components are released only on an explicit dispose where the container exists; otherwise
    ''' only the base cleanup runs.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
