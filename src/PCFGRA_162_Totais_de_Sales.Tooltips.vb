' Drives hover feedback on the sales chart of this form. When the pointer rests on a data point,
' the tooltip text is taken from the form's xTips array at that point's index, and matching points
' are recolored. The points are treated as three consecutive equal groups: the hovered point and
' the points at the same position in the other two groups are painted in one highlight color. The
' group size depends on the form field mSerie, four points per group for "T" and twelve for "M".
' The three base colors come from mCor1, mCor2 and mCor3, so those fields and xTips must be set
' before the chart is hovered.
Imports Dundas.Charting.WinControl
Imports VFP.VisualFoxPro.XSQLServerDB
Imports VFP.VisualFoxPro
Imports System.Data.OleDb
Imports System
Imports VFPToolkitNET

Imports Microsoft.Vbe.Interop
Imports Microsoft.Win32
Imports Microsoft.Win32.RegistryKey
Imports Microsoft.Win32.Registry


Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs each time the chart asks for a tooltip, but only hits on data points do anything, so
    ''' hovering an axis, legend or empty area leaves both the text and the colors unchanged.
    ''' </summary>
    Private Sub Chart1_GetToolTipText(ByVal sender As Object, ByVal e As Dundas.Charting.WinControl.ToolTipEventArgs) Handles Chart1.GetToolTipText

        Dim i As Integer
        Dim xtip1, xColor As Object
        Select Case e.HitTestResult.ChartElementType
            Case Is = ChartElementType.DataPoint
                ' The hit point's zero-based index within the series selects both the tooltip
                ' entry and the highlight group, so xTips needs an entry for every point index
                ' that can be hovered.
                xtip1 = e.HitTestResult.PointIndex
                e.Text = xTips(xtip1)
                ' An alpha of 120 out of 255 makes the highlight partly transparent.
                XColor = System.Drawing.Color.FromArgb(120, 0, 155, 155)
                ' Any mSerie value other than "T" or "M" still gets the tooltip text but no
                ' recoloring.
                If mSerie = "T" Then
                    ' Every point is first restored to its group color, which clears the highlight
                    ' left by the previous hover; without this reset, earlier highlights would
                    ' accumulate. This branch expects the series to hold at least 12 points.
                    For i = 0 To 3
                        Chart1.Series("Sales").Points(i).Color = mCor1
                    Next
                    For i = 4 To 7
                        Chart1.Series("Sales").Points(i).Color = mCor2
                    Next
                    For i = 8 To 11
                        Chart1.Series("Sales").Points(i).Color = mCor3
                    Next
                    ' Picks the points that share the hovered index modulo 4; for example,
                    ' hovering point 5 highlights points 1, 5 and 9. An index above 11 matches no
                    ' branch, so only the reset above takes effect.
                    If xTip1 = 0 OR xTip1 = 4 OR xTip1 = 8 Then
                        Chart1.Series("Sales").Points(0).Color = xColor
                        Chart1.Series("Sales").Points(4).Color = xColor
                        Chart1.Series("Sales").Points(8).Color = xColor
                    ElseIf xTip1 = 1 OR xTip1 = 5 OR xTip1 = 9 Then
                        Chart1.Series("Sales").Points(1).Color = xColor
                        Chart1.Series("Sales").Points(5).Color = xColor
                        Chart1.Series("Sales").Points(9).Color = xColor
                    ElseIf xTip1 = 2 OR xTip1 = 6 OR xTip1 = 10 Then
                        Chart1.Series("Sales").Points(2).Color = xColor
                        Chart1.Series("Sales").Points(6).Color = xColor
                        Chart1.Series("Sales").Points(10).Color = xColor
                    ElseIf xTip1 = 3 OR xTip1 = 7 OR xTip1 = 11 Then
                        Chart1.Series("Sales").Points(3).Color = xColor
                        Chart1.Series("Sales").Points(7).Color = xColor
                        Chart1.Series("Sales").Points(11).Color = xColor
                    End If
                ElseIf mSerie = "M" Then
                    ' Same reset as in the "T" branch but with groups of twelve, so the series
                    ' must hold at least 36 points.
                    For i = 0 To 11
                        Chart1.Series("Sales").Points(i).Color = mCor1
                    Next
                    For i = 12 To 23
                        Chart1.Series("Sales").Points(i).Color = mCor2
                    Next
                    For i = 24 To 35
                        Chart1.Series("Sales").Points(i).Color = mCor3
                    Next
                    ' Here the match is the hovered index modulo 12; for example, hovering point
                    ' 26 gives 2, so points 2, 14 and 26 are highlighted.
                    If xTip1 = 0 OR xTip1 = 12 OR xTip1 = 24 Then
                        Chart1.Series("Sales").Points(0).Color = xColor
                        Chart1.Series("Sales").Points(12).Color = xColor
                        Chart1.Series("Sales").Points(24).Color = xColor
                    ElseIf xTip1 = 1 OR xTip1 = 13 OR xTip1 = 25 Then
                        Chart1.Series("Sales").Points(1).Color = xColor
                        Chart1.Series("Sales").Points(13).Color = xColor
                        Chart1.Series("Sales").Points(25).Color = xColor
                    ElseIf xTip1 = 2 OR xTip1 = 14 OR xTip1 = 26 Then
                        Chart1.Series("Sales").Points(2).Color = xColor
                        Chart1.Series("Sales").Points(14).Color = xColor
                        Chart1.Series("Sales").Points(26).Color = xColor
                    ElseIf xTip1 = 3 OR xTip1 = 15 OR xTip1 = 27 Then
                        Chart1.Series("Sales").Points(3).Color = xColor
                        Chart1.Series("Sales").Points(15).Color = xColor
                        Chart1.Series("Sales").Points(27).Color = xColor
                    ElseIf xTip1 = 4 OR xTip1 = 16 OR xTip1 = 28 Then
                        Chart1.Series("Sales").Points(4).Color = xColor
                        Chart1.Series("Sales").Points(16).Color = xColor
                        Chart1.Series("Sales").Points(28).Color = xColor
                    ElseIf xTip1 = 5 OR xTip1 = 17 OR xTip1 = 29 Then
                        Chart1.Series("Sales").Points(5).Color = xColor
                        Chart1.Series("Sales").Points(17).Color = xColor
                        Chart1.Series("Sales").Points(29).Color = xColor
                    ElseIf xTip1 = 6 OR xTip1 = 18 OR xTip1 = 30 Then
                        Chart1.Series("Sales").Points(6).Color = xColor
                        Chart1.Series("Sales").Points(18).Color = xColor
                        Chart1.Series("Sales").Points(30).Color = xColor
                    ElseIf xTip1 = 7 OR xTip1 = 19 OR xTip1 = 31 Then
                        Chart1.Series("Sales").Points(7).Color = xColor
                        Chart1.Series("Sales").Points(19).Color = xColor
                        Chart1.Series("Sales").Points(31).Color = xColor
                    ElseIf xTip1 = 8 OR xTip1 = 20 OR xTip1 = 32 Then
                        Chart1.Series("Sales").Points(8).Color = xColor
                        Chart1.Series("Sales").Points(20).Color = xColor
                        Chart1.Series("Sales").Points(32).Color = xColor
                    ElseIf xTip1 = 9 OR xTip1 = 21 OR xTip1 = 33 Then
                        Chart1.Series("Sales").Points(9).Color = xColor
                        Chart1.Series("Sales").Points(21).Color = xColor
                        Chart1.Series("Sales").Points(33).Color = xColor
                    ElseIf xTip1 = 10 OR xTip1 = 22 OR xTip1 = 34 Then
                        Chart1.Series("Sales").Points(10).Color = xColor
                        Chart1.Series("Sales").Points(22).Color = xColor
                        Chart1.Series("Sales").Points(34).Color = xColor
                    ElseIf xTip1 = 11 OR xTip1 = 23 OR xTip1 = 35 Then
                        Chart1.Series("Sales").Points(11).Color = xColor
                        Chart1.Series("Sales").Points(23).Color = xColor
                        Chart1.Series("Sales").Points(35).Color = xColor
                    End If
                End If
        End Select
    End Sub

    Private Sub sPopup_PropertyChanged(sender As Object, e As Infragistics.Win.PropertyChangedEventArgs) Handles sPopup.PropertyChanged

    End Sub
End Class
