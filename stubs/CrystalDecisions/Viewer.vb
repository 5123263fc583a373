' Stand-in for Crystal Reports for .NET, CrystalDecisions.Windows.Forms.CrystalReportViewer: shows
' the report given as ReportSource (a ReportDocument or a report file name): its title and text
' objects above, and below, in a grid, the rows its tables hold that pass the selection formula,
' with group headings and totals. Paging scrolls the grid a screenful at a time; Zoom scales the
' text; SearchForText finds the next cell holding the text; PrintReport prints and ExportReport
' saves (PDF, HTML, RTF, CSV, text) through the ReportDocument.
Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms
    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
        ParameterPanel = 2
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly mHead As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 40, .Padding = New Padding(4)}
        Private ReadOnly mGrid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .RowHeadersVisible = False, .ColumnHeadersVisible = False, .BackgroundColor = Color.White, .BorderStyle = BorderStyle.None,
            .SelectionMode = DataGridViewSelectionMode.CellSelect}
        Private mSource As Object, mZoom As Integer = 100, mWidths As New List(Of Integer)
        Public Property ActiveViewIndex As Integer = -1
        Public Property CachedPageNumberPerDoc As Integer = 10
        Public Property EnableDrillDown As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowLogo As Boolean = True
        Public Property ShowPageNavigateButtons As Boolean = True
        Public Property ShowParameterPanelButton As Boolean = True
        Public Property ShowPrintButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowTextSearchButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType = ToolPanelViewType.GroupTree

        Public Sub New()
            Controls.Add(mGrid)
            Controls.Add(mHead)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private ReadOnly Property Doc As ReportDocument
            Get
                If TypeOf mSource Is String Then
                    Dim d As New ReportDocument
                    d.Load(CStr(mSource))
                    mSource = d
                End If
                Return TryCast(mSource, ReportDocument)
            End Get
        End Property
        ''' <summary>A ReportDocument, or the file name of a report.</summary>
        Public Property ReportSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal v As Object)
                mSource = v : RefreshReport()
            End Set
        End Property
        ''' <summary>The record selection of the report shown.</summary>
        Public Property SelectionFormula As String
            Get
                Return If(Doc Is Nothing, "", Doc.RecordSelectionFormula)
            End Get
            Set(ByVal v As String)
                If Doc IsNot Nothing Then Doc.RecordSelectionFormula = v : RefreshReport()
            End Set
        End Property

        ''' <summary>Reads the data again and shows it; an error in the report is shown in place of it.</summary>
        Public Sub RefreshReport()
            mGrid.Rows.Clear() : mGrid.Columns.Clear()
            If Doc Is Nothing Then mHead.Text = "" : Return
            Dim r As ReportLines
            Try
                r = Doc.Render()
            Catch ex As Exception
                mHead.Text = "Error in report " & IO.Path.GetFileName(Doc.FileName) & ": " & ex.Message
                mHead.Height = 60
                Return
            End Try
            mHead.Text = String.Join(vbCrLf, {r.Title}.Concat(r.Texts).Where(Function(t) t <> ""))
            mHead.Height = Math.Max(24, (1 + r.Texts.Count) * (mHead.Font.Height + 2) + 8)
            Dim n = Math.Max(1, r.Headings.Count)
            For i = 0 To n - 1 : mGrid.Columns.Add("c" & i, "") : Next
            mWidths = r.Widths.Select(Function(w, i) Math.Max(w, r.Headings(i).Length)).ToList()
            For Each row In r.Rows
                Dim idx = mGrid.Rows.Add(row.Item2.Take(n).Cast(Of Object).ToArray())
                Dim st = mGrid.Rows(idx).DefaultCellStyle
                Select Case row.Item1
                    Case "H" : st.Font = New Font(mGrid.Font, FontStyle.Bold) : st.BackColor = Color.Gainsboro
                    Case "G", "S" : st.Font = New Font(mGrid.Font, FontStyle.Bold)
                    Case "T" : st.Font = New Font(mGrid.Font, FontStyle.Bold) : st.BackColor = Color.WhiteSmoke
                End Select
            Next
            Zoom(mZoom)
        End Sub

        ''' <summary>Zoom in percent; 1 (page width) and 2 (whole page) show the text at 100%.</summary>
        Public Sub Zoom(ByVal zoomLevel As Integer)
            mZoom = If(zoomLevel < 25, 100, zoomLevel)
            Dim f As New Font(FontFamily.GenericSansSerif, 8.25F * mZoom / 100)
            mGrid.DefaultCellStyle.Font = f
            For i = 0 To Math.Min(mWidths.Count, mGrid.ColumnCount) - 1   ' a report column's width is given in characters
                mGrid.Columns(i).Width = CInt(mWidths(i) * f.SizeInPoints * 0.9F) + 10
            Next
            mGrid.RowTemplate.Height = f.Height + 8   ' Mono leaves text out of rows barely taller than it
            For Each r As DataGridViewRow In mGrid.Rows
                r.Height = f.Height + 8
                If r.DefaultCellStyle.Font IsNot Nothing Then r.DefaultCellStyle.Font = New Font(f, FontStyle.Bold)
            Next
        End Sub

        Private Function PageRows() As Integer
            Return Math.Max(1, mGrid.DisplayedRowCount(False))
        End Function
        Private Sub GoRow(ByVal i As Integer)
            If mGrid.RowCount = 0 Then Return
            mGrid.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(i, mGrid.RowCount - 1))
        End Sub
        Public Sub ShowFirstPage()
            GoRow(0)
        End Sub
        Public Sub ShowLastPage()
            GoRow(mGrid.RowCount - PageRows())
        End Sub
        Public Sub ShowNextPage()
            If mGrid.RowCount > 0 Then GoRow(mGrid.FirstDisplayedScrollingRowIndex + PageRows())
        End Sub
        Public Sub ShowPreviousPage()
            If mGrid.RowCount > 0 Then GoRow(mGrid.FirstDisplayedScrollingRowIndex - PageRows())
        End Sub

        ''' <summary>Selects the next cell after the current one holding the text; False when there is none.</summary>
        Public Function SearchForText(ByVal text As String) As Boolean
            If String.IsNullOrEmpty(text) OrElse mGrid.RowCount = 0 Then Return False
            Dim start = If(mGrid.CurrentCell Is Nothing, -1, mGrid.CurrentCell.RowIndex * mGrid.ColumnCount + mGrid.CurrentCell.ColumnIndex)
            Dim total = mGrid.RowCount * mGrid.ColumnCount
            For k = 1 To total
                Dim pos = (start + k) Mod total
                Dim cell = mGrid.Rows(pos \ mGrid.ColumnCount).Cells(pos Mod mGrid.ColumnCount)
                If CStr(If(cell.Value, "")).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                    mGrid.CurrentCell = cell
                    Return True
                End If
            Next
            Return False
        End Function

        Public Sub PrintReport()
            If Doc Is Nothing Then Return
            Using d As New PrintDialog With {.AllowSomePages = True}
                d.PrinterSettings.FromPage = 1 : d.PrinterSettings.ToPage = 9999
                If d.ShowDialog() <> DialogResult.OK Then Return
                Doc.PrintOptions.PrinterName = d.PrinterSettings.PrinterName
                Doc.PrintFileName = ""
                If d.PrintToFile OrElse d.PrinterSettings.PrintToFile Then   ' "Print to file" (Mono ticks it in PrinterSettings only): the printer's output goes to a file named here
                    Using s As New SaveFileDialog With {.Title = "Print to File", .Filter = "PostScript (*.ps)|*.ps|All files (*.*)|*.*"}
                        If s.ShowDialog() <> DialogResult.OK Then Return
                        Doc.PrintFileName = s.FileName
                    End Using
                End If
                Try
                    Doc.PrintToPrinter(d.PrinterSettings.Copies, d.PrinterSettings.Collate, If(d.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages, d.PrinterSettings.FromPage, 1), If(d.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages, d.PrinterSettings.ToPage, 9999))
                Catch ex As Exception   ' no printer (Mono: InvalidPrinterException), as Crystal reports it
                    MessageBox.Show("The report was not printed: " & ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Try
            End Using
        End Sub
        Public Sub ExportReport()
            If Doc Is Nothing Then Return
            Using d As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf|HTML (*.htm)|*.htm|Rich Text (*.rtf)|*.rtf|CSV (*.csv)|*.csv|Text (*.txt)|*.txt"}
                If d.ShowDialog() <> DialogResult.OK Then Return
                Dim fmts = {ExportFormatType.PortableDocFormat, ExportFormatType.HTML40, ExportFormatType.RichText, ExportFormatType.CharacterSeparatedValues, ExportFormatType.Text}
                Doc.ExportToDisk(fmts(d.FilterIndex - 1), d.FileName)
            End Using
        End Sub
    End Class
End Namespace
