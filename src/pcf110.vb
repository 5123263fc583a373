' Declares part of a Windows Forms window: its labels, group box, six ActiveX edit controls and
' private state fields, with a constructor that builds the controls through InitializeComponent
' and a Dispose override that frees the component container before the base form cleans up.
Partial Public Class pcf110
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents lblCond As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods of this class handle these ActiveX controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents sEntregaAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaPostal As AxPOWEREDITLib.AxPowerEdit

    Private mStkActualiza As String
    Private mRegion As String
    Private mNivel As String
    Private mTransp As String
    Private mCarg As String
    Private mDecarg As String
    Private mLinha As String
    Private mNoContrib As Boolean
    ''' <summary>
    ''' Declared without a type, so this field is an Object holding a boxed False rather than a
    ''' Boolean.
    ''' </summary>
    Dim mLoaded = False

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent runs, so it comes first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing, so it is checked first; when disposing is False only the base
        ' class cleans up.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
