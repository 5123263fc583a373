' Declares a Windows Forms window whose fields hold a navigator bar with nine groups and four
' nodes, several menu items, a C1FlexGrid, an Infragistics status bar and scroll bar, two Boolean
' flags and a string. The constructor does nothing but call InitializeComponent. Dispose releases
' the shared components container only on an explicit dispose, then always passes control to the
' base Form.
Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run during construction, so both flags are False when the constructor
    ''' body starts.
    ''' </summary>
    Dim mAfterScroll As Boolean = False
    Dim mLoaded As Boolean = False

    ''' <summary>
    ''' Stays Nothing until some code assigns it, so readers must allow for Nothing.
    ''' </summary>
    Private mSoPorPagar As String

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive this control's events; Friend keeps it
    ''' visible across the assembly.
    ''' </summary>
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miSoPorPagar As System.Windows.Forms.MenuItem
    Friend WithEvents miSoAsPagas As System.Windows.Forms.MenuItem
    Friend WithEvents miMostraAll As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Can remain Nothing, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A False disposing means the call comes from finalization, when managed objects must not
        ' be touched.
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base Form releases its own resources even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDoc As System.Windows.Forms.MenuItem
    Friend WithEvents miFindFor As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents miMod As System.Windows.Forms.MenuItem
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar

End Class
