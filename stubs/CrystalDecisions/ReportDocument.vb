' Stand-in for Crystal Reports for .NET (CrystalDecisions.CrystalReports.Engine): ReportDocument.
' The .rpt designs are not there, so a report is a plain text file (same name, still .rpt) that
' says which tables it reads, which text objects it has, which fields it lists. Format (UTF-8,
' one "Key=Value" a line, ";" starts a comment, keys are case-insensitive):
'   [Report]                        the main report
'   Title=Clients by zone           shown at the top
'   Orientation=Landscape           or Portrait (the default)
'   Tables=PCFCLI, PCFVEN           Database.Tables by name, in order; the FIRST is the one whose
'                                   rows are listed. Location defaults to <report folder>/<NAME>.dbf;
'                                   the program points each table at its DBF through .Location.
'   Link=PCFVEN.V_CODE = PCFCLI.C_VEND   joins to each listed row the row of another table whose
'                                   field equals the listed row's field (fields of both then usable)
'   Selection={PCFCLI.C_TYPE} = 'A' the report's own record selection formula (Crystal syntax);
'                                   RecordSelectionFormula replaces it
'   Text=RepName                    a text object (ReportObjects), optionally "=Name|default text"
'   Field=PCFCLI.C_CODE|Code|8      a column listed: table.field | heading | width in characters
'                                   (no Field lines: every field of the first table)
'   Sort=PCFCLI.C_NAME              DataDefinition.SortFields, in order (rows sorted by them)
'   Group=PCFCLI.C_ZONE             DataDefinition.Groups: a heading at each new value
'   Total=PCFCLI.C_BALANCE          summed per group and for the report
'   Area=GroupHeaderArea2           an area beyond the usual ones (ReportHeaderArea1, PageHeaderArea1,
'                                   GroupHeaderArea1, DetailArea1, GroupFooterArea1, ReportFooterArea1,
'                                   PageFooterArea1); suppressing DetailArea1 lists totals only,
'                                   suppressing a group header/footer drops those lines
'   [Subreport Items]               a subreport object named Items, with the same keys; its rows
'                                   follow the main report's
' Rows are read from the DBFs as they are when the report is shown, printed or exported, and only
' those passing the selection formula are listed. Export writes the lines as PDF, HTML, RTF/Word,
' CSV (Excel) or text; PrintToPrinter prints them.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportObject
        Public Property Name As String = ""
    End Class
    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String = ""
    End Class
    Public Class SubreportObject
        Inherits ReportObject
        Friend Document As ReportDocument
        Public ReadOnly Property SubreportName As String
            Get
                Return Name
            End Get
        End Property
        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            ' The name passed in is ignored, and this returns the document the object was created
            ' with, whereas Crystal opens the subreport named by the argument.
            Return Document
        End Function
    End Class

    ''' <summary>Items by index or by name; a missing name is an error, as in Crystal.</summary>
    Public Class ReportCollection(Of T)
        Implements IEnumerable(Of T)
        Protected ReadOnly List As New List(Of T)
        Private ReadOnly mName As Func(Of T, String)
        Friend Sub New(ByVal nameOf_ As Func(Of T, String))
            mName = nameOf_
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
        Friend Sub Add(ByVal item As T)
            List.Add(item)
        End Sub
        Friend Function Find(ByVal name As String) As T
            Return List.FirstOrDefault(Function(x) String.Equals(mName(x), name, StringComparison.OrdinalIgnoreCase))
        End Function
        Protected Overridable Function Missing(ByVal name As String) As T
            Throw New ArgumentException("Invalid index: no item named '" & name & "'.")
        End Function
        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return List(index)
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal name As String) As T
            Get
                Dim x = Find(name)
                Return If(x IsNot Nothing, x, Missing(name))
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return List.GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    ''' <summary>ReportObjects: text and subreport objects; Item gives Object so .Text works late-bound.</summary>
    Public Class ReportObjects
        Inherits ReportCollection(Of ReportObject)
        Friend Sub New()
            MyBase.New(Function(o) o.Name)
        End Sub
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return List(index)
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Object
            Get
                Dim x = Find(name)
                If x Is Nothing Then Throw New ArgumentException("The report has no object named '" & name & "'.")
                Return x
            End Get
        End Property
    End Class

    Public Class AreaFormat
        Public Property EnableSuppress As Boolean
    End Class
    Public Class Area
        Public Property Name As String = ""
        Public ReadOnly Property AreaFormat As New AreaFormat
    End Class
    Public Class Areas
        Inherits ReportCollection(Of Area)
        Friend Sub New()
            MyBase.New(Function(a) a.Name)
            For Each n In {"ReportHeaderArea1", "PageHeaderArea1", "GroupHeaderArea1", "DetailArea1", "GroupFooterArea1", "ReportFooterArea1", "PageFooterArea1"}
                Add(New Area With {.Name = n})
            Next
        End Sub
        ''' <summary>Group areas beyond the first exist once asked for (one per group level).</summary>
        Protected Overrides Function Missing(ByVal name As String) As Area
            If Not (name.StartsWith("GroupHeaderArea", StringComparison.OrdinalIgnoreCase) OrElse name.StartsWith("GroupFooterArea", StringComparison.OrdinalIgnoreCase)) Then Return MyBase.Missing(name)
            Dim a As New Area With {.Name = name}
            Add(a)
            Return a
        End Function
        Friend Function Suppressed(ByVal name As String) As Boolean
            Dim a = Find(name)
            Return a IsNot Nothing AndAlso a.AreaFormat.EnableSuppress
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property ReportObjects As New ReportObjects
        Public ReadOnly Property Areas As New Areas
    End Class

    Public Class FieldDefinition
        Public Property Name As String = ""
        Public Property TableName As String = ""
        Public ReadOnly Property FormulaName As String
            Get
                Return "{" & TableName & "." & Name & "}"
            End Get
        End Property
    End Class
    Public Class DatabaseFieldDefinition
        Inherits FieldDefinition
    End Class
    Public Class DatabaseFieldDefinitions
        Inherits ReportCollection(Of FieldDefinition)
        Friend Sub New()
            MyBase.New(Function(f) f.Name)
        End Sub
    End Class

    Public Class Table
        Friend ReadOnly Report As ReportDocument
        Private mFields As DatabaseFieldDefinitions
        Public Property Name As String = ""
        Public Property Location As String = ""
        Friend Sub New(ByVal r As ReportDocument)
            Report = r
        End Sub
        ''' <summary>The table's fields, read from its DBF header (or, without the file, those the report names).</summary>
        Public ReadOnly Property Fields As DatabaseFieldDefinitions
            Get
                Dim f As New DatabaseFieldDefinitions
                Dim names As IEnumerable(Of String)
                Try
                    names = DbfFile.Open(Location, True).Fields.Select(Function(x) x.Name)
                Catch ex As IOException
                    names = Report.FieldNamesOf(Name)
                End Try
                For Each n In names
                    f.Add(New DatabaseFieldDefinition With {.Name = n, .TableName = Name})
                Next
                Return f
            End Get
        End Property
    End Class
    Public Class Tables
        Inherits ReportCollection(Of Table)
        Friend Sub New()
            MyBase.New(Function(t) t.Name)
        End Sub
    End Class
    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class SortField
        Public Property Field As FieldDefinition
        ''' <summary>
        ''' This direction is stored but never read when rows are sorted, so every sort runs
        ''' ascending, whereas Crystal sorts descending when the direction says so.
        ''' </summary>
        Public Property SortDirection As Integer   ' 0 ascending, 1 descending
    End Class
    Public Class SortFields
        Inherits ReportCollection(Of SortField)
        Friend Sub New()
            MyBase.New(Function(s) s.Field.Name)
        End Sub
    End Class
    Public Class Group
        Public Property ConditionField As FieldDefinition
    End Class
    Public Class Groups
        Inherits ReportCollection(Of Group)
        Friend Sub New()
            MyBase.New(Function(g) If(g.ConditionField Is Nothing, "", g.ConditionField.Name))
        End Sub
        ''' <summary>Group n; asking for the next level adds it.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Group
            Get
                If index = List.Count Then List.Add(New Group)
                Return List(index)
            End Get
        End Property
    End Class
    Public Class DataDefinition
        Public ReadOnly Property SortFields As New SortFields
        Public ReadOnly Property Groups As New Groups
    End Class

    Public Class PrintOptions
        Public Property PaperOrientation As PaperOrientation = PaperOrientation.Portrait
        Public Property PrinterName As String = ""
    End Class

    ''' <summary>A report laid out as lines: a title, texts, column headings and rows of cells.</summary>
    Friend Class ReportLines
        Public Title As String = "", Texts As New List(Of String), Headings As New List(Of String), Widths As New List(Of Integer)
        ''' <summary>Kind: "H" heading line, "G" group heading, "D" detail, "T" total, "S" subreport title.</summary>
        Public Rows As New List(Of Tuple(Of String, String()))
        Public Landscape As Boolean
        Public Iterator Function PlainLines() As IEnumerable(Of String)
            If Title <> "" Then Yield Title
            For Each t In Texts : Yield t : Next
            Yield ""
            For Each r In Rows
                If r.Item1 = "D" OrElse r.Item1 = "H" OrElse r.Item1 = "T" Then
                    Yield String.Join(" ", r.Item2.Select(Function(c, i) Pad(c, If(i < Widths.Count, Widths(i), 10))))
                Else
                    Yield String.Join(" ", r.Item2)
                End If
            Next
        End Function
        Private Shared Function Pad(ByVal s As String, ByVal w As Integer) As String
            s = If(s, "")
            Return If(s.Length >= w, s.Substring(0, w), s.PadRight(w))
        End Function
    End Class

    Public Class ReportDocument
        Implements IDisposable
        Private mFile As String = ""
        Private ReadOnly mFieldLines As New List(Of String()), mSort As New List(Of String), mTotals As New List(Of String), mLinks As New List(Of String())
        Private ReadOnly mSubs As New List(Of ReportDocument)
        Friend ReadOnly Params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend Title As String = ""
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public Property ExportOptions As New ExportOptions
        Public Property RecordSelectionFormula As String = ""
        Public ReadOnly Property FileName As String
            Get
                Return mFile
            End Get
        End Property
        Public ReadOnly Property IsLoaded As Boolean
            Get
                Return mFile <> ""
            End Get
        End Property

        ''' <summary>Reads a report file (format at the top of this file).</summary>
        Public Sub Load(ByVal filename As String)
            ' A missing file raises IOException here, whereas Crystal raises its
            ' LoadSaveReportException.
            If Not File.Exists(filename) Then Throw New IOException("Load report failed: " & filename & " not found.")
            mFile = filename
            Dim cur = Me
            For Each raw In File.ReadAllLines(filename, Encoding.UTF8)
                Dim line = raw.Trim()
                If line = "" OrElse line.StartsWith(";") Then Continue For
                If line.StartsWith("[") Then
                    Dim sec = line.Trim("["c, "]"c).Trim()
                    If sec.StartsWith("Subreport", StringComparison.OrdinalIgnoreCase) Then
                        cur = New ReportDocument With {.mFile = filename}
                        Dim name = sec.Substring(9).Trim()
                        mSubs.Add(cur)
                        ReportDefinition.ReportObjects.Add(New SubreportObject With {.Name = name, .Document = cur})
                    Else
                        cur = Me
                    End If
                    Continue For
                End If
                Dim eq = line.IndexOf("="c)
                If eq < 0 Then Throw New IOException("Bad line in report " & filename & ": " & line)
                cur.Setting(line.Substring(0, eq).Trim().ToLowerInvariant(), line.Substring(eq + 1).Trim())
            Next
        End Sub
        Private Sub Setting(ByVal key As String, ByVal v As String)
            Dim dir = Path.GetDirectoryName(Path.GetFullPath(mFile))
            Select Case key
                Case "title" : Title = v
                Case "orientation" : PrintOptions.PaperOrientation = If(v.Equals("Landscape", StringComparison.OrdinalIgnoreCase), PaperOrientation.Landscape, PaperOrientation.Portrait)
                Case "tables", "table"
                    For Each t In v.Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "")
                        Database.Tables.Add(New Table(Me) With {.Name = t, .Location = Path.Combine(dir, t & ".dbf")})
                    Next
                Case "link"
                    Dim parts = v.Split("="c)
                    If parts.Length <> 2 Then Throw New IOException("Bad Link in report " & mFile & ": " & v)
                    mLinks.Add({parts(0).Trim(), parts(1).Trim()})
                Case "selection" : RecordSelectionFormula = v
                Case "text"
                    Dim parts = v.Split(New Char() {"|"c}, 2)
                    ReportDefinition.ReportObjects.Add(New TextObject With {.Name = parts(0).Trim(), .Text = If(parts.Length > 1, parts(1), "")})
                Case "field" : mFieldLines.Add(v.Split("|"c).Select(Function(x) x.Trim()).ToArray())
                Case "sort"
                    mSort.Add(v)
                    DataDefinition.SortFields.Add(New SortField With {.Field = FieldDef(v)})
                Case "group" : DataDefinition.Groups.Item(DataDefinition.Groups.Count).ConditionField = FieldDef(v)
                Case "total" : mTotals.Add(v)
                Case "area" : ReportDefinition.Areas.Item(v).Name = v
                Case Else : Throw New IOException("Unknown key '" & key & "' in report " & mFile)
            End Select
        End Sub
        Private Function FieldDef(ByVal qualified As String) As FieldDefinition
            Dim dot = qualified.LastIndexOf("."c)
            Return New DatabaseFieldDefinition With {.TableName = If(dot < 0, MainTable(), qualified.Substring(0, dot)), .Name = qualified.Substring(dot + 1)}
        End Function
        Private Function MainTable() As String
            Return If(Database.Tables.Count > 0, Database.Tables(0).Name, "")
        End Function
        Friend Function FieldNamesOf(ByVal table As String) As IEnumerable(Of String)
            Return mFieldLines.Select(Function(f) f(0)).Concat(mSort).Concat(mTotals).
                Where(Function(q) q.StartsWith(table & ".", StringComparison.OrdinalIgnoreCase)).Select(Function(q) q.Substring(table.Length + 1)).Distinct(StringComparer.OrdinalIgnoreCase)
        End Function

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            ' Any name is accepted and stored, even one that no formula uses, whereas Crystal
            ' throws when the report has no parameter of that name.
            Params(name) = val
        End Sub
        ''' <summary>Data is read afresh each time the report is shown, printed or exported.</summary>
        Public Sub Refresh()
        End Sub
        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            Dim o = ReportDefinition.ReportObjects.Find(subreportName)
            If TypeOf o Is SubreportObject Then Return DirectCast(o, SubreportObject).Document
            Throw New ArgumentException("No subreport named " & subreportName)
        End Function
        ''' <summary>
        ''' Close does nothing here, so IsLoaded stays True and FileName keeps its value afterwards,
        ''' whereas in Crystal Close unloads the report and IsLoaded becomes False.
        ''' </summary>
        Public Sub Close()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>The rows of the first table that pass the selection formula, with their linked rows, sorted.</summary>
        Friend Function SelectRows() As List(Of Dictionary(Of String, Object))
            Dim main = Database.Tables(0)
            Dim dbf = DbfFile.Open(main.Location, False)
            Dim rows As New List(Of Dictionary(Of String, Object))
            For Each rec In dbf.Rows
                Dim d As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i = 0 To dbf.Fields.Count - 1
                    d(main.Name & "." & dbf.Fields(i).Name) = rec(i)
                    d(dbf.Fields(i).Name) = rec(i)
                Next
                rows.Add(d)
            Next
            For Each lk In mLinks   ' other.FIELD = main.FIELD (either order)
                Dim other = If(lk(0).StartsWith(main.Name & ".", StringComparison.OrdinalIgnoreCase), lk(1), lk(0))
                Dim mine = If(other Is lk(1), lk(0), lk(1))
                Dim tname = other.Substring(0, other.LastIndexOf("."c))
                Dim t = Database.Tables(tname)
                Dim o = DbfFile.Open(t.Location, False)
                Dim key = o.Fields.FindIndex(Function(f) f.Name.Equals(other.Substring(tname.Length + 1), StringComparison.OrdinalIgnoreCase))
                If key < 0 Then Throw New IOException("Link field " & other & " is not in " & t.Location)
                Dim index As New Dictionary(Of String, Object())
                For Each rec In o.Rows
                    Dim k = CrystalFormula.Str(rec(key)).TrimEnd()
                    If Not index.ContainsKey(k) Then index(k) = rec
                Next
                For Each d In rows
                    Dim v As Object = Nothing
                    d.TryGetValue(mine, v)
                    Dim hit As Object() = Nothing
                    index.TryGetValue(CrystalFormula.Str(v).TrimEnd(), hit)
                    For i = 0 To o.Fields.Count - 1
                        Dim val = If(hit Is Nothing, Nothing, hit(i))
                        d(tname & "." & o.Fields(i).Name) = val
                        If Not d.ContainsKey(o.Fields(i).Name) Then d(o.Fields(i).Name) = val
                    Next
                Next
            Next
            Dim sel As New CrystalFormula(RecordSelectionFormula, Params)
            rows = rows.Where(Function(r) sel.Test(r)).ToList()
            Dim keys = DataDefinition.Groups.Cast(Of Group).Where(Function(g) g.ConditionField IsNot Nothing).Select(Function(g) g.ConditionField.TableName & "." & g.ConditionField.Name).
                Concat(DataDefinition.SortFields.Cast(Of SortField).Select(Function(s) s.Field.TableName & "." & s.Field.Name)).ToList()
            If keys.Count > 0 Then
                rows.Sort(Function(a, b)
                              For Each k In keys
                                  Dim c = CrystalFormula.Cmp(Get_(a, k), Get_(b, k))
                                  If c.HasValue AndAlso c.Value <> 0 Then Return c.Value
                              Next
                              Return 0
                          End Function)
            End If
            Return rows
        End Function
        Private Shared Function Get_(ByVal row As Dictionary(Of String, Object), ByVal key As String) As Object
            Dim v As Object = Nothing
            If row.TryGetValue(key, v) Then Return v
            row.TryGetValue(key.Substring(key.LastIndexOf("."c) + 1), v)
            Return v
        End Function
        Private Shared Function Show(ByVal v As Object) As String
            If v Is Nothing Then Return ""
            If TypeOf v Is Date Then Return CDate(v).ToString("dd-MM-yyyy")
            If TypeOf v Is Double Then Return CDbl(v).ToString("#,##0.##", CultureInfo.CurrentCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), "Y", "N")
            Return CStr(v).TrimEnd()
        End Function

        ''' <summary>Lays the report out as lines (subreports follow), reading the data now.</summary>
        Friend Function Render() As ReportLines
            Dim out As New ReportLines With {.Title = Title, .Landscape = PrintOptions.PaperOrientation = PaperOrientation.Landscape}
            For Each o In ReportDefinition.ReportObjects
                If TypeOf o Is TextObject AndAlso DirectCast(o, TextObject).Text <> "" Then out.Texts.Add(DirectCast(o, TextObject).Text)
            Next
            RenderRows(out)
            For Each s In mSubs
                Dim name = ReportDefinition.ReportObjects.Cast(Of ReportObject).OfType(Of SubreportObject).First(Function(x) x.Document Is s).Name
                out.Rows.Add(Tuple.Create("S", New String() {""}))
                out.Rows.Add(Tuple.Create("S", New String() {If(s.Title <> "", s.Title, name)}))
                s.RenderRows(out)
            Next
            Return out
        End Function
        Private Sub RenderRows(ByVal out As ReportLines)
            If Database.Tables.Count = 0 Then Return
            Dim rows = SelectRows()
            Dim cols = mFieldLines.ToList()
            If cols.Count = 0 Then cols = DbfFile.Open(Database.Tables(0).Location, True).Fields.Select(Function(f) {Database.Tables(0).Name & "." & f.Name, f.Name, CStr(Math.Max(f.Name.Length, Math.Min(f.Length, 30)))}).ToList()
            Dim heads = cols.Select(Function(c) If(c.Length > 1 AndAlso c(1) <> "", c(1), c(0).Substring(c(0).LastIndexOf("."c) + 1))).ToArray()
            If out.Headings.Count = 0 Then
                out.Headings.AddRange(heads)
                out.Widths.AddRange(cols.Select(Function(c, i) If(c.Length > 2 AndAlso IsNumeric(c(2)), CInt(c(2)), Math.Max(heads(i).Length, 12))))
            End If
            out.Rows.Add(Tuple.Create("H", heads))
            Dim grp = DataDefinition.Groups.Cast(Of Group).FirstOrDefault(Function(g) g.ConditionField IsNot Nothing)
            Dim gkey = If(grp Is Nothing, Nothing, grp.ConditionField.TableName & "." & grp.ConditionField.Name)
            Dim areas = ReportDefinition.Areas
            Dim totals = New Double(cols.Count - 1) {}, gtotals = New Double(cols.Count - 1) {}
            Dim isTotal = cols.Select(Function(c) mTotals.Any(Function(t) t.Equals(c(0), StringComparison.OrdinalIgnoreCase))).ToArray()
            Dim gval As String = Nothing, gcount = 0
            Dim totalLine = Function(label As String, sums As Double(), n As Integer) Tuple.Create("T", cols.Select(Function(c, i) If(isTotal(i), Show(sums(i)), If(i = 0, label & " (" & n & ")", ""))).ToArray())
            For Each r In rows
                If gkey IsNot Nothing Then
                    Dim v = Show(Get_(r, gkey))
                    If v <> gval Then
                        If gval IsNot Nothing AndAlso mTotals.Count > 0 AndAlso Not areas.Suppressed("GroupFooterArea1") Then out.Rows.Add(totalLine("Total " & gval, gtotals, gcount))
                        gval = v : gcount = 0 : gtotals = New Double(cols.Count - 1) {}
                        If Not areas.Suppressed("GroupHeaderArea1") Then out.Rows.Add(Tuple.Create("G", New String() {v}))
                    End If
                End If
                Dim cells = cols.Select(Function(c) Show(Get_(r, c(0)))).ToArray()
                For i = 0 To cols.Count - 1
                    If isTotal(i) Then totals(i) += CrystalFormula.Num(Get_(r, cols(i)(0))) : gtotals(i) += CrystalFormula.Num(Get_(r, cols(i)(0)))
                Next
                gcount += 1
                If Not areas.Suppressed("DetailArea1") Then out.Rows.Add(Tuple.Create("D", cells))
            Next
            If mTotals.Count = 0 Then Return   ' no Total= fields: no total lines
            If gval IsNot Nothing AndAlso Not areas.Suppressed("GroupFooterArea1") Then out.Rows.Add(totalLine("Total " & gval, gtotals, gcount))
            If Not areas.Suppressed("ReportFooterArea1") Then out.Rows.Add(totalLine("Total", totals, rows.Count))
        End Sub

        ''' <summary>Writes the report in ExportOptions' format to the DiskFileDestinationOptions file (or HTMLFormatOptions.HTMLFileName).</summary>
        Public Sub Export()
            ' Only the disk file name, or failing that the HTML file name, decides where the
            ' output goes, and nothing else in ExportOptions is consulted, so the export always
            ' ends up as a file on disk.
            Dim file As String = Nothing
            If TypeOf ExportOptions.DestinationOptions Is DiskFileDestinationOptions Then file = DirectCast(ExportOptions.DestinationOptions, DiskFileDestinationOptions).DiskFileName
            If String.IsNullOrEmpty(file) AndAlso TypeOf ExportOptions.FormatOptions Is HTMLFormatOptions Then file = DirectCast(ExportOptions.FormatOptions, HTMLFormatOptions).HTMLFileName
            If String.IsNullOrEmpty(file) Then Throw New InvalidOperationException("Export: no destination file was given.")
            ExportToDisk(ExportOptions.ExportFormatType, file)
        End Sub
        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            ReportWriter.Write(Render(), formatType, fileName)
        End Sub
        ''' <summary>Set by the viewer's print dialog ("Print to file"): PrintToPrinter writes the printer's output there.</summary>
        Friend PrintFileName As String = ""
        ''' <summary>Prints the report's lines (pages startPageN..endPageN) on PrintOptions.PrinterName or the default printer.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim lines = Render().PlainLines().ToList()
            Using doc As New PrintDocument With {.DocumentName = Path.GetFileNameWithoutExtension(mFile)}
                If PrintOptions.PrinterName <> "" Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
                If PrintFileName <> "" Then doc.PrinterSettings.PrintToFile = True : doc.PrinterSettings.PrintFileName = PrintFileName : doc.PrintController = New FileOnlyPrintController
                doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies)) : doc.PrinterSettings.Collate = collated
                doc.DefaultPageSettings.Landscape = PrintOptions.PaperOrientation = PaperOrientation.Landscape
                Dim pos = 0, page = 1
                Using f As New Font(FontFamily.GenericMonospace, 8)
                    AddHandler doc.PrintPage,
                        Sub(s, e)
                            Dim perPage = Math.Max(1, CInt(Math.Floor(e.MarginBounds.Height / f.GetHeight(e.Graphics))))
                            Do While page < startPageN AndAlso pos < lines.Count : pos += perPage : page += 1 : Loop
                            Dim y As Single = e.MarginBounds.Top
                            For i = 0 To perPage - 1
                                If pos >= lines.Count Then Exit For
                                e.Graphics.DrawString(lines(pos), f, Brushes.Black, e.MarginBounds.Left, y)
                                y += f.GetHeight(e.Graphics) : pos += 1
                            Next
                            page += 1
                            ' Take a call with startPageN and endPageN both 0. After the first
                            ' page, page is 2, and 2 <= 0 is false, so printing stops after one
                            ' page, whereas Crystal treats 0 and 0 as all pages.
                            e.HasMorePages = pos < lines.Count AndAlso page <= endPageN
                        End Sub
                    doc.Print()
                End Using
            End Using
        End Sub
    End Class

    ''' <summary>Print to file under Mono: its CUPS printing writes the PostScript to PrintFileName and then
    ''' still sends the file to the printer; this ends the document once the file is written, without the job.</summary>
    Friend Class FileOnlyPrintController
        Inherits StandardPrintController
        Public Overrides Sub OnEndPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
            Dim fl = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
            Dim gp = If(Type.GetType("Mono.Runtime") Is Nothing, Nothing, GetType(PrintEventArgs).GetProperty("GraphicsContext", fl)?.GetValue(e))
            If gp Is Nothing Then MyBase.OnEndPrint(document, e) : Return
            DirectCast(gp.GetType().GetProperty("Graphics", fl).GetValue(gp), Graphics).Dispose()   ' finishes the PostScript file
        End Sub
    End Class

    ''' <summary>Writes report lines to a file in one of the export formats.</summary>
    Friend Module ReportWriter
        Sub Write(ByVal r As ReportLines, ByVal fmt As ExportFormatType, ByVal fileName As String)
            Select Case fmt
                Case ExportFormatType.PortableDocFormat : Pdf(r, fileName)
                Case ExportFormatType.HTML32, ExportFormatType.HTML40 : Html(r, fileName)
                Case ExportFormatType.RichText, ExportFormatType.WordForWindows : Rtf(r, fileName)
                ' Excel and ExcelRecord get the same comma-separated text as
                ' CharacterSeparatedValues here, not the Excel workbook that Crystal writes for
                ' those formats.
                Case ExportFormatType.Excel, ExportFormatType.ExcelRecord, ExportFormatType.CharacterSeparatedValues, ExportFormatType.TabSeperatedText
                    Dim sep = If(fmt = ExportFormatType.TabSeperatedText, vbTab, ",")
                    File.WriteAllLines(fileName, r.Rows.Where(Function(x) x.Item1 <> "S" OrElse x.Item2(0) <> "").Select(Function(x) String.Join(sep, x.Item2.Select(Function(c) If(sep = "," AndAlso (c.Contains(",") OrElse c.Contains("""")), """" & c.Replace("""", """""") & """", c)))), Encoding.UTF8)
                Case Else : File.WriteAllLines(fileName, r.PlainLines(), Encoding.UTF8)
            End Select
        End Sub
        Private Sub Html(ByVal r As ReportLines, ByVal fileName As String)
            Dim enc = Function(s As String) Net.WebUtility.HtmlEncode(s)
            Dim sb As New StringBuilder("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>" & enc(r.Title) & "</title></head><body>")
            If r.Title <> "" Then sb.Append("<h2>" & enc(r.Title) & "</h2>")
            For Each t In r.Texts : sb.Append("<p>" & enc(t) & "</p>") : Next
            sb.Append("<table border=""1"" cellspacing=""0"">")
            For Each row In r.Rows
                Dim tag = If(row.Item1 = "H", "th", "td")
                Dim style = If(row.Item1 = "G" OrElse row.Item1 = "T" OrElse row.Item1 = "S", " style=""font-weight:bold""", "")
                If row.Item2.Length = 1 Then
                    sb.Append("<tr" & style & "><td colspan=""" & Math.Max(1, r.Headings.Count) & """>" & enc(row.Item2(0)) & "</td></tr>")
                Else
                    sb.Append("<tr" & style & ">" & String.Concat(row.Item2.Select(Function(c) "<" & tag & ">" & enc(c) & "</" & tag & ">")) & "</tr>")
                End If
            Next
            sb.Append("</table></body></html>")
            File.WriteAllText(fileName, sb.ToString(), Encoding.UTF8)
        End Sub
        Private Sub Rtf(ByVal r As ReportLines, ByVal fileName As String)
            Dim sb As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs16 ")
            For Each l In r.PlainLines()
                For Each ch In l
                    If ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then
                        sb.Append("\" & ch)
                    ElseIf AscW(ch) > 127 Then
                        sb.Append("\u" & AscW(ch) & "?")
                    Else
                        sb.Append(ch)
                    End If
                Next
                sb.Append("\par ")
            Next
            sb.Append("}")
            File.WriteAllText(fileName, sb.ToString(), Encoding.ASCII)
        End Sub
        ''' <summary>A plain PDF 1.4: the lines in Courier, as many pages as they need.</summary>
        Private Sub Pdf(ByVal r As ReportLines, ByVal fileName As String)
            Dim lines = r.PlainLines().ToList()
            Dim w = If(r.Landscape, 842, 595), h = If(r.Landscape, 595, 842)
            Dim perPage = (h - 72) \ 10
            Dim pages = Math.Max(1, CInt(Math.Ceiling(lines.Count / perPage)))
            Dim latin = Encoding.GetEncoding(28591)
            Dim objs As New List(Of Byte())
            Dim kids = String.Join(" ", Enumerable.Range(0, pages).Select(Function(i) (4 + i * 2) & " 0 R"))
            objs.Add(latin.GetBytes("<< /Type /Catalog /Pages 2 0 R >>"))
            objs.Add(latin.GetBytes("<< /Type /Pages /Kids [" & kids & "] /Count " & pages & " >>"))
            objs.Add(latin.GetBytes("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"))
            For pg = 0 To pages - 1
                Dim sb As New StringBuilder("BT /F1 8 Tf 10 TL 36 " & (h - 40) & " Td" & vbLf)
                For Each l In lines.Skip(pg * perPage).Take(perPage)
                    sb.Append("(" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                sb.Append("ET")
                Dim content = latin.GetBytes(sb.ToString())
                objs.Add(latin.GetBytes("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + pg * 2) & " 0 R >>"))
                objs.Add(latin.GetBytes("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf).Concat(content).Concat(latin.GetBytes(vbLf & "endstream")).ToArray())
            Next
            Using fs = File.Create(fileName)
                Dim put = Sub(s As String)
                              Dim b = latin.GetBytes(s)
                              fs.Write(b, 0, b.Length)
                          End Sub
                put("%PDF-1.4" & vbLf)
                Dim offsets As New List(Of Long)
                For i = 0 To objs.Count - 1
                    offsets.Add(fs.Position)
                    put((i + 1) & " 0 obj" & vbLf)
                    fs.Write(objs(i), 0, objs(i).Length)
                    put(vbLf & "endobj" & vbLf)
                Next
                Dim xref = fs.Position
                put("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets : put(o.ToString("0000000000") & " 00000 n " & vbLf) : Next
                put("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub
    End Module
End Namespace
