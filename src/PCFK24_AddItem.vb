' Declares the fields of a Windows Forms form: Windows Forms labels, Infragistics grids, buttons,
' labels and a check editor, and ActiveX combo and edit boxes, plus two in-memory DataTables and
' private fields for per-instance state. The controls are WithEvents fields, so Handles clauses
' elsewhere in the partial class can attach to their events. The constructor calls
' InitializeComponent, and Dispose releases the component container.
Imports System.Data.SqlClient
Imports System.DateTime
Imports Infragistics.Win.UltraWinMaskedEdit
Imports ElteVan.Lists_Del
Imports Infragistics.Win.UltraWinGrid
Imports System.Math
Imports Rebex.Net
Imports Apollo.Provider
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are Friend, so other code in the same assembly can reach these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sLucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sPack As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPack As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ' Create a DataTable .
    Dim DT1 As New DataTable("Products")
    ''' <summary>
    ''' Field initializers run when the instance is constructed, before the constructor body, so
    ''' both tables exist before InitializeComponent runs; each starts with no columns.
    ''' </summary>
    Dim DT2 As New DataTable("Reels")

    Private mSelectedProduct As Object
    Private xOriginalUnit As Double

    ''' <summary>
    ''' Until assigned, these hold language defaults: Nothing for the strings, 0 for the Doubles and
    ''' Date.MinValue for mOrcDt.
    ''' </summary>
    Private mLinha As String
    Private mPrazoEnt As Double
    Private mOrcDt As Date
    Private mRecNo As Double
    Private mPmc As Double
    Private mEcovalorUnit As Double
    Private mIvaTp As String

    ''' <summary>
    ''' InitializeComponent runs first, so the WithEvents controls exist before any other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization; the Nothing check covers a form that never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose is called in both paths, so the form and its controls are released
        ' either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
