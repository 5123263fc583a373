Imports System.Globalization

''' <summary>
''' Calendar opened from every list's Utilities menu. It opens on today; clicking a day picks
''' it, shows it in full with its week number and its distance from today, and Copy puts it on
''' the clipboard in the short date format so it can be pasted into any date field.
''' SelectedDate holds the picked day after the form closes.
''' </summary>
Public Class PCFCLD

    Public Property SelectedDate As Date = Today

    Private Sub PCFCLD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Calendar1.TodayDate = Today
        Calendar1.SetDate(SelectedDate)
        xShowDate(SelectedDate)
    End Sub

    Private Sub xShowDate(ByVal d As Date)
        SelectedDate = d.Date
        lblDate.Text = Format(d, "dddd, d MMMM yyyy")
        Dim wk As Integer = CultureInfo.CurrentCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Monday)
        Dim n As Long = DateDiff(DateInterval.Day, Today, d.Date)
        Dim xRel As String
        If n = 0 Then
            xRel = "today"
        ElseIf n > 0 Then
            xRel = n & " day(s) from today"
        Else
            xRel = -n & " day(s) ago"
        End If
        lblInfo.Text = "Week " & wk & ", day " & d.DayOfYear & " of the year - " & xRel
    End Sub

    Private Sub Calendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles Calendar1.DateChanged
        xShowDate(e.Start)
    End Sub

    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        Calendar1.SetDate(Today)
        xShowDate(Today)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Try
            Clipboard.SetDataObject(SelectedDate.ToShortDateString(), True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, mSystemName)
        End Try
    End Sub

End Class
