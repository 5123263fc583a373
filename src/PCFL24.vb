' Declares a Windows Forms dialog as a partial class, holding its controls and some private
' per-form state. The controls mix standard labels and a text box with Infragistics editors,
' buttons and labels, and with AxPowerEdit ActiveX editors. The constructor calls
' InitializeComponent, and Dispose releases the component container before passing to the base
' form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class handle these controls' events through Handles clauses,
    ''' and Friend scope exposes the controls to other code in the same assembly.
    ''' </summary>
    Friend WithEvents xxx As System.Windows.Forms.TextBox
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sLucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPack As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' These editors are ActiveX controls reached through interop wrapper classes, unlike the
    ''' managed controls above.
    ''' </summary>
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevista As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit

    ''' <summary>
    ''' Both tables are created along with the form, named "Products" and "Reels", and start with no
    ''' columns or rows.
    ''' </summary>
    Dim DT1 As New DataTable("Products")
    Dim DT2 As New DataTable("Reels")
    ''' <summary>
    ''' Typed as Object, so any member access on it is resolved late, at run time.
    ''' </summary>
    Dim mSelectedProduct As Object
    ''' <summary>
    ''' Until they are assigned, the Double fields read as 0, the Date fields as Date.MinValue and
    ''' the String fields as Nothing.
    ''' </summary>
    Dim xOriginalUnit As Double
    Dim mLinha As String
    Dim mEncDt As Date
    Dim mPrevDt As Date
    Dim mPlafond As Double
    Dim mPlafInt As Double
    Dim mPmc As Double
    Dim mEcovalorUnit As Double
    Dim mIvaTp As String

    ''' <summary>
    ''' Until InitializeComponent runs, every control field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, where managed objects must not be touched, and
        ' components may be Nothing if no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are released even when
        ' there is no container.
        MyBase.Dispose(disposing)
    End Sub
End Class
