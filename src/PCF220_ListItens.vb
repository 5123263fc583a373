' Defines the designer half of a partial Windows Forms window: it declares the controls the form
' shows, mixing standard labels with third-party edit boxes, combos, check box, labels, a panel
' and a button, plus private state fields. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before handing off to the base
' form.
Imports Infragistics.Win.UltraWinGrid
Imports C1.Win.C1FlexGrid
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' component container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True,
            ' and is skipped when it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the rest of the class attach to these controls through Handles
    ''' clauses once they are assigned.
    ''' </summary>
    Friend WithEvents sBonus As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sArm As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Hdr2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Hdr1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnitCom2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnitSem2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesconto2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqSemDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqComDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sUnitSem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sLiqSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnConfirm As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents sUnitSemDesconto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents sEncNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncLin As AxPOWEREDITLib.AxPowerEdit

    ''' <summary>
    ''' Both tables start empty, with only a name, when the form is constructed; columns have to be
    ''' added before rows can be loaded.
    ''' </summary>
    Dim DT3 As DataTable = New DataTable("Pending")
    Dim DT2 As DataTable = New DataTable("Products")
    Dim mRecNo As Double
    Dim mLoadingGrid As Boolean
    Dim mGridOrigem As String
    Dim mEncNum As String
    Dim mEncLin As String
    Dim mMovRec As Double
    Dim mIvaTp As String

    ''' <summary>
    ''' InitializeComponent must run first, so every WithEvents control exists and its handlers are
    ''' wired before any other code uses it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
