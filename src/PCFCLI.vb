' Declares part of a Windows Forms form: a tooltip, a C1FlexGrid grid and a context menu strip
' with many menu items, all declared WithEvents so Handles clauses can bind to their events. It
' also holds a few module-level working fields. The constructor builds the controls through
' InitializeComponent, and Dispose releases the shared components container.
Imports System.Data.SqlTypes
Imports PureComponents
Imports AxPOWEREDITLib
Imports AxPOWERLISTLib
Imports AxPOWERCOMBOLib
Partial Public Class PCFCLI
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The C1FlexGrid grid control, declared WithEvents so its events can be handled.
    ''' </summary>
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mxAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxEnc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxGenerica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxLocais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxMem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxTot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxDesct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxCRM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqName As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Working fields shared across the class; mAfterScroll starts as False.
    ''' </summary>
    Dim str As String
    Dim mAfterScroll As Boolean = False
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields hold controls before anything
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Formulário substituir o dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing, so it is checked first. It is released only on an explicit
        ' dispose, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when the container is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
