Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    Private mAfterScroll As Boolean = False
    Private mFormLoaded As Boolean = False
    Private WithEvents ImageList2 As System.Windows.Forms.ImageList

    ''' <summary>
    ''' InitializeComponent must run before any control is used. Until then every WithEvents field
    ''' below is Nothing, and its Handles clauses are attached only when the field is assigned.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call. The finalizer path
        ' passes False and must not touch other managed objects, which may already be finalized.
        If disposing Then
            ' components stays Nothing when the designer created no component that needs the
            ' container, so the check prevents a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own window handle and controls are
        ' released even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
