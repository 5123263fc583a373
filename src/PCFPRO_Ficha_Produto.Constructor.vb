' Builds the product form's designer controls, keeps the scan-file and image-folder paths, and
' frees the designer's components when the form is disposed.
Imports VfpToolkit.Compatibility

Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    'Requerido pelo Windows Form Designer

    Private mScanFile As String = RobotNet.mTempFolder + "Temp.jpg"
    ''' <summary>
    ''' Plain concatenation adds no separator, so mPath1 must already end with one.
    ''' </summary>
    Private mImageDirectory As String = RobotNet.mPath1 + "PIMAGES"

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
