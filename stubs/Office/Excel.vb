' Stand-in for Microsoft.Office.Interop.Excel (the Excel host program driven through COM).
' Only what the program calls: New ApplicationClass, .Visible, .WindowState, .Workbooks.Open(file),
' Workbook.Worksheets(n), and (for a GetObject(file) workbook) .Application.Visible and
' .Parent.Windows(1).Visible. Open really reads the file into sheets of cells: .xlsx (zip of
' SpreadsheetML), Excel 2003 XML Spreadsheet, an HTML table, or delimited text (tab, ; or ,).
' Visible = True shows the open workbooks in a window (one tab per sheet), as Excel would.
' Word is in Word.vb; Outlook and Microsoft.Vbe.Interop are only imported by the program, never called: not made.
Imports System.IO
Imports System.IO.Compression
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Office.Interop.Excel
    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum

    Public Class ApplicationClass
        Private mVisible As Boolean, mState As XlWindowState = XlWindowState.xlNormal
        Private mForm As Form
        Public ReadOnly Property Workbooks As Workbooks
        Public ReadOnly Property Windows As Windows
        Public Sub New()
            Workbooks = New Workbooks(Me)
            Windows = New Windows(Me)
        End Sub
        Public ReadOnly Property Application As ApplicationClass
            Get
                Return Me
            End Get
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value : ShowState()
            End Set
        End Property
        Public Property WindowState As XlWindowState
            Get
                Return mState
            End Get
            Set(ByVal value As XlWindowState)
                mState = value : ShowState()
            End Set
        End Property
        Public Sub Quit()
            If mForm IsNot Nothing Then mForm.Close()
            mForm = Nothing
        End Sub

        ''' <summary>Brings the window in line with Visible, WindowState and the open workbooks.</summary>
        Friend Sub ShowState()
            If Not mVisible Then
                If mForm IsNot Nothing Then mForm.Hide()
                Return
            End If
            If mForm Is Nothing OrElse mForm.IsDisposed Then
                mForm = New Form With {.Text = "Excel", .Width = 900, .Height = 600}
                mForm.Controls.Add(New TabControl With {.Dock = DockStyle.Fill})
            End If
            Dim tabs = CType(mForm.Controls(0), TabControl)
            tabs.TabPages.Clear()
            For Each wb In Workbooks.Items
                For Each ws In wb.Worksheets.Items
                    Dim page As New TabPage(Path.GetFileName(wb.FullName) & " - " & ws.Name)
                    Dim g As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
                    Dim cols = Math.Max(1, ws.Rows.Select(Function(r) r.Count).DefaultIfEmpty(0).Max())
                    For c = 0 To cols - 1
                        g.Columns.Add("C" & c, ColumnName(c + 1))
                    Next
                    For Each r In ws.Rows
                        g.Rows.Add(r.Cast(Of Object)().ToArray())
                    Next
                    page.Controls.Add(g)
                    tabs.TabPages.Add(page)
                Next
            Next
            mForm.Text = "Excel" & If(Workbooks.Count > 0, " - " & Path.GetFileName(Workbooks.Items.Last().FullName), "")
            mForm.WindowState = If(mState = XlWindowState.xlMaximized, FormWindowState.Maximized, If(mState = XlWindowState.xlMinimized, FormWindowState.Minimized, FormWindowState.Normal))
            mForm.Show()
        End Sub
        Friend Shared Function ColumnName(ByVal n As Integer) As String
            Dim s = ""
            Do While n > 0
                s = Chr(65 + (n - 1) Mod 26) & s : n = (n - 1) \ 26
            Loop
            Return s
        End Function
    End Class

    Public Class Window
        Private ReadOnly mApp As ApplicationClass
        Friend Sub New(ByVal app As ApplicationClass)
            mApp = app
        End Sub
        ''' <summary>The single window of the stand-in is the application's window.</summary>
        Public Property Visible As Boolean
            Get
                Return mApp.Visible
            End Get
            Set(ByVal value As Boolean)
                mApp.Visible = value
            End Set
        End Property
    End Class
    Public Class Windows
        Private ReadOnly mApp As ApplicationClass
        Friend Sub New(ByVal app As ApplicationClass)
            mApp = app
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Object) As Window
            Get
                ' Only index 1 is accepted, and only while a workbook is open; Excel's Windows
                ' collection is indexed across all open workbook windows.
                If mApp.Workbooks.Count = 0 OrElse CInt(index) <> 1 Then Throw New ArgumentOutOfRangeException("index")
                Return New Window(mApp)
            End Get
        End Property
    End Class

    Public Class Workbooks
        Private ReadOnly mApp As ApplicationClass
        Friend ReadOnly Items As New List(Of Workbook)
        Friend Sub New(ByVal app As ApplicationClass)
            mApp = app
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Object) As Workbook
            Get
                If TypeOf index Is String Then Return Items.First(Function(w) String.Equals(Path.GetFileName(w.FullName), index, StringComparison.OrdinalIgnoreCase))
                Return Items(CInt(index) - 1)
            End Get
        End Property
        ''' <summary>
        ''' Only the file name can be passed; Excel's other Open arguments, such as ReadOnly or
        ''' Password, are not provided.
        ''' </summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim wb As New Workbook(mApp, Path.GetFullPath(Filename))
            SheetReader.Read(wb)
            Items.Add(wb)
            If mApp.Visible Then mApp.ShowState()
            Return wb
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Application As ApplicationClass
        Public ReadOnly Property FullName As String
        Public ReadOnly Property Worksheets As New Sheets
        Friend Sub New(ByVal app As ApplicationClass, ByVal file As String)
            Application = app : FullName = file
        End Sub
        Public ReadOnly Property Parent As ApplicationClass
            Get
                Return Application
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return Path.GetFileName(FullName)
            End Get
        End Property
    End Class

    Public Class Sheets
        Friend ReadOnly Items As New List(Of Worksheet)
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        ''' <summary>1-based index or sheet name, as in Excel.</summary>
        Default Public ReadOnly Property Item(ByVal index As Object) As Worksheet
            Get
                If TypeOf index Is String Then Return Items.First(Function(s) String.Equals(s.Name, index, StringComparison.OrdinalIgnoreCase))
                Return Items(CInt(index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public Property Name As String
        ''' <summary>Cell texts by row, then column (0-based).</summary>
        Friend ReadOnly Rows As New List(Of List(Of String))
        Friend Sub SetCell(ByVal r As Integer, ByVal c As Integer, ByVal v As String)
            Do While Rows.Count <= r : Rows.Add(New List(Of String)) : Loop
            Dim row = Rows(r)
            Do While row.Count <= c : row.Add("") : Loop
            row(c) = v
        End Sub
    End Class

    ''' <summary>Reads a spreadsheet file into a workbook's sheets.</summary>
    Friend Module SheetReader
        Sub Read(ByVal wb As Workbook)
            Dim bytes = File.ReadAllBytes(wb.FullName)
            If bytes.Length >= 2 AndAlso bytes(0) = &H50 AndAlso bytes(1) = &H4B Then
                ReadXlsx(wb)
                Return
            End If
            ' Binary .xls workbooks throw here, while Excel's Workbooks.Open reads them.
            If bytes.Length >= 4 AndAlso bytes(0) = &HD0 AndAlso bytes(1) = &HCF Then Throw New IOException("Binary .xls (BIFF) files can't be read by this stand-in: " & wb.FullName)
            Dim text = File.ReadAllText(wb.FullName)
            Dim head = text.TrimStart().ToLowerInvariant()
            If head.StartsWith("<?xml") AndAlso text.Contains("urn:schemas-microsoft-com:office:spreadsheet") Then
                ReadXml2003(wb, XDocument.Parse(text))
            ElseIf head.Contains("<table") Then
                ReadHtml(wb, text)
            Else
                ReadDelimited(wb, text)
            End If
            If wb.Worksheets.Count = 0 Then wb.Worksheets.Items.Add(New Worksheet With {.Name = "Sheet1"})
        End Sub

        Private Function ColIndex(ByVal cellRef As String) As Integer
            Dim n = 0
            For Each ch In cellRef.ToUpperInvariant()
                If ch < "A"c OrElse ch > "Z"c Then Exit For
                n = n * 26 + (AscW(ch) - 64)
            Next
            Return n - 1
        End Function

        Private Sub ReadXlsx(ByVal wb As Workbook)
            Using z = ZipFile.OpenRead(wb.FullName)
                Dim load = Function(name As String) As XDocument
                               Dim e = z.GetEntry(name)
                               If e Is Nothing Then Return Nothing
                               Using s = e.Open()
                                   Return XDocument.Load(s)
                               End Using
                           End Function
                Dim strs As New List(Of String)
                Dim sst = load("xl/sharedStrings.xml")
                If sst IsNot Nothing Then
                    For Each si In sst.Root.Elements().Where(Function(x) x.Name.LocalName = "si")
                        strs.Add(String.Concat(si.Descendants().Where(Function(x) x.Name.LocalName = "t").Select(Function(x) x.Value)))
                    Next
                End If
                Dim book = load("xl/workbook.xml"), rels = load("xl/_rels/workbook.xml.rels")
                For Each sh In book.Descendants().Where(Function(x) x.Name.LocalName = "sheet")
                    Dim rid = sh.Attributes().First(Function(a) a.Name.LocalName = "id").Value
                    Dim target = rels.Root.Elements().First(Function(r) r.@Id = rid).@Target
                    Dim ws As New Worksheet With {.Name = sh.@name}
                    Dim doc = load(If(target.StartsWith("/"), target.Substring(1), "xl/" & target))
                    For Each row In doc.Descendants().Where(Function(x) x.Name.LocalName = "row")
                        Dim r = CInt(row.@r) - 1
                        For Each c In row.Elements().Where(Function(x) x.Name.LocalName = "c")
                            Dim v = c.Elements().FirstOrDefault(Function(x) x.Name.LocalName = "v")
                            Dim val As String
                            If c.@t = "s" Then
                                val = strs(CInt(v.Value))
                            ElseIf c.@t = "inlineStr" Then
                                val = String.Concat(c.Descendants().Where(Function(x) x.Name.LocalName = "t").Select(Function(x) x.Value))
                            Else
                                ' Numbers and dates keep their raw stored value text, so a date
                                ' shows as its serial number, where Excel would apply the cell's
                                ' number format.
                                val = If(v Is Nothing, "", v.Value)
                            End If
                            ws.SetCell(r, ColIndex(c.@r), val)
                        Next
                    Next
                    wb.Worksheets.Items.Add(ws)
                Next
            End Using
        End Sub

        Private Sub ReadXml2003(ByVal wb As Workbook, ByVal doc As XDocument)
            Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
            For Each wsx In doc.Root.Elements(ss + "Worksheet")
                Dim ws As New Worksheet With {.Name = CStr(wsx.Attribute(ss + "Name"))}
                Dim r = -1
                For Each row In wsx.Descendants(ss + "Row")
                    r = If(row.Attribute(ss + "Index") IsNot Nothing, CInt(row.Attribute(ss + "Index")) - 1, r + 1)
                    Dim c = -1
                    For Each cell In row.Elements(ss + "Cell")
                        c = If(cell.Attribute(ss + "Index") IsNot Nothing, CInt(cell.Attribute(ss + "Index")) - 1, c + 1)
                        Dim d = cell.Element(ss + "Data")
                        ws.SetCell(r, c, If(d Is Nothing, "", d.Value))
                    Next
                Next
                wb.Worksheets.Items.Add(ws)
            Next
        End Sub

        Private Sub ReadHtml(ByVal wb As Workbook, ByVal text As String)
            Dim n = 0
            For Each t As Match In Regex.Matches(text, "<table.*?</table>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                n += 1
                Dim ws As New Worksheet With {.Name = "Sheet" & n}
                Dim r = 0
                For Each tr As Match In Regex.Matches(t.Value, "<tr.*?</tr>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                    Dim c = 0
                    For Each td As Match In Regex.Matches(tr.Value, "<t[dh][^>]*>(.*?)</t[dh]>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                        ws.SetCell(r, c, Net.WebUtility.HtmlDecode(Regex.Replace(td.Groups(1).Value, "<[^>]+>", "")).Trim())
                        c += 1
                    Next
                    r += 1
                Next
                wb.Worksheets.Items.Add(ws)
            Next
        End Sub

        Private Sub ReadDelimited(ByVal wb As Workbook, ByVal text As String)
            Dim lines = text.Replace(vbCrLf, vbLf).Split(ChrW(10))
            Dim first = lines(0)
            Dim sep = If(first.Contains(vbTab), ControlChars.Tab, If(first.Contains(";"), ";"c, ","c))
            Dim ws As New Worksheet With {.Name = Path.GetFileNameWithoutExtension(wb.FullName)}
            For r = 0 To lines.Length - 1
                If r = lines.Length - 1 AndAlso lines(r) = "" Then Exit For
                Dim c = 0, cur = New Text.StringBuilder(), quoted = False, line = lines(r)
                For i = 0 To line.Length - 1
                    Dim ch = line(i)
                    If quoted Then
                        If ch = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                            cur.Append(ch) : i += 1
                        ElseIf ch = """"c Then
                            quoted = False
                        Else
                            cur.Append(ch)
                        End If
                    ElseIf ch = """"c Then
                        quoted = True
                    ElseIf ch = sep Then
                        ws.SetCell(r, c, cur.ToString()) : cur.Clear() : c += 1
                    Else
                        cur.Append(ch)
                    End If
                Next
                ws.SetCell(r, c, cur.ToString())
            Next
            wb.Worksheets.Items.Add(ws)
        End Sub
    End Module
End Namespace
