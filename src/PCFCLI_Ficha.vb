' Declares a Windows form with three toolbar-style buttons and a status string; the constructor
' builds its controls and Dispose releases them along with the base form.
Imports System.Security.Permissions
Imports System.Resources
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Excel

Partial Public Class PCFCLI_Ficha
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton

    Private mCliStatus As String

    ''' <summary>
    ''' Controls must be created here before any handler can reach them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components stays Nothing when no component needing disposal was added, so it is checked
        ' first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs for both disposing values, so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
