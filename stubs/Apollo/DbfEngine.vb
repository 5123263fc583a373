' Stand-in for the Apollo table engine (also used by the CodeBase stand-in): the data layer.
' Reads and writes real FoxPro/dBase DBF files (header, field descriptors, records, 0x1A end mark;
' field types C, N, F, D, L, M, I; memo text in a FoxPro .FPT file). Tables are shared by every
' work area that opens the same file and every change is written through to disk at once.
' Index tags: each tag's name, key expression, order and FOR condition are kept as plain text in
' the table's index file (<table>.CDX, this stand-in's own format); keys are built in memory when
' the table opens and kept current on every write. One small xBase expression evaluator serves
' keys, filters, queries and locate.
Imports System.IO
Imports System.Text
Imports System.Globalization

Namespace ApolloEngine

    ''' Settings shared by both engines, and conversions.
    Friend Module XSettings
        Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Public DateFormat As Integer = 0        ' 0 American, 1 ANSI, 2 British, 3 French, 4 German, 5 Italian, 6 Spanish
        Public Century As Boolean = False
        Public SoftSeek As Boolean = False

        Sub Warn(msg As String)
            Console.Error.WriteLine("[table engine stand-in] " & msg)
        End Sub

        Function DatePattern(withCentury As Boolean) As String
            Dim p As String
            Select Case DateFormat
                Case 1 : p = "yy.MM.dd"
                Case 2, 3 : p = "dd/MM/yy"
                Case 4 : p = "dd.MM.yy"
                Case 5, 6 : p = "dd-MM-yy"
                Case Else : p = "MM/dd/yy"
            End Select
            Return If(withCentury, p.Replace("yy", "yyyy"), p)
        End Function

        Function FormatDate(d As Date) As String
            Dim p = DatePattern(Century)
            If d = Date.MinValue Then
                Dim b As New StringBuilder()
                For Each c In p : b.Append(If(Char.IsLetter(c), " "c, c)) : Next
                Return b.ToString()
            End If
            Return d.ToString(p, Inv)
        End Function

        ''' A date from text: yyyyMMdd, the set date format (either century), else the culture's
        ''' own form. Blank or unreadable text gives Date.MinValue (a blank date).
        Function ParseDate(s As String) As Date
            If s Is Nothing Then Return Date.MinValue
            s = s.Trim()
            Dim sp = s.IndexOf(" "c)
            If sp > 0 AndAlso s.IndexOf(":"c) > sp Then s = s.Substring(0, sp)
            If s.Trim(" "c, "/"c, "."c, "-"c) = "" Then Return Date.MinValue
            Dim d As Date
            If s.Length = 8 AndAlso Date.TryParseExact(s, "yyyyMMdd", Inv, DateTimeStyles.None, d) Then Return d
            Dim p = DatePattern(True).Replace("dd", "d").Replace("MM", "M")
            If Date.TryParseExact(s, {p, p.Replace("yyyy", "yy")}, Inv, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d.Date
            If Date.TryParse(s, Inv, DateTimeStyles.None, d) Then Return d.Date
            Return Date.MinValue
        End Function

        Function ToDate(v As Object) As Date
            If TypeOf v Is Date Then Return CDate(v).Date
            If v Is Nothing OrElse IsDBNull(v) Then Return Date.MinValue
            Return ParseDate(v.ToString())
        End Function

        Function ToNum(v As Object) As Double
            If v Is Nothing OrElse IsDBNull(v) Then Return 0
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is Date Then Return 0
            If Not TypeOf v Is String AndAlso Not TypeOf v Is Char Then Return Convert.ToDouble(v, Inv)
            Dim s = v.ToString().Replace(" ", "")
            If s.Contains(",") AndAlso Not s.Contains(".") Then s = s.Replace(",", ".") Else s = s.Replace(",", "")
            Dim d As Double
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
            Return Val(s)
        End Function

        Function ToBool(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If TypeOf v Is String OrElse TypeOf v Is Char Then
                Dim s = v.ToString().Trim().ToUpperInvariant()
                Return s <> "" AndAlso ("TY1".IndexOf(s(0)) >= 0 OrElse s = "-1" OrElse s = ".T.")
            End If
            Return ToNum(v) <> 0
        End Function

        Function ToStr(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If TypeOf v Is Date Then Return FormatDate(CDate(v))
            Return CStr(v)
        End Function

        ''' A number right-aligned in len characters with dec decimals (fewer if it would not fit,
        ''' asterisks if even the whole part does not).
        Function FormatNum(d As Double, len As Integer, dec As Integer) As String
            For k = Math.Max(dec, 0) To 0 Step -1
                Dim s = Math.Round(d, k, MidpointRounding.AwayFromZero).ToString("F" & k, Inv)
                If s.Length <= len Then Return s.PadLeft(len)
            Next
            Return New String("*"c, len)
        End Function

        Function Dtos(d As Date) As String
            Return If(d = Date.MinValue, "        ", d.ToString("yyyyMMdd", Inv))
        End Function

        ''' A key from any expression value; numbers get a form that sorts as text.
        Function KeyText(v As Object) As String
            If TypeOf v Is String Then Return CStr(v)
            If TypeOf v Is Date Then Return Dtos(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), "T", "F")
            Dim d = ToNum(v)
            If d >= 0 Then Return "1" & d.ToString("000000000000.0000", Inv)
            Return "0" & (1000000000000.0 + d).ToString("000000000000.0000", Inv)
        End Function

        ' ---- file names: a backslash is an ordinary character; the name is matched case-insensitively
        ' within its folder when the exact name is missing.
        Function FolderOf(p As String) As String
            Dim i = p.LastIndexOf("/"c)
            Return If(i < 0, "", p.Substring(0, i + 1))
        End Function

        Function ExtOf(p As String) As String
            Dim n = p.Substring(FolderOf(p).Length)
            Dim i = n.LastIndexOf("."c)
            Return If(i < 0, "", n.Substring(i))
        End Function

        Function FindFile(p As String) As String
            If String.IsNullOrEmpty(p) Then Return Nothing
            If File.Exists(p) Then Return p
            Dim dir = FolderOf(p), name = p.Substring(dir.Length)
            Dim d = If(dir = "", ".", dir)
            If name = "" OrElse Not Directory.Exists(d) Then Return Nothing
            For Each f In Directory.GetFiles(d)
                Dim fn = f.Substring(f.LastIndexOf("/"c) + 1)
                If String.Equals(fn, name, StringComparison.OrdinalIgnoreCase) Then Return dir & fn
            Next
            Return Nothing
        End Function

        ''' A table named with or without its .dbf extension.
        Function FindTable(p As String) As String
            If String.IsNullOrEmpty(p) Then Return Nothing
            p = p.TrimEnd()
            If ExtOf(p) = "" Then
                Dim f = FindFile(p & ".dbf")
                If f IsNot Nothing Then Return f
            End If
            Return FindFile(p)
        End Function

        ''' The memo or index file beside a table (existing one in any case, else the extension's
        ''' case following the table's).
        Function Companion(tablePath As String, ext As String) As String
            Dim e = ExtOf(tablePath)
            Dim b = tablePath.Substring(0, tablePath.Length - e.Length)
            If e <> "" AndAlso e = e.ToLowerInvariant() Then ext = ext.ToLowerInvariant()
            Return If(FindFile(b & ext), b & ext)
        End Function

        Function FullName(p As String) As String
            Return If(p.StartsWith("/"), p, Directory.GetCurrentDirectory() & "/" & p)
        End Function
    End Module

    Friend Class DbfField
        Public Name As String
        Public Type As Char
        Public Offset, Len, Dec As Integer
        Public Function Copy() As DbfField
            Return New DbfField With {.Name = Name, .Type = Type, .Len = Len, .Dec = Dec}
        End Function
    End Class

    Friend Class TagDef
        Public Name, Expr, Cond, FileName As String
        Public Descending, IsNum As Boolean
        Public KeyX, CondX As XNode
        Public Keys As New List(Of String)       ' key of record i+1; Nothing = left out by the FOR condition
        Public Sorted As New List(Of Integer)    ' record numbers in key order
        Public KeyLen As Integer
        Public Fields As New HashSet(Of Integer)

        ''' Key order, records of equal keys by number; descending is the exact reverse (as
        ''' sx_IndexFlip leaves the list), so the position of a record is found again.
        Public Function Cmp(a As Integer, b As Integer) As Integer
            Dim c = String.CompareOrdinal(Keys(a - 1), Keys(b - 1))
            If c = 0 Then c = a.CompareTo(b)
            Return If(Descending, -c, c)
        End Function

        Public Function PosOf(rec As Integer) As Integer
            If rec < 1 OrElse rec > Keys.Count OrElse Keys(rec - 1) Is Nothing Then Return -1
            Dim lo = 0, hi = Sorted.Count - 1
            While lo <= hi
                Dim m = (lo + hi) \ 2
                Dim c = Cmp(Sorted(m), rec)
                If c = 0 Then Return m
                If c < 0 Then lo = m + 1 Else hi = m - 1
            End While
            Return -1
        End Function

        Public Sub Insert(rec As Integer)
            Dim k = Keys(rec - 1)
            If k Is Nothing Then Return
            Dim lo = 0, hi = Sorted.Count
            While lo < hi
                Dim m = (lo + hi) \ 2
                If Cmp(Sorted(m), rec) < 0 Then lo = m + 1 Else hi = m
            End While
            Sorted.Insert(lo, rec)
            KeyLen = Math.Max(KeyLen, k.Length)
        End Sub

        ''' First position whose key, cut to the length of s, does not come before s.
        Public Function LowerBound(s As String) As Integer
            Dim lo = 0, hi = Sorted.Count
            While lo < hi
                Dim m = (lo + hi) \ 2
                Dim c = String.CompareOrdinal(KeyPrefix(Keys(Sorted(m) - 1), s.Length), s)
                If Descending Then c = -c
                If c < 0 Then lo = m + 1 Else hi = m
            End While
            Return lo
        End Function

        Public Shared Function KeyPrefix(k As String, n As Integer) As String
            Return If(k.Length >= n, k.Substring(0, n), k.PadRight(n))
        End Function
    End Class

    Friend Class DbfTable
        Public Shared ReadOnly Enc As Encoding = Encoding.GetEncoding(28591)
        Public Const TagMagic As String = "XBASE-STANDIN-TAGS 1"
        Private Shared ReadOnly OpenTables As New Dictionary(Of String, DbfTable)

        Public Path, MemoPath, IndexPath As String
        Public Fields As New List(Of DbfField)
        Private ReadOnly FieldMap As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Public HeaderLen, RecLen As Integer
        Public Recs As New List(Of Byte())
        Public Tags As New List(Of TagDef)
        Private Fs, Mfs As FileStream
        Private RefCount As Integer
        Private MemoBlock As Integer = 64
        Private BlankRec As Byte()

        ' ---------- opening, sharing, creating
        Public Shared Function Acquire(p As String) As DbfTable
            Dim f = FindTable(p)
            If f Is Nothing Then Return Nothing
            Dim key = FullName(f)
            Dim t As DbfTable = Nothing
            If Not OpenTables.TryGetValue(key, t) Then
                t = New DbfTable()
                t.Load(f)
                OpenTables(key) = t
            End If
            t.RefCount += 1
            Return t
        End Function

        Public Sub Release()
            RefCount -= 1
            If RefCount > 0 Then Return
            Fs.Dispose()
            If Mfs IsNot Nothing Then Mfs.Dispose()
            Dim cur As DbfTable = Nothing
            If OpenTables.TryGetValue(FullName(Path), cur) AndAlso cur Is Me Then OpenTables.Remove(FullName(Path))
        End Sub

        Private Shared Function OpenStream(f As String, mode As FileMode) As FileStream
            Try
                Return New FileStream(f, mode, FileAccess.ReadWrite, FileShare.ReadWrite Or FileShare.Delete)
            Catch ex As UnauthorizedAccessException
                Return New FileStream(f, mode, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete)
            End Try
        End Function

        Private Shared Sub ReadAt(s As FileStream, pos As Long, buf As Byte())
            s.Position = pos
            Dim n = 0
            While n < buf.Length
                Dim k = s.Read(buf, n, buf.Length - n)
                If k <= 0 Then Exit While
                n += k
            End While
        End Sub

        Private Sub AddField(fd As DbfField)
            Fields.Add(fd)
            If Not FieldMap.ContainsKey(fd.Name) Then FieldMap(fd.Name) = Fields.Count - 1
        End Sub

        Private Sub Load(f As String)
            Path = f
            Fs = OpenStream(f, FileMode.Open)
            Dim h(31) As Byte
            ReadAt(Fs, 0, h)
            Dim n = BitConverter.ToInt32(h, 4)
            HeaderLen = BitConverter.ToUInt16(h, 8)
            RecLen = Math.Max(1, CInt(BitConverter.ToUInt16(h, 10)))
            Dim hd(Math.Max(HeaderLen, 32) - 1) As Byte
            ReadAt(Fs, 0, hd)
            Dim off = 1, pos = 32
            While pos + 32 <= HeaderLen AndAlso hd(pos) <> &HD
                Dim fd As New DbfField With {.Name = Enc.GetString(hd, pos, 11).Split(ChrW(0))(0).Trim(),
                    .Type = Char.ToUpperInvariant(ChrW(hd(pos + 11))), .Len = hd(pos + 16), .Dec = hd(pos + 17)}
                If fd.Type = "C"c AndAlso fd.Dec > 0 Then fd.Len += fd.Dec * 256 : fd.Dec = 0
                fd.Offset = off : off += fd.Len
                AddField(fd)
                pos += 32
            End While
            n = CInt(Math.Max(0, Math.Min(CLng(n), (Fs.Length - HeaderLen) \ RecLen)))
            Dim all(n * RecLen - 1) As Byte
            ReadAt(Fs, HeaderLen, all)
            For i = 0 To n - 1
                Dim r(RecLen - 1) As Byte
                Buffer.BlockCopy(all, i * RecLen, r, 0, RecLen)
                Recs.Add(r)
            Next
            BlankRec = MakeBlank()
            If Fields.Exists(Function(x) x.Type = "M"c) Then
                MemoPath = Companion(f, ".FPT")
                If File.Exists(MemoPath) Then
                    Mfs = OpenStream(MemoPath, FileMode.Open)
                    Dim mh(7) As Byte
                    ReadAt(Mfs, 0, mh)
                    If mh(6) * 256 + mh(7) > 0 Then MemoBlock = mh(6) * 256 + mh(7)
                Else
                    Mfs = OpenStream(MemoPath, FileMode.Create)
                    WriteMemoHeader(512 \ MemoBlock)
                End If
            End If
            IndexPath = Companion(f, ".CDX")
            LoadTags()
        End Sub

        ''' Writes a new empty table (and memo file); returns the file name written. A table of that
        ''' name still open elsewhere is left to its areas and no longer shared.
        Public Shared Function Create(p As String, flds As List(Of DbfField)) As String
            p = p.Trim()
            If ExtOf(p) = "" Then p &= ".dbf"
            p = If(FindFile(p), p)
            OpenTables.Remove(FullName(p))
            Dim off = 1, memo = False
            For Each f In flds
                f.Name = Left(f.Name.Trim().ToUpperInvariant(), 10)
                Select Case f.Type
                    Case "D"c : f.Len = 8 : f.Dec = 0
                    Case "L"c : f.Len = 1 : f.Dec = 0
                    Case "M"c : f.Len = 10 : f.Dec = 0 : memo = True
                    Case "I"c : f.Len = 4 : f.Dec = 0
                    Case "N"c, "F"c
                    Case Else : f.Dec = 0
                End Select
                f.Offset = off : off += f.Len
            Next
            Dim hl = 32 + 32 * flds.Count + 1
            Using ms As New MemoryStream()
                Dim h(31) As Byte
                h(0) = If(memo, CByte(&HF5), CByte(3))
                h(1) = CByte(Today.Year Mod 100) : h(2) = CByte(Today.Month) : h(3) = CByte(Today.Day)
                BitConverter.GetBytes(CUShort(hl)).CopyTo(h, 8)
                BitConverter.GetBytes(CUShort(off)).CopyTo(h, 10)
                h(29) = 3
                ms.Write(h, 0, 32)
                For Each f In flds
                    Dim d(31) As Byte
                    Enc.GetBytes(f.Name).CopyTo(d, 0)
                    d(11) = CByte(AscW(f.Type))
                    BitConverter.GetBytes(f.Offset).CopyTo(d, 12)
                    d(16) = CByte(f.Len Mod 256)
                    d(17) = CByte(If(f.Type = "C"c, f.Len \ 256, f.Dec))
                    ms.Write(d, 0, 32)
                Next
                ms.WriteByte(&HD) : ms.WriteByte(&H1A)
                File.WriteAllBytes(p, ms.ToArray())
            End Using
            If memo Then
                Dim mh(511) As Byte
                mh(3) = 8 : mh(7) = 64
                File.WriteAllBytes(Companion(p, ".FPT"), mh)
            End If
            Return p
        End Function

        ' ---------- records
        Private Function MakeBlank() As Byte()
            Dim r(RecLen - 1) As Byte
            For i = 0 To r.Length - 1 : r(i) = 32 : Next
            For Each f In Fields
                If f.Type = "I"c OrElse (f.Type = "M"c AndAlso f.Len = 4) OrElse "BYT".IndexOf(f.Type) >= 0 Then
                    For i = f.Offset To Math.Min(f.Offset + f.Len, RecLen) - 1 : r(i) = 0 : Next
                End If
            Next
            Return r
        End Function

        Public Function FieldIndex(name As Object) As Integer
            Dim i As Integer
            If name Is Nothing Then Return -1
            Dim n = name.ToString().Trim()
            ' A DBF field name holds 10 characters: a longer name finds the field by its first 10.
            If FieldMap.TryGetValue(n, i) OrElse (n.Length > 10 AndAlso FieldMap.TryGetValue(n.Substring(0, 10), i)) Then Return i
            Return -1
        End Function

        Public Function RecBytes(rec As Integer) As Byte()
            If rec >= 1 AndAlso rec <= Recs.Count Then Return Recs(rec - 1)
            Return BlankRec
        End Function

        Public Function NewRecord() As Byte()
            Return CType(BlankRec.Clone(), Byte())
        End Function

        Public Function Raw(r As Byte(), fi As Integer) As String
            Return Enc.GetString(r, Fields(fi).Offset, Fields(fi).Len)
        End Function

        ''' The field as sx_GetString gives it: stored characters (dates as yyyyMMdd), memo text.
        Public Function GetText(r As Byte(), fi As Integer) As String
            Select Case Fields(fi).Type
                Case "M"c : Return ReadMemo(MemoPtr(r, fi))
                Case "I"c : Return BitConverter.ToInt32(r, Fields(fi).Offset).ToString(Inv)
                Case Else : Return Raw(r, fi)
            End Select
        End Function

        ''' The field as an expression value: String, Double, Date (MinValue when blank) or Boolean.
        Public Function GetValue(r As Byte(), fi As Integer) As Object
            Select Case Fields(fi).Type
                Case "N"c, "F"c : Return ToNum(Raw(r, fi))
                Case "I"c : Return CDbl(BitConverter.ToInt32(r, Fields(fi).Offset))
                Case "D"c : Return ParseDate(Raw(r, fi))
                Case "L"c : Return "TtYy".IndexOf(Raw(r, fi)(0)) >= 0
                ' Field types without a case here, including Visual FoxPro's binary B (double), Y
                ' (currency) and T (datetime), come back as their raw stored characters rather
                ' than as a number or date-time. SetValue also writes them as text. In FoxPro
                ' these fields hold binary values.
                Case Else : Return GetText(r, fi)
            End Select
        End Function

        ''' Stores a value in a record buffer, converting it to the field's type.
        Public Sub SetValue(r As Byte(), fi As Integer, v As Object)
            Dim f = Fields(fi), s As String
            Select Case f.Type
                Case "N"c, "F"c : s = FormatNum(ToNum(v), f.Len, f.Dec)
                Case "D"c : s = Dtos(ToDate(v)).Trim()
                Case "L"c : s = If(ToBool(v), "T", "F")
                Case "I"c : BitConverter.GetBytes(CInt(Math.Round(ToNum(v)))).CopyTo(r, f.Offset) : Return
                Case "M"c
                    Dim b = WriteMemo(ToStr(v))
                    If f.Len = 4 Then BitConverter.GetBytes(b).CopyTo(r, f.Offset) : Return
                    s = If(b = 0, "", b.ToString(Inv).PadLeft(f.Len))
                Case Else : s = ToStr(v)
            End Select
            Dim bytes = Enc.GetBytes(If(s.Length >= f.Len, s.Substring(0, f.Len), s.PadRight(f.Len)))
            Buffer.BlockCopy(bytes, 0, r, f.Offset, f.Len)
        End Sub

        Public Sub Put(rec As Integer, fi As Integer, v As Object)
            If rec < 1 OrElse rec > Recs.Count OrElse fi < 0 Then Return
            SetValue(Recs(rec - 1), fi, v)
            WriteRec(rec)
            UpdateKeys(rec, fi)
        End Sub

        Public Function IsDeleted(rec As Integer) As Boolean
            Return rec >= 1 AndAlso rec <= Recs.Count AndAlso Recs(rec - 1)(0) = 42
        End Function

        Public Sub MarkDeleted(rec As Integer, flag As Boolean)
            If rec < 1 OrElse rec > Recs.Count Then Return
            Recs(rec - 1)(0) = If(flag, CByte(42), CByte(32))
            WriteRec(rec)
        End Sub

        ''' Appends a record (blank when r is Nothing); returns its number.
        Public Function Append(Optional r As Byte() = Nothing) As Integer
            r = If(r, NewRecord())
            r(0) = 32
            Recs.Add(r)
            Dim n = Recs.Count
            WriteRec(n)
            WriteTail()
            For Each t In Tags
                t.Keys.Add(KeyFor(t, n))
                t.Insert(n)
            Next
            Return n
        End Function

        ''' Copies record rec of src into a new record here, field by field by name.
        Public Function AppendCopy(src As DbfTable, rec As Integer) As Integer
            Dim sr = src.RecBytes(rec), r = NewRecord()
            For fi = 0 To Fields.Count - 1
                Dim f = Fields(fi), si = src.FieldIndex(f.Name)
                If si < 0 Then Continue For
                Dim sf = src.Fields(si)
                If sf.Type = f.Type AndAlso sf.Len = f.Len AndAlso sf.Dec = f.Dec AndAlso f.Type <> "M"c Then
                    Buffer.BlockCopy(sr, sf.Offset, r, f.Offset, f.Len)
                ElseIf sf.Type = "D"c AndAlso src.Raw(sr, si).Trim() = "" Then
                    ' blank date stays blank
                Else
                    SetValue(r, fi, src.GetValue(sr, si))
                End If
            Next
            Return Append(r)
        End Function

        ''' <summary>
        ''' Only the table's records are removed. The memo file keeps every block, including those
        ''' of the removed records. FoxPro's PACK without a clause also compacts the memo file.
        ''' </summary>
        Public Sub Pack()
            Recs.RemoveAll(Function(r) r(0) = 42)
            Rewrite()
        End Sub

        Public Sub Zap()
            Recs.Clear()
            Rewrite()
            If Mfs IsNot Nothing AndAlso Mfs.CanWrite Then Mfs.SetLength(0) : WriteMemoHeader(512 \ MemoBlock)
        End Sub

        Private Sub Rewrite()
            If Not Fs.CanWrite Then Return
            Fs.SetLength(HeaderLen)
            Fs.Position = HeaderLen
            For Each r In Recs : Fs.Write(r, 0, RecLen) : Next
            WriteTail()
            For Each t In Tags : BuildTag(t) : Next
        End Sub

        Private Sub WriteRec(rec As Integer)
            If Not Fs.CanWrite Then Return
            Fs.Position = HeaderLen + CLng(rec - 1) * RecLen
            Fs.Write(Recs(rec - 1), 0, RecLen)
            Fs.Flush()
        End Sub

        ''' End mark, record count and date of last update.
        Private Sub WriteTail()
            If Not Fs.CanWrite Then Return
            Fs.Position = HeaderLen + CLng(Recs.Count) * RecLen
            Fs.WriteByte(&H1A)
            Dim h(6) As Byte
            h(0) = CByte(Today.Year Mod 100) : h(1) = CByte(Today.Month) : h(2) = CByte(Today.Day)
            BitConverter.GetBytes(Recs.Count).CopyTo(h, 3)
            Fs.Position = 1
            Fs.Write(h, 0, 7)
            Fs.Flush()
        End Sub

        Public Sub Flush()
            Fs.Flush()
            If Mfs IsNot Nothing Then Mfs.Flush()
        End Sub

        ' ---------- memo file (FoxPro .FPT: 512-byte header, big-endian next free block and block size;
        ' each memo: type 1, length, text)
        Private Shared Function BE(b As Byte(), i As Integer) As Integer
            Return (CInt(b(i)) << 24) Or (CInt(b(i + 1)) << 16) Or (CInt(b(i + 2)) << 8) Or b(i + 3)
        End Function

        Private Shared Sub PutBE(b As Byte(), i As Integer, v As Integer)
            b(i) = CByte((v >> 24) And 255) : b(i + 1) = CByte((v >> 16) And 255)
            b(i + 2) = CByte((v >> 8) And 255) : b(i + 3) = CByte(v And 255)
        End Sub

        Private Sub WriteMemoHeader(nextFree As Integer)
            Dim h(511) As Byte
            If Mfs.Length >= 512 Then ReadAt(Mfs, 0, h)
            PutBE(h, 0, nextFree)
            h(6) = CByte(MemoBlock \ 256) : h(7) = CByte(MemoBlock Mod 256)
            Mfs.Position = 0
            Mfs.Write(h, 0, 512)
            Mfs.Flush()
        End Sub

        Private Function MemoPtr(r As Byte(), fi As Integer) As Integer
            Dim f = Fields(fi)
            If f.Len = 4 Then Return BitConverter.ToInt32(r, f.Offset)
            Dim n As Integer
            Integer.TryParse(Raw(r, fi).Trim(), n)
            Return n
        End Function

        Private Function ReadMemo(block As Integer) As String
            If block <= 0 OrElse Mfs Is Nothing OrElse CLng(block) * MemoBlock + 8 > Mfs.Length Then Return ""
            Dim h(7) As Byte
            ReadAt(Mfs, CLng(block) * MemoBlock, h)
            Dim n = CInt(Math.Max(0, Math.Min(CLng(BE(h, 4)), Mfs.Length - CLng(block) * MemoBlock - 8)))
            Dim b(n - 1) As Byte
            ReadAt(Mfs, CLng(block) * MemoBlock + 8, b)
            Return Enc.GetString(b)
        End Function

        Private Function WriteMemo(text As String) As Integer
            If String.IsNullOrEmpty(text) OrElse Mfs Is Nothing OrElse Not Mfs.CanWrite Then Return 0
            Dim h(3) As Byte
            ReadAt(Mfs, 0, h)
            Dim blk = Math.Max(BE(h, 0), 512 \ MemoBlock)
            Dim data = Enc.GetBytes(text)
            Dim buf(8 + data.Length - 1) As Byte
            PutBE(buf, 0, 1) : PutBE(buf, 4, data.Length)
            data.CopyTo(buf, 8)
            Mfs.Position = CLng(blk) * MemoBlock
            Mfs.Write(buf, 0, buf.Length)
            Dim used = (buf.Length + MemoBlock - 1) \ MemoBlock
            Dim pad = used * MemoBlock - buf.Length
            If pad > 0 Then Mfs.Write(New Byte(pad - 1) {}, 0, pad)
            WriteMemoHeader(blk + used)
            Return blk
        End Function

        ' ---------- tags
        Private Sub LoadTags()
            Dim f = FindFile(IndexPath)
            If f Is Nothing Then Return
            Dim lines As String()
            Try
                lines = File.ReadAllLines(f, Enc)
            Catch ex As Exception
                Return
            End Try
            If lines.Length = 0 OrElse lines(0) <> TagMagic Then Return
            For i = 1 To lines.Length - 1
                Dim p = lines(i).Split(ControlChars.Tab)
                If p.Length >= 4 Then AddTag(p(0), p(1), p(2) = "1", p(3), f, False)
            Next
        End Sub

        ''' Adds (or replaces) a tag, builds its keys; saves the tag list to its file when asked.
        Public Function AddTag(name As String, expr As String, desc As Boolean, cond As String, file As String, save As Boolean) As Integer
            Dim t As New TagDef With {.Name = If(name, "").Trim(), .Expr = If(expr, "").Trim(), .Descending = desc, .Cond = If(cond, "").Trim(), .FileName = file}
            Try
                t.KeyX = XParser.Compile(t.Expr, Me)
                If t.Cond <> "" Then t.CondX = XParser.Compile(t.Cond, Me)
            Catch ex As Exception
                Warn("tag " & t.Name & " of " & Path & ": " & ex.Message)
                Return 0
            End Try
            XParser.CollectFields(t.KeyX, t.Fields)
            XParser.CollectFields(t.CondX, t.Fields)
            BuildTag(t)
            Dim i = Tags.FindIndex(Function(x) String.Equals(x.Name, t.Name, StringComparison.OrdinalIgnoreCase))
            If i >= 0 Then Tags(i) = t Else Tags.Add(t) : i = Tags.Count - 1
            If save Then SaveTags(file)
            Return i + 1
        End Function

        Private Sub SaveTags(file As String)
            Dim b As New StringBuilder(TagMagic & vbLf)
            For Each t In Tags
                If String.Equals(t.FileName, file, StringComparison.OrdinalIgnoreCase) Then
                    b.Append(t.Name & vbTab & t.Expr & vbTab & If(t.Descending, "1", "0") & vbTab & t.Cond & vbLf)
                End If
            Next
            Try
                System.IO.File.WriteAllText(file, b.ToString(), Enc)
            Catch ex As Exception
                Warn("cannot write index file " & file & ": " & ex.Message)
            End Try
        End Sub

        Public Function TagNumber(name As Object) As Integer
            Dim s = If(name Is Nothing, "", name.ToString().Trim())
            Return Tags.FindIndex(Function(x) String.Equals(x.Name, s, StringComparison.OrdinalIgnoreCase)) + 1
        End Function

        Private Function KeyFor(t As TagDef, rec As Integer) As String
            Dim r = RecBytes(rec)
            If t.CondX IsNot Nothing AndAlso Not XParser.Truthy(XParser.Eval(t.CondX, Me, r)) Then Return Nothing
            Return KeyText(XParser.Eval(t.KeyX, Me, r))
        End Function

        Public Sub BuildTag(t As TagDef)
            t.Keys.Clear() : t.Sorted.Clear() : t.KeyLen = 0
            t.IsNum = Not TypeOf XParser.Eval(t.KeyX, Me, BlankRec) Is String AndAlso
                      Not TypeOf XParser.Eval(t.KeyX, Me, BlankRec) Is Date
            For rec = 1 To Recs.Count
                Dim k = KeyFor(t, rec)
                t.Keys.Add(k)
                If k IsNot Nothing Then t.Sorted.Add(rec) : t.KeyLen = Math.Max(t.KeyLen, k.Length)
            Next
            t.Sorted.Sort(AddressOf t.Cmp)
        End Sub

        Private Sub UpdateKeys(rec As Integer, fi As Integer)
            For Each t In Tags
                If fi >= 0 AndAlso Not t.Fields.Contains(fi) Then Continue For
                Dim k = KeyFor(t, rec)
                If String.Equals(k, t.Keys(rec - 1)) Then Continue For
                Dim p = t.PosOf(rec)
                If p >= 0 Then t.Sorted.RemoveAt(p)
                t.Keys(rec - 1) = k
                t.Insert(rec)
            Next
        End Sub
    End Class

    ''' A work area: one open table with its own position, order, filter and query.
    Friend Class WorkArea
        Public Id As Integer
        Public AliasName As String
        Public T As DbfTable
        Public RecNo As Integer
        Public Eof, Bof, Found, HideDeleted As Boolean
        Public Order As Integer
        Public FilterX, QueryX As XNode
        Public AppendBuf As Byte()

        Public Function Rec() As Byte()
            Return T.RecBytes(If(Eof, 0, RecNo))
        End Function

        Public Function Tag() As TagDef
            Return If(Order >= 1 AndAlso Order <= T.Tags.Count, T.Tags(Order - 1), Nothing)
        End Function

        Public Function Count() As Integer
            Dim tg = Tag()
            Return If(tg Is Nothing, T.Recs.Count, tg.Sorted.Count)
        End Function

        Public Function At(pos As Integer) As Integer
            Dim tg = Tag()
            Return If(tg Is Nothing, pos + 1, tg.Sorted(pos))
        End Function

        Public Function PosOf(rec As Integer) As Integer
            Dim tg = Tag()
            If tg IsNot Nothing Then Return tg.PosOf(rec)
            Return If(rec >= 1 AndAlso rec <= T.Recs.Count, rec - 1, -1)
        End Function

        Public Function Visible(rec As Integer) As Boolean
            If HideDeleted AndAlso T.IsDeleted(rec) Then Return False
            If FilterX Is Nothing AndAlso QueryX Is Nothing Then Return True
            Dim r = T.RecBytes(rec)
            If FilterX IsNot Nothing AndAlso Not XParser.Truthy(XParser.Eval(FilterX, T, r)) Then Return False
            Return QueryX Is Nothing OrElse XParser.Truthy(XParser.Eval(QueryX, T, r))
        End Function

        ''' First visible position from pos going in direction dir; -1 if none.
        Public Function Scan(pos As Integer, dir As Integer) As Integer
            Dim n = Count()
            While pos >= 0 AndAlso pos < n
                If Visible(At(pos)) Then Return pos
                pos += dir
            End While
            Return -1
        End Function

        Public Sub SetEof()
            RecNo = T.Recs.Count + 1 : Eof = True
        End Sub

        Public Sub SetPos(pos As Integer)
            RecNo = At(pos) : Eof = False : Bof = False
        End Sub

        Public Sub GoTop()
            Dim p = Scan(0, 1)
            If p < 0 Then SetEof() : Bof = True Else SetPos(p)
        End Sub

        Public Sub GoBottom()
            Dim p = Scan(Count() - 1, -1)
            If p < 0 Then SetEof() : Bof = True Else SetPos(p)
        End Sub

        Public Sub GoRec(n As Integer)
            If n >= 1 AndAlso n <= T.Recs.Count Then
                RecNo = n : Eof = False : Bof = False
            Else
                SetEof()
            End If
        End Sub

        Public Sub Skip(n As Integer)
            If n > 0 Then
                If Eof Then Return
                Dim pos = PosOf(RecNo)
                Bof = False
                For k = 1 To n
                    Dim p = Scan(pos + 1, 1)
                    If p < 0 Then SetEof() : Return
                    pos = p
                Next
                SetPos(pos)
            ElseIf n < 0 Then
                Dim pos = If(Eof, Count(), PosOf(RecNo))
                Dim moved = False
                Bof = False
                For k = 1 To -n
                    Dim p = Scan(pos - 1, -1)
                    If p < 0 Then Bof = True : Exit For
                    pos = p : moved = True
                Next
                If moved Then RecNo = At(pos) : Eof = False
            End If
        End Sub

        Public Function SeekText(key As Object, tg As TagDef) As String
            If key Is Nothing OrElse IsDBNull(key) Then Return ""
            If TypeOf key Is Date Then Return Dtos(CDate(key))
            If tg.IsNum AndAlso Not TypeOf key Is String Then Return KeyText(key)
            Dim s = key.ToString()
            If tg.KeyLen > 0 AndAlso s.Length > tg.KeyLen AndAlso s.Substring(tg.KeyLen).Trim() = "" Then s = s.Substring(0, tg.KeyLen)
            Return s
        End Function

        ''' Seeks key in the current tag: returns the first visible position at or after the key
        ''' (-1 when none), and whether its key starts with the one sought.
        Public Function SeekPos(key As Object, ByRef hit As Boolean) As Integer
            hit = False
            Dim tg = Tag()
            If tg Is Nothing Then Return -1
            Dim s = SeekText(key, tg)
            Dim p = Scan(tg.LowerBound(s), 1)
            hit = p >= 0 AndAlso TagDef.KeyPrefix(tg.Keys(At(p) - 1), s.Length) = s
            Return p
        End Function

        Public Function Locate(x As XNode, dir As Integer, cont As Boolean) As Integer
            Dim d = If(dir < 0, -1, 1)
            Dim pos As Integer
            If cont Then
                pos = If(Eof, Count(), PosOf(RecNo)) + d
            Else
                pos = If(d < 0, Count() - 1, 0)
            End If
            While pos >= 0 AndAlso pos < Count()
                Dim rc = At(pos)
                If Visible(rc) AndAlso XParser.Truthy(XParser.Eval(x, T, T.RecBytes(rc))) Then
                    SetPos(pos) : Found = True
                    Return rc
                End If
                pos += d
            End While
            Found = False : SetEof()
            Return 0
        End Function

        Public Function VisibleCount() As Integer
            Dim n = 0
            For rc = 1 To T.Recs.Count
                If Visible(rc) Then n += 1
            Next
            Return n
        End Function
    End Class

    ' ---------- xBase expressions
    Friend Class XNode
        Public Op As String          ' LIT, FLD, FN, NOT, NEG, AND, OR, or an operator
        Public Value As Object       ' literal value or function name
        Public Field As Integer = -1
        Public Args As New List(Of XNode)
    End Class

    Friend Class XParser
        Private ReadOnly Toks As New List(Of String)   ' first char: s string, n number, i name, o operator
        Private P As Integer
        Private ReadOnly Tbl As DbfTable
        ''' <summary>
        ''' Only these thirteen functions compile, each with the argument counts given. Any other
        ''' function, such as IIF or DELETED, is rejected as unknown, although xBase index and
        ''' filter expressions allow them.
        ''' </summary>
        Private Shared ReadOnly Funcs As String() = {"DTOS 1 1", "DTOC 1 1", "CTOD 1 1", "STR 1 3", "VAL 1 1", "TRIM 1 1",
            "RTRIM 1 1", "ALLTRIM 1 1", "UPPER 1 1", "SUBSTR 2 3", "SPACE 1 1", "LEN 1 1", "AT 2 2"}

        Private Sub New(text As String, t As DbfTable)
            Tbl = t
            Dim s = If(text, ""), i = 0
            While i < s.Length
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "'"c OrElse c = """"c OrElse c = "["c Then
                    Dim j = s.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If j < 0 Then Throw New FormatException("unclosed string")
                    Toks.Add("s" & s.Substring(i + 1, j - i - 1)) : i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                    Toks.Add("n" & s.Substring(i, j - i)) : i = j
                ElseIf c = "."c Then
                    Dim j = s.IndexOf("."c, i + 1)
                    If j < 0 Then Throw New FormatException("bad operator at " & i)
                    Toks.Add("o" & s.Substring(i, j - i + 1).ToUpperInvariant()) : i = j + 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c) : j += 1 : End While
                    If j + 1 < s.Length AndAlso s.Substring(j, 2) = "->" Then
                        ' The alias is dropped, so alias->field reads the field of that name in
                        ' this expression's own table. In xBase it reads the current record of the
                        ' named work area. A name that is not a field here fails as an unknown
                        ' field.
                        i = j + 2        ' alias->field: the alias is dropped
                    Else
                        Toks.Add("i" & s.Substring(i, j - i).ToUpperInvariant()) : i = j
                    End If
                Else
                    Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    If two = "==" OrElse two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" Then
                        Toks.Add("o" & two) : i += 2
                    ElseIf "+-*/%()=<>#$!,".IndexOf(c) >= 0 Then
                        Toks.Add("o" & c) : i += 1
                    Else
                        Throw New FormatException("unexpected '" & c & "'")
                    End If
                End If
            End While
        End Sub

        Public Shared Function Compile(text As String, t As DbfTable) As XNode
            Dim x As New XParser(text, t)
            If x.Toks.Count = 0 Then Throw New FormatException("empty expression")
            Dim n = x.ParseOr()
            If x.P < x.Toks.Count Then Throw New FormatException("unexpected " & x.Toks(x.P).Substring(1))
            Return n
        End Function

        Public Shared Sub CollectFields(n As XNode, s As HashSet(Of Integer))
            If n Is Nothing Then Return
            If n.Field >= 0 Then s.Add(n.Field)
            For Each a In n.Args : CollectFields(a, s) : Next
        End Sub

        Private Function Peek() As String
            Return If(P < Toks.Count, Toks(P), "")
        End Function

        Private Function Take(tok As String) As Boolean
            If Peek() = tok Then P += 1 : Return True
            Return False
        End Function

        Private Shared Function Node(op As String, ParamArray args As XNode()) As XNode
            Dim n As New XNode With {.Op = op}
            n.Args.AddRange(args)
            Return n
        End Function

        Private Function ParseOr() As XNode
            Dim a = ParseAnd()
            While Take("o.OR.") : a = Node("OR", a, ParseAnd()) : End While
            Return a
        End Function

        Private Function ParseAnd() As XNode
            Dim a = ParseNot()
            While Take("o.AND.") : a = Node("AND", a, ParseNot()) : End While
            Return a
        End Function

        Private Function ParseNot() As XNode
            If Take("o.NOT.") OrElse Take("o!") Then Return Node("NOT", ParseNot())
            Dim a = ParseAdd()
            Dim t = Peek()
            If t.Length > 1 AndAlso t(0) = "o"c AndAlso Array.IndexOf({"=", "==", "<>", "#", "!=", "<", ">", "<=", ">=", "$"}, t.Substring(1)) >= 0 Then
                P += 1
                a = Node(t.Substring(1), a, ParseAdd())
            End If
            Return a
        End Function

        Private Function ParseAdd() As XNode
            Dim a = ParseMul()
            While Peek() = "o+" OrElse Peek() = "o-"
                Dim op = Toks(P).Substring(1) : P += 1
                a = Node(op, a, ParseMul())
            End While
            Return a
        End Function

        Private Function ParseMul() As XNode
            Dim a = ParseUnary()
            While Peek() = "o*" OrElse Peek() = "o/" OrElse Peek() = "o%"
                Dim op = Toks(P).Substring(1) : P += 1
                a = Node(op, a, ParseUnary())
            End While
            Return a
        End Function

        Private Function ParseUnary() As XNode
            If Take("o-") Then Return Node("NEG", ParseUnary())
            If Take("o+") Then Return ParseUnary()
            Dim t = Peek()
            If t = "" Then Throw New FormatException("expression ends too soon")
            P += 1
            Select Case t(0)
                Case "s"c : Return New XNode With {.Op = "LIT", .Value = t.Substring(1)}
                Case "n"c : Return New XNode With {.Op = "LIT", .Value = Double.Parse(t.Substring(1), Inv)}
                Case "o"c
                    If t = "o(" Then
                        Dim e = ParseOr()
                        If Not Take("o)") Then Throw New FormatException("missing )")
                        Return e
                    End If
                    If t = "o.T." OrElse t = "o.Y." Then Return New XNode With {.Op = "LIT", .Value = True}
                    If t = "o.F." OrElse t = "o.N." Then Return New XNode With {.Op = "LIT", .Value = False}
                    Throw New FormatException("unexpected " & t.Substring(1))
            End Select
            Dim name = t.Substring(1)
            If Take("o(") Then
                Dim n = Node("FN") : n.Value = name
                If Not Take("o)") Then
                    Do
                        n.Args.Add(ParseOr())
                    Loop While Take("o,")
                    If Not Take("o)") Then Throw New FormatException("missing ) after " & name)
                End If
                Dim spec = Array.Find(Funcs, Function(f) f.Split(" "c)(0) = name)
                If spec Is Nothing Then Throw New FormatException("unknown function " & name)
                Dim lim = spec.Split(" "c)
                If n.Args.Count < CInt(lim(1)) OrElse n.Args.Count > CInt(lim(2)) Then Throw New FormatException("wrong arguments to " & name)
                Return n
            End If
            Dim fi = Tbl.FieldIndex(name)
            If fi < 0 Then Throw New FormatException("unknown field " & name)
            Return New XNode With {.Op = "FLD", .Field = fi}
        End Function

        ' ---- evaluation
        Public Shared Function Truthy(v As Object) As Boolean
            Return TypeOf v Is Boolean AndAlso CBool(v)
        End Function

        Private Shared Function Str(v As Object) As String
            If TypeOf v Is Date Then Return Dtos(CDate(v))
            Return ToStr(v)
        End Function

        Public Shared Function Eval(n As XNode, t As DbfTable, r As Byte()) As Object
            Select Case n.Op
                Case "LIT" : Return n.Value
                Case "FLD" : Return t.GetValue(r, n.Field)
                Case "NOT" : Return Not Truthy(Eval(n.Args(0), t, r))
                Case "NEG" : Return -ToNum(Eval(n.Args(0), t, r))
                Case "AND" : Return Truthy(Eval(n.Args(0), t, r)) AndAlso Truthy(Eval(n.Args(1), t, r))
                Case "OR" : Return Truthy(Eval(n.Args(0), t, r)) OrElse Truthy(Eval(n.Args(1), t, r))
                Case "FN" : Return CallFn(CStr(n.Value), n.Args.ConvertAll(Function(x) Eval(x, t, r)))
            End Select
            Dim a = Eval(n.Args(0), t, r), b = Eval(n.Args(1), t, r)
            Select Case n.Op
                Case "+"
                    If TypeOf a Is String OrElse TypeOf b Is String Then Return Str(a) & Str(b)
                    If TypeOf a Is Date Then Return AddDays(CDate(a), ToNum(b))
                    Return ToNum(a) + ToNum(b)
                Case "-"
                    If TypeOf a Is String AndAlso TypeOf b Is String Then
                        Dim sa = CStr(a), ta = sa.TrimEnd(" "c)
                        Return ta & CStr(b) & New String(" "c, sa.Length - ta.Length)
                    End If
                    If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return (CDate(a) - CDate(b)).TotalDays
                    If TypeOf a Is Date Then Return AddDays(CDate(a), -ToNum(b))
                    Return ToNum(a) - ToNum(b)
                Case "*" : Return ToNum(a) * ToNum(b)
                Case "/" : Return If(ToNum(b) = 0, 0.0, ToNum(a) / ToNum(b))
                Case "%" : Return If(ToNum(b) = 0, 0.0, ToNum(a) Mod ToNum(b))
                Case "$" : Return Str(b).Contains(Str(a))
            End Select
            Dim c As Integer
            If TypeOf a Is String AndAlso TypeOf b Is String Then
                Dim sa = CStr(a), sb = CStr(b)
                Select Case n.Op
                    Case "==" : Return sa.TrimEnd(" "c) = sb.TrimEnd(" "c)
                    Case "=" : Return LooseEq(sa, sb)
                    Case "<>", "#", "!=" : Return Not LooseEq(sa, sb)
                End Select
                Dim w = Math.Max(sa.Length, sb.Length)
                c = String.CompareOrdinal(sa.PadRight(w), sb.PadRight(w))
            ElseIf TypeOf a Is Date AndAlso TypeOf b Is Date Then
                c = CDate(a).CompareTo(CDate(b))
            ElseIf TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then
                c = CBool(a).CompareTo(CBool(b))
            ElseIf TypeOf a Is String OrElse TypeOf b Is String Then
                c = String.CompareOrdinal(Str(a), Str(b))
            Else
                c = ToNum(a).CompareTo(ToNum(b))
            End If
            Select Case n.Op
                Case "=", "==" : Return c = 0
                Case "<>", "#", "!=" : Return c <> 0
                Case "<" : Return c < 0
                Case ">" : Return c > 0
                Case "<=" : Return c <= 0
                Case Else : Return c >= 0
            End Select
        End Function

        Private Shared Function AddDays(d As Date, n As Double) As Date
            Return If(d = Date.MinValue, d, d.AddDays(n))
        End Function

        ''' xBase "=" with SET EXACT OFF: equal up to the end of the right-hand string.
        Private Shared Function LooseEq(a As String, b As String) As Boolean
            If a.Length >= b.Length Then Return String.CompareOrdinal(a, 0, b, 0, b.Length) = 0
            Return String.CompareOrdinal(a, 0, b, 0, a.Length) = 0 AndAlso b.Substring(a.Length).Trim(" "c) = ""
        End Function

        Private Shared Function CallFn(name As String, a As List(Of Object)) As Object
            Select Case name
                Case "DTOS" : Return Dtos(ToDate(a(0)))
                Case "DTOC" : Return FormatDate(ToDate(a(0)))
                ' CTOD goes through ParseDate, which also accepts yyyyMMdd. When the set format
                ' fails, it falls back to the current culture's and the invariant date forms.
                ' xBase CTOD reads only the set date format and gives a blank date for anything
                ' else.
                Case "CTOD" : Return ParseDate(Str(a(0)))
                Case "STR" : Return FormatNum(ToNum(a(0)), If(a.Count > 1, CInt(ToNum(a(1))), 10), If(a.Count > 2, CInt(ToNum(a(2))), 0))
                ' VAL goes through ToNum, which removes every blank and reads a comma with no
                ' period as the decimal point. So VAL of '1,5' gives 1.5 and VAL of '1 2' gives
                ' 12. xBase VAL stops at the first character that cannot continue the number and
                ' gives 1 for both.
                Case "VAL" : Return ToNum(Str(a(0)).Trim())
                Case "TRIM", "RTRIM" : Return Str(a(0)).TrimEnd(" "c)
                Case "ALLTRIM" : Return Str(a(0)).Trim(" "c)
                Case "UPPER" : Return Str(a(0)).ToUpperInvariant()
                Case "SPACE" : Return New String(" "c, Math.Max(0, CInt(ToNum(a(0)))))
                Case "LEN" : Return CDbl(Str(a(0)).Length)
                Case "AT" : Return CDbl(Str(a(1)).IndexOf(Str(a(0)), StringComparison.Ordinal) + 1)
                Case Else   ' SUBSTR
                    Dim s = Str(a(0)), st = CInt(ToNum(a(1))) - 1
                    If st < 0 Then st = 0
                    If st >= s.Length Then Return ""
                    Dim ln = If(a.Count > 2, CInt(ToNum(a(2))), s.Length - st)
                    Return s.Substring(st, Math.Max(0, Math.Min(ln, s.Length - st)))
            End Select
        End Function
    End Class
End Namespace
