' Declares a list form's controls (a C1FlexGrid, a tooltip and a context menu with nested item
' groups), plus form-level state fields, construction and disposal. Declaring the controls
' WithEvents lets handler methods attach through Handles clauses. The constructor calls
' InitializeComponent so the controls exist before anything else touches them.
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents ties Handles clauses to whatever instance this field holds, so assigning a new
    ''' grid moves those handlers to it.
    ''' </summary>
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents xiView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiEnc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiLast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiMem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiRecalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqCod As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqRef As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqRefGen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFindCod As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFindName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiDescobre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    Dim str As String
    Dim mAfterScroll As Boolean = False
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer
    Dim Filter As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, so it is checked first; when disposing is False (the
        ' finalizer path), managed members are not touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources are released either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
