' Declares the controls, menu items and fields of a Windows Forms form built around a C1FlexGrid,
' and handles its construction and disposal. The constructor runs InitializeComponent, and Dispose
' releases the components container before the base Form cleans up.
Imports C1.Win.C1FlexGrid

Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m1View As System.Windows.Forms.MenuItem
    Friend WithEvents m1Add As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mod As System.Windows.Forms.MenuItem
    Friend WithEvents m1Del As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Tot As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mem As System.Windows.Forms.MenuItem
    Friend WithEvents m1Prod As System.Windows.Forms.MenuItem
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnHeader As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Context120 As System.Windows.Forms.ContextMenu
    Friend WithEvents m1Copy As System.Windows.Forms.MenuItem
    Friend WithEvents m1Serial As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents miLabel As System.Windows.Forms.MenuItem
    Friend WithEvents miLabelG As System.Windows.Forms.MenuItem
    Friend WithEvents miLabelP As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' Field initializers run before the constructor body, so this table already exists when
    ''' InitializeComponent runs.
    ''' </summary>
    Private DT1 As New DataTable("Products")

    ''' <summary>
    ''' Holds a Double and starts at 0.
    ''' </summary>
    Dim mRecNo As Double
    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Dim mLoadingGrid As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed objects are left
        ' alone; the Nothing check covers a form with no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base Form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
