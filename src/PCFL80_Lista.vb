' Partial Windows Forms form class holding the designer-managed part of the form: the disposal
' override, the menu item and scroll bar fields, some private state fields, and the constructor.
' The constructor calls InitializeComponent, which creates the controls. Dispose then releases the
' designer's component container when the form is closed.
Imports Microsoft.Vbe
Imports Microsoft.Vbe.Interop
Imports Microsoft.Office.Interop.Excel
Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid
Imports Microsoft.Office.Interop
Imports ElteVan.PCF01Util
Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not when called from finalization.
        If disposing Then
            ' The container can be Nothing when the designer registered no components needing
            ' disposal.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form's cleanup runs on both paths, after the components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem80 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miAddStd As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintPos As System.Windows.Forms.MenuItem
    Friend WithEvents miAltCli As System.Windows.Forms.MenuItem
    Friend WithEvents miNotes As System.Windows.Forms.MenuItem
    Friend WithEvents miTot As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqNum As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqCli As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar


    ''' <summary>
    ''' Dim at class level declares a Private field.
    ''' </summary>
    Dim str As String
    Private mAfterScroll As Boolean = False
    Dim mSearchDate As String
    Dim mSearchClient As String
    ''' <summary>
    ''' In VB.NET both cb and db are typed Long by this single As clause.
    ''' </summary>
    Dim cb, db As Long
    Dim rc As Integer
    Dim mLoaded As Boolean = False

    Private mXX As Double = 0
    Private mIterations As Double = 0

    Private mFormLoaded As Boolean = False

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them, so the form's
    ''' controls exist only after this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

End Class
