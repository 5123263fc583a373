' Stand-in for ComponentOne C1SuperTooltip (C1.Win.C1SuperTooltip): a WinForms ToolTip. The
' tooltip texts are HTML in C1; the stand-in shows them as plain text (tags dropped, <br> and
' </p> as line breaks). Images, Font and RoundedCorners are kept as set.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace C1.Win.C1SuperTooltip

    Public Class ImageEntry
        Public Property Name As String
        Public Property Image As Image
        Public Sub New(ByVal name As String, ByVal image As Image)
            Me.Name = name : Me.Image = image
        End Sub
    End Class

    Public Class C1SuperTooltip
        Inherits ToolTip
        Public ReadOnly Property Images As New List(Of ImageEntry)
        Public Property Font As Font
        Public Property RoundedCorners As Boolean

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public Shadows Sub SetToolTip(ByVal ctl As Control, ByVal html As String)
            Dim t = Regex.Replace(If(html, ""), "<\s*(br|/p|/div|/tr)\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            t = Regex.Replace(t, "<[^>]*>", "")
            t = System.Net.WebUtility.HtmlDecode(t).Trim()
            MyBase.SetToolTip(ctl, t)
        End Sub
    End Class

End Namespace
