Imports VB = Microsoft.VisualBasic

Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Turns a clicked popup tool into one chart setting stored in a form field, then redraws the
    ''' chart. Each key changes at most one of mTemplate, mGraphType, mFrame, m3D, mSerie or mLabels
    ''' and leaves the rest as they were, so choices from separate clicks add up.
    ''' </summary>
    Private Sub sPopup_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles sPopup.ToolClick
        ' Keys must match the tool keys exactly, including the spaces in "Quarter Totals", "Show
        ' Values" and "Hide Values".
        Select Case e.Tool.Key
            ' The template keys each pick a different Sales file.
            Case "TR"
                ' Template values begin with a backslash.
                mTemplate = "\Sales1.xml"
            Case "BG"
                mTemplate = "\Sales3.xml"
            Case "AM"
                mTemplate = "\Sales4.xml"
            Case "AQ"
                mTemplate = "\Sales5.xml"
            Case "TB"
                mTemplate = "\Sales6.xml"
            Case "AZ"
                mTemplate = "\Sales7.xml"
            Case "TC"
                mTemplate = "\Sales8.xml"
            Case "CH"
                mTemplate = "\Sales9.xml"
            Case "EX"
                mTemplate = "\Sales10.xml"
            ' Chart type keys change only mGraphType, so the current template, frame and series
            ' stay in place.
            Case "gBarras"
                mGraphType = "Barras"
            Case "gCilindros"
                mGraphType = "Cylinder"
            Case "gLinhas"
                mGraphType = "Line"
            Case "gArea"
                mGraphType = "Area"
            Case "gCurve"
                mGraphType = "Curve"
            ' Frame style keys store the style name in mFrame.
            Case "gEmboss"
                mFrame = "Emboss"
            Case "gDestacado"
                mFrame = "Destacado"
            Case "gCavado"
                mFrame = "Cavado"
            Case "gArredondado"
                mFrame = "Arredondado"
            Case "gQuadrado"
                mFrame = "Quadrado"
            Case "gArredondadoInt"
                mFrame = "ArredondadoInt"
            ' The 2D and 3D keys only flip m3D; for example, choosing 3D and then gLinhas keeps
            ' m3D True.
            Case "2D"
                m3D = False
            Case "3D"
                m3D = True
            ' Series keys store the one-letter code M, T or A.
            Case "MonthTotals"
                mSerie = "M"
            Case "Quarter Totals"
                mSerie = "T"
            Case "YearTotals"
                mSerie = "A"
            ' The label keys set mLabels to True or False.
            Case "Show Values"
                mLabels = True
            Case "Hide Values"
                mLabels = False
        End Select
        ' Runs after every click, so a key not listed above still redraws with unchanged settings.
        xShowGraph()
    End Sub
End Class
