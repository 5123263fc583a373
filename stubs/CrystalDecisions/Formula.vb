' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine), helpers of ReportDocument:
' DbfFile reads a dBase/FoxPro table (fields C N F I B Y D L M, memo from the .fpt) read-only, so a
' report never disturbs the program's open work areas; CrystalFormula evaluates the record selection
' formulas the program writes, in Crystal syntax ({TABLE.FIELD} = 'x' and/or/not, comparisons,
' + - * / &, in [..], startswith, mid/left/right/trim/uppercase/lowercase/length, date(y,m,d),
' year/month/day, tonumber/totext, isnull, currentdate; {?param} reads a parameter) and also
' xBase connectives (.AND. .OR. .NOT.) and bare field names.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace CrystalDecisions.CrystalReports.Engine
    Friend Class DbfField
        Public Name As String, Type As Char, Offset As Integer, Length As Integer, Decimals As Integer
    End Class

    Friend Class DbfFile
        Public ReadOnly Fields As New List(Of DbfField)
        Public ReadOnly Rows As New List(Of Object())
        ''' <summary>DBF text is read as Latin-1 (one byte, one character), as the table engine stand-in (stubs/Apollo) writes it.</summary>
        Friend Shared ReadOnly Enc As Encoding = Encoding.GetEncoding(28591)

        ''' <summary>The file, or the one in the same folder whose name differs only in case.</summary>
        Friend Shared Function Resolve(ByVal path As String) As String
            If File.Exists(path) Then Return path
            Dim dir = IO.Path.GetDirectoryName(path)
            If dir = "" Then dir = "."
            If Not Directory.Exists(dir) Then Return Nothing
            Dim name = IO.Path.GetFileName(path)
            Return Directory.GetFiles(dir).FirstOrDefault(Function(f) String.Equals(IO.Path.GetFileName(f), name, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Reads a file the program may hold open (the table engine shares its files read/write).</summary>
        Private Shared Function ReadShared(ByVal path As String) As Byte()
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete), ms As New MemoryStream
                fs.CopyTo(ms)
                Return ms.ToArray()
            End Using
        End Function

        Public Shared Function Open(ByVal path As String, ByVal headerOnly As Boolean) As DbfFile
            Dim real = Resolve(path)
            If real Is Nothing Then Throw New FileNotFoundException("Table file not found: " & path, path)
            Dim d As New DbfFile
            Dim b = ReadShared(real)
            If b.Length < 32 Then Throw New IOException("Not a DBF file: " & real)
            Dim count = BitConverter.ToInt32(b, 4), headLen = BitConverter.ToUInt16(b, 8), recLen = BitConverter.ToUInt16(b, 10)
            Dim off = 1, p = 32
            Do While p + 32 <= headLen AndAlso b(p) <> &HD
                Dim f As New DbfField With {.Name = Enc.GetString(b, p, 11).Split(ChrW(0))(0).Trim(), .Type = Char.ToUpperInvariant(ChrW(b(p + 11))), .Length = b(p + 16), .Decimals = b(p + 17), .Offset = off}
                d.Fields.Add(f) : off += f.Length : p += 32
            Loop
            If headerOnly Then Return d
            Dim memo As Byte() = Nothing
            If d.Fields.Any(Function(f) f.Type = "M"c) Then
                Dim mp = Resolve(IO.Path.ChangeExtension(real, ".fpt"))
                If mp IsNot Nothing Then memo = ReadShared(mp)
            End If
            For r = 0 To count - 1
                Dim st = headLen + r * recLen
                If st + recLen > b.Length Then Exit For
                If b(st) = AscW("*"c) Then Continue For   ' deleted
                Dim row(d.Fields.Count - 1) As Object
                For i = 0 To d.Fields.Count - 1
                    row(i) = Value(d.Fields(i), b, st + d.Fields(i).Offset, memo)
                Next
                d.Rows.Add(row)
            Next
            Return d
        End Function

        Private Shared Function Value(ByVal f As DbfField, ByVal b As Byte(), ByVal at As Integer, ByVal memo As Byte()) As Object
            Select Case f.Type
                Case "N"c, "F"c
                    Dim s = Enc.GetString(b, at, f.Length).Trim()
                    Dim v As Double
                    Return If(Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, v), v, 0.0)
                Case "I"c : Return CDbl(BitConverter.ToInt32(b, at))
                Case "B"c : Return BitConverter.ToDouble(b, at)
                Case "Y"c : Return BitConverter.ToInt64(b, at) / 10000.0
                Case "D"c
                    Dim s = Enc.GetString(b, at, 8)
                    Dim dt As Date
                    If Date.TryParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, dt) Then Return dt
                    Return Nothing
                Case "L"c : Return "TtYy".IndexOf(ChrW(b(at))) >= 0
                Case "M"c
                    If memo Is Nothing OrElse memo.Length < 8 Then Return ""
                    Dim blk As Long
                    If f.Length = 4 Then blk = BitConverter.ToInt32(b, at) Else Long.TryParse(Enc.GetString(b, at, f.Length).Trim(), blk)
                    Dim size = memo(6) * 256 + memo(7)
                    Dim pos = blk * size
                    If blk <= 0 OrElse pos + 8 > memo.Length Then Return ""
                    Dim len = ((CInt(memo(pos + 4)) << 24) Or (CInt(memo(pos + 5)) << 16) Or (CInt(memo(pos + 6)) << 8) Or memo(pos + 7))
                    Return Enc.GetString(memo, CInt(pos + 8), CInt(Math.Max(0, Math.Min(len, memo.Length - pos - 8))))
                Case Else : Return Enc.GetString(b, at, f.Length)
            End Select
        End Function
    End Class

    ''' <summary>One parsed record selection formula, run once per row.</summary>
    Friend Class CrystalFormula
        Private ReadOnly toks As New List(Of String)
        Private p As Integer
        Private ReadOnly mRun As Func(Of IDictionary(Of String, Object), Object)
        Private ReadOnly mParams As IDictionary(Of String, Object)

        Public Sub New(ByVal text As String, ByVal params As IDictionary(Of String, Object))
            mParams = params
            Tokenize(text)
            If toks.Count = 0 Then
                mRun = Function(r) True
            Else
                mRun = OrExpr()
                If p < toks.Count Then Throw New FormatException("Unexpected '" & toks(p) & "' in formula: " & text)
            End If
        End Sub
        ''' <summary>True when the row passes (a blank formula passes every row).</summary>
        Public Function Test(ByVal row As IDictionary(Of String, Object)) As Boolean
            Dim v = mRun(row)
            ' A result that is not a Boolean, such as a number or a string, fails every row here
            ' without any error, whereas Crystal refuses a record selection formula whose result
            ' is not Boolean.
            Return v IsNot Nothing AndAlso TypeOf v Is Boolean AndAlso CBool(v)
        End Function

        Private Sub Tokenize(ByVal s As String)
            Dim i = 0
            Do While i < s.Length
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "{"c Then
                    Dim j = s.IndexOf("}"c, i)
                    If j < 0 Then Throw New FormatException("Missing } in formula: " & s)
                    toks.Add(s.Substring(i, j - i + 1)) : i = j + 1
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder("'"), j = i + 1
                    Do
                        If j >= s.Length Then Throw New FormatException("Unclosed string in formula: " & s)
                        If s(j) = c Then
                            If j + 1 < s.Length AndAlso s(j + 1) = c Then sb.Append(c) : j += 2 : Continue Do
                            Exit Do
                        End If
                        sb.Append(s(j)) : j += 1
                    Loop
                    toks.Add(sb.ToString()) : i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    Do While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : Loop
                    toks.Add(s.Substring(i, j - i)) : i = j
                ElseIf c = "."c Then   ' xBase .AND. .OR. .NOT. .T. .F.
                    Dim j = s.IndexOf("."c, i + 1)
                    If j < 0 Then Throw New FormatException("Bad formula: " & s)
                    Dim w = s.Substring(i + 1, j - i - 1).ToLowerInvariant()
                    toks.Add(If(w = "t", "true", If(w = "f", "false", w))) : i = j + 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j = i
                    Do While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c) : j += 1 : Loop
                    toks.Add(s.Substring(i, j - i)) : i = j
                ElseIf i + 1 < s.Length AndAlso {"<>", "<=", ">=", "==", "!="}.Contains(s.Substring(i, 2)) Then
                    toks.Add(s.Substring(i, 2)) : i += 2
                Else
                    toks.Add(c.ToString()) : i += 1
                End If
            Loop
        End Sub
        Private Function Peek() As String
            Return If(p < toks.Count, toks(p), "")
        End Function
        Private Function IsWord(ByVal w As String) As Boolean
            If Peek().Equals(w, StringComparison.OrdinalIgnoreCase) Then p += 1 : Return True
            Return False
        End Function
        Private Sub Expect(ByVal w As String)
            If Not IsWord(w) Then Throw New FormatException("Expected '" & w & "' in formula at '" & Peek() & "'")
        End Sub

        Private Function OrExpr() As Func(Of IDictionary(Of String, Object), Object)
            Dim a = AndExpr()
            Do While IsWord("or")
                Dim l = a, r = AndExpr()
                a = Function(row) CBool(l(row)) OrElse CBool(r(row))
            Loop
            Return a
        End Function
        Private Function AndExpr() As Func(Of IDictionary(Of String, Object), Object)
            Dim a = NotExpr()
            Do While IsWord("and")
                Dim l = a, r = NotExpr()
                a = Function(row) CBool(l(row)) AndAlso CBool(r(row))
            Loop
            Return a
        End Function
        Private Function NotExpr() As Func(Of IDictionary(Of String, Object), Object)
            If IsWord("not") Then
                Dim a = NotExpr()
                Return Function(row) Not CBool(a(row))
            End If
            Return Compare()
        End Function
        Private Function Compare() As Func(Of IDictionary(Of String, Object), Object)
            Dim a = Add()
            Dim op = Peek().ToLowerInvariant()
            Select Case op
                Case "=", "==", "<>", "!=", "#", "<", ">", "<=", ">="
                    p += 1
                    Dim b = Add()
                    Return Function(row)
                               Dim c = Cmp(a(row), b(row))
                               If c Is Nothing Then Return False
                               Select Case op
                                   Case "=", "==" : Return c = 0
                                   Case "<>", "!=", "#" : Return c <> 0
                                   Case "<" : Return c < 0
                                   Case ">" : Return c > 0
                                   Case "<=" : Return c <= 0
                                   Case Else : Return c >= 0
                               End Select
                           End Function
                Case "in"
                    p += 1
                    If IsWord("[") Then
                        Dim items As New List(Of Func(Of IDictionary(Of String, Object), Object))
                        Do
                            items.Add(Add())
                        Loop While IsWord(",")
                        Expect("]")
                        Return Function(row)
                                   Dim v = a(row)
                                   Return items.Any(Function(it) Cmp(v, it(row)).GetValueOrDefault(1) = 0)
                               End Function
                    End If
                    Dim lo = Add()
                    Expect("to")
                    Dim hi = Add()
                    Return Function(row)
                               Dim v = a(row)
                               Return Cmp(v, lo(row)).GetValueOrDefault(-1) >= 0 AndAlso Cmp(v, hi(row)).GetValueOrDefault(1) <= 0
                           End Function
                Case "startswith"
                    p += 1
                    Dim b = Add()
                    Return Function(row) Str(a(row)).StartsWith(Str(b(row)), StringComparison.Ordinal)
                Case "$"   ' xBase: a is contained in b
                    p += 1
                    Dim b = Add()
                    Return Function(row) Str(b(row)).Contains(Str(a(row)))
            End Select
            Return a
        End Function
        Private Function Add() As Func(Of IDictionary(Of String, Object), Object)
            Dim a = Mul()
            Do While Peek() = "+" OrElse Peek() = "-" OrElse Peek() = "&"
                Dim op = toks(p) : p += 1
                Dim l = a, r = Mul()
                a = Function(row)
                        Dim x = l(row), y = r(row)
                        ' Adding a string and a number with + joins them as text here, whereas
                        ' Crystal's type checking rejects + between a string and a number.
                        If op = "&" OrElse (op = "+" AndAlso (TypeOf x Is String OrElse TypeOf y Is String)) Then Return Str(x) & Str(y)
                        If TypeOf x Is Date AndAlso op = "-" AndAlso TypeOf y Is Date Then Return (CDate(x) - CDate(y)).TotalDays
                        If TypeOf x Is Date Then Return CDate(x).AddDays(If(op = "+", 1, -1) * Num(y))
                        Return If(op = "+", Num(x) + Num(y), Num(x) - Num(y))
                    End Function
            Loop
            Return a
        End Function
        Private Function Mul() As Func(Of IDictionary(Of String, Object), Object)
            Dim a = Unary()
            Do While Peek() = "*" OrElse Peek() = "/"
                Dim op = toks(p) : p += 1
                Dim l = a, r = Unary()
                a = Function(row)
                        Dim y = Num(r(row))
                        If op = "*" Then Return Num(l(row)) * y
                        If y = 0 Then Throw New DivideByZeroException("Division by zero in formula.")
                        Return Num(l(row)) / y
                    End Function
            Loop
            Return a
        End Function
        Private Function Unary() As Func(Of IDictionary(Of String, Object), Object)
            If IsWord("-") Then
                Dim a = Unary()
                Return Function(row) -Num(a(row))
            End If
            If IsWord("+") Then Return Unary()
            Return Primary()
        End Function
        Private Function Primary() As Func(Of IDictionary(Of String, Object), Object)
            Dim t = Peek()
            If t = "" Then Throw New FormatException("Formula ends too early.")
            p += 1
            If t = "(" Then
                Dim a = OrExpr()
                Expect(")")
                Return a
            End If
            If t.StartsWith("'") Then
                Dim s = t.Substring(1)
                Return Function(row) s
            End If
            If Char.IsDigit(t(0)) OrElse t(0) = "."c Then
                Dim d = Double.Parse(t, CultureInfo.InvariantCulture)
                Return Function(row) d
            End If
            If t.StartsWith("{") Then
                Dim name = t.Substring(1, t.Length - 2).Trim()
                If name.StartsWith("?") Then
                    Dim key = name.Substring(1)
                    Return Function(row)
                               ' A parameter with no value set throws KeyNotFoundException only
                               ' when a row is tested, whereas Crystal asks for the value, or
                               ' reports missing parameter values, before it reads any data.
                               If Not mParams.ContainsKey(key) Then Throw New KeyNotFoundException("No value for parameter " & key)
                               Return mParams(key)
                           End Function
                End If
                Return Function(row) Field(row, name)
            End If
            Dim w = t.ToLowerInvariant()
            If w = "true" Then Return Function(row) True
            If w = "false" Then Return Function(row) False
            If w = "currentdate" OrElse w = "today" Then Return Function(row) Date.Today
            If Peek() = "(" Then
                p += 1
                Dim args As New List(Of Func(Of IDictionary(Of String, Object), Object))
                If Peek() <> ")" Then
                    Do
                        args.Add(OrExpr())
                    Loop While IsWord(",")
                End If
                Expect(")")
                Return Func(w, args)
            End If
            Return Function(row) Field(row, t)   ' a bare field name (xBase style)
        End Function

        Private Shared Function Func(ByVal name As String, ByVal a As List(Of Func(Of IDictionary(Of String, Object), Object))) As Func(Of IDictionary(Of String, Object), Object)
            Select Case name
                Case "mid", "substr"
                    Return Function(row)
                               Dim s = Str(a(0)(row)), st = CInt(Num(a(1)(row))) - 1
                               If st < 0 OrElse st >= s.Length Then Return ""
                               Dim n = If(a.Count > 2, CInt(Num(a(2)(row))), s.Length - st)
                               Return s.Substring(st, Math.Max(0, Math.Min(n, s.Length - st)))
                           End Function
                Case "left" : Return Function(row)
                                         Dim s = Str(a(0)(row))
                                         Return s.Substring(0, Math.Max(0, Math.Min(CInt(Num(a(1)(row))), s.Length)))
                                     End Function
                Case "right" : Return Function(row)
                                          Dim s = Str(a(0)(row)), n = Math.Max(0, Math.Min(CInt(Num(a(1)(row))), s.Length))
                                          Return s.Substring(s.Length - n)
                                      End Function
                Case "trim", "alltrim" : Return Function(row) Str(a(0)(row)).Trim()
                Case "ltrim" : Return Function(row) Str(a(0)(row)).TrimStart()
                Case "rtrim", "trimright" : Return Function(row) Str(a(0)(row)).TrimEnd()
                Case "uppercase", "ucase", "upper" : Return Function(row) Str(a(0)(row)).ToUpperInvariant()
                Case "lowercase", "lcase", "lower" : Return Function(row) Str(a(0)(row)).ToLowerInvariant()
                Case "length", "len" : Return Function(row) CDbl(Str(a(0)(row)).Length)
                Case "tonumber", "val" : Return Function(row) Num(a(0)(row))
                Case "totext", "cstr" : Return Function(row) Str(a(0)(row))
                Case "isnull" : Return Function(row)
                                           Dim v = a(0)(row)
                                           ' An empty or all-blank string counts as null here,
                                           ' whereas Crystal's IsNull is True only for a field
                                           ' that really is null, so an empty string gives False
                                           ' there.
                                           Return v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v).Trim() = "")
                                       End Function
                Case "year" : Return Function(row) CDbl(CDate(a(0)(row)).Year)
                Case "month" : Return Function(row) CDbl(CDate(a(0)(row)).Month)
                Case "day" : Return Function(row) CDbl(CDate(a(0)(row)).Day)
                Case "date", "datetime", "ctod", "dtos"
                    Return Function(row)
                               If a.Count >= 3 Then Return New Date(CInt(Num(a(0)(row))), CInt(Num(a(1)(row))), CInt(Num(a(2)(row))))
                               Dim v = a(0)(row)
                               If TypeOf v Is Date Then Return If(name = "dtos", CDate(v).ToString("yyyyMMdd"), CObj(CDate(v).Date))
                               Dim d As Date
                               If Date.TryParseExact(Str(v).Trim(), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse Date.TryParse(Str(v), d) Then Return d
                               Return Nothing
                           End Function
            End Select
            Throw New FormatException("Function " & name & " is not known to the report stand-in.")
        End Function

        Private Shared Function Field(ByVal row As IDictionary(Of String, Object), ByVal name As String) As Object
            Dim v As Object = Nothing
            If row.TryGetValue(name, v) Then Return v
            Dim dot = name.LastIndexOf("."c)
            If dot >= 0 AndAlso row.TryGetValue(name.Substring(dot + 1), v) Then Return v
            Throw New KeyNotFoundException("Field " & name & " is not in the report's tables.")
        End Function
        Friend Shared Function Str(ByVal v As Object) As String
            If v Is Nothing Then Return ""
            If TypeOf v Is Double Then Return CDbl(v).ToString(CultureInfo.InvariantCulture)
            Return CStr(v)
        End Function
        Friend Shared Function Num(ByVal v As Object) As Double
            If v Is Nothing Then Return 0
            If TypeOf v Is Double Then Return CDbl(v)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            Dim d As Double
            Return If(Double.TryParse(Str(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d), d, 0)
        End Function
        ''' <summary>Compares two values; strings without trailing blanks, as DBF text is padded. Nothing if either is null.</summary>
        Friend Shared Function Cmp(ByVal x As Object, ByVal y As Object) As Integer?
            If x Is Nothing OrElse y Is Nothing Then Return Nothing
            If TypeOf x Is Date OrElse TypeOf y Is Date Then
                If TypeOf x Is Date AndAlso TypeOf y Is Date Then Return Date.Compare(CDate(x), CDate(y))
                ' Comparing a date with a value that is not a date gives Nothing here, so the
                ' comparison is simply False, whereas Crystal's formula checker reports the
                ' mismatched types as an error.
                Return Nothing
            End If
            If TypeOf x Is String OrElse TypeOf y Is String Then Return String.CompareOrdinal(Str(x).TrimEnd(), Str(y).TrimEnd())
            If TypeOf x Is Boolean OrElse TypeOf y Is Boolean Then Return If(CBool(x) = CBool(y), 0, 1)
            Return Num(x).CompareTo(Num(y))
        End Function
    End Class
End Namespace
