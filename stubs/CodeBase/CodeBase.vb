' Stand-in for the CodeBase database engine (code4*, d4*, f4*, date4format calls): opens the same
' real FoxPro DBF files through the Apollo stand-in's data layer (shared tables, tags read from the
' table's .CDX, keys in memory), with positioning by tag, seek, skip, field access, append.
' Handles are plain numbers: a data handle d; a field handle d*4096 + field number; a tag handle
' d*4096 + 2048 + tag number. Deleted records are not hidden (CodeBase's default).
Imports ApolloEngine

Namespace CodeBase
    Public Module CodeBaseAPI
        Public Const r4success As Integer = 0, r4found As Integer = 1, r4after As Integer = 2, r4eof As Integer = 3, r4bof As Integer = 4

        Private ReadOnly Sessions As New Dictionary(Of Integer, List(Of Integer))
        Private ReadOnly Datas As New Dictionary(Of Integer, WorkArea)
        Private LastHandle As Integer

        Private Function Data(d As Object) As WorkArea
            Dim a As WorkArea = Nothing
            Datas.TryGetValue(CInt(ToNum(d)), a)
            Return a
        End Function

        Private Function FieldOf(f As Object, ByRef fi As Integer) As WorkArea
            Dim h = CInt(ToNum(f))
            fi = h Mod 4096 - 1
            Dim a = Data(h \ 4096)
            If a Is Nothing OrElse fi < 0 OrElse fi >= a.T.Fields.Count Then Return Nothing
            Return a
        End Function

        ' ---------- sessions
        Public Function code4init() As Integer
            LastHandle += 1
            Sessions(LastHandle) = New List(Of Integer)
            Return LastHandle
        End Function

        ''' Closes every data file the session opened.
        Public Function code4close(ByVal cb As Integer) As Integer
            Dim l As List(Of Integer) = Nothing
            If Sessions.TryGetValue(cb, l) Then
                For Each d In l.ToArray() : d4close(d) : Next
            End If
            Return r4success
        End Function

        Public Function code4initUndo(ByVal cb As Integer) As Integer
            code4close(cb)
            Sessions.Remove(cb)
            Return r4success
        End Function

        ' ---------- data files
        ''' Opens a table (name with or without .dbf); 0 if it cannot be opened.
        Public Function d4open(ByVal cb As Integer, ByVal name As String) As Integer
            Dim t As DbfTable
            Try
                t = DbfTable.Acquire(name)
            Catch ex As Exception
                Warn("cannot open " & name & ": " & ex.Message)
                Return 0
            End Try
            If t Is Nothing Then Warn("cannot open " & name) : Return 0
            LastHandle += 1
            Dim a As New WorkArea With {.Id = LastHandle, .T = t}
            a.GoTop()
            Datas(a.Id) = a
            Dim l As List(Of Integer) = Nothing
            If Sessions.TryGetValue(cb, l) Then l.Add(a.Id)
            Return a.Id
        End Function

        Public Function d4close(ByVal d As Integer) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4success
            a.T.Release()
            Datas.Remove(d)
            For Each l In Sessions.Values : l.Remove(d) : Next
            Return r4success
        End Function

        Public Function d4numFields(ByVal d As Integer) As Integer
            Dim a = Data(d)
            Return If(a Is Nothing, 0, a.T.Fields.Count)
        End Function

        Public Function d4field(ByVal d As Integer, ByVal name As String) As Integer
            Dim a = Data(d)
            Dim fi = If(a Is Nothing, -1, a.T.FieldIndex(name))
            If fi < 0 Then Warn("no field " & name) : Return 0
            Return d * 4096 + fi + 1
        End Function

        ''' Field handle of field number j (1-based).
        Public Function d4fieldJ(ByVal d As Integer, ByVal j As Integer) As Integer
            Return If(j >= 1 AndAlso j <= d4numFields(d), d * 4096 + j, 0)
        End Function

        ' ---------- tags and position
        Public Function d4tag(ByVal d As Integer, ByVal name As String) As Integer
            Dim a = Data(d)
            Dim n = If(a Is Nothing, 0, a.T.TagNumber(name))
            Return If(n > 0, d * 4096 + 2048 + n, 0)
        End Function

        ''' Selects a tag as the order (0: record order).
        Public Function d4tagSelect(ByVal d As Integer, ByVal tag As Object) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4success
            Dim h = CInt(ToNum(tag))
            a.Order = If(h = 0, 0, h Mod 4096 - 2048)
            If a.Order < 0 OrElse a.Order > a.T.Tags.Count Then a.Order = 0
            Return r4success
        End Function

        ''' Goes to the record at this fraction (0 to 1) of the selected order.
        Public Function d4positionSet(ByVal d As Integer, ByVal fraction As Double) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4eof
            Dim n = a.Count()
            If n = 0 Then a.SetEof() : Return r4eof
            a.SetPos(CInt(Math.Max(0, Math.Min(n - 1, Math.Round(fraction * (n - 1))))))
            Return r4success
        End Function

        ''' Seeks in the selected tag: r4success when found, r4after on the next key, r4eof past the end.
        Public Function d4seek(ByVal d As Integer, ByVal key As Object) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4eof
            Dim hit As Boolean
            Dim p = a.SeekPos(key, hit)
            If p < 0 Then a.SetEof() : Return r4eof
            a.SetPos(p)
            Return If(hit, r4success, r4after)
        End Function

        Public Function d4skip(ByVal d As Integer, Optional ByVal n As Integer = 1) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4eof
            a.Skip(n)
            Return If(a.Eof, r4eof, If(a.Bof, r4bof, r4success))
        End Function

        Public Function d4go(ByVal d As Integer, ByVal recNo As Integer) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4eof
            a.GoRec(recNo)
            Return If(a.Eof, r4eof, r4success)
        End Function

        Public Function d4eof(ByVal d As Integer) As Boolean
            Dim a = Data(d)
            Return a Is Nothing OrElse a.Eof
        End Function

        Public Function d4recNo(ByVal d As Integer) As Integer
            Dim a = Data(d)
            Return If(a Is Nothing, 0, a.RecNo)
        End Function

        ' ---------- append
        ''' Starts a new record from the current one's contents; f4assign fills it, d4append adds it.
        Public Function d4appendStart(ByVal d As Integer, Optional ByVal useMemo As Integer = 0) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4eof
            a.AppendBuf = CType(a.Rec().Clone(), Byte())
            Return r4success
        End Function

        Public Function d4append(ByVal d As Integer) As Integer
            Dim a = Data(d)
            If a Is Nothing Then Return r4eof
            a.RecNo = a.T.Append(If(a.AppendBuf, a.T.NewRecord()))
            a.AppendBuf = Nothing : a.Eof = False : a.Bof = False
            Return r4success
        End Function

        ' ---------- fields
        Private Function Buf(a As WorkArea) As Byte()
            Return If(a.AppendBuf, a.Rec())
        End Function

        ''' The field's stored text (dates as yyyyMMdd; memo fields give their text).
        Public Function f4str(ByVal field As Integer) As String
            Dim fi As Integer
            Dim a = FieldOf(field, fi)
            Return If(a Is Nothing, "", a.T.GetText(Buf(a), fi))
        End Function

        Public Function f4memoStr(ByVal field As Integer) As String
            Return f4str(field)
        End Function

        Public Function f4len(ByVal field As Integer) As Integer
            Dim fi As Integer
            Dim a = FieldOf(field, fi)
            Return If(a Is Nothing, 0, a.T.Fields(fi).Len)
        End Function

        ''' Copies at most length characters of the field into text (a memo field: all its text, so a
        ''' field-by-field copy to another table carries the memo); returns how many.
        Public Function f4nCpy(ByVal field As Integer, ByRef text As String, ByVal length As Integer) As Integer
            Dim fi As Integer
            Dim a = FieldOf(field, fi)
            Dim s = f4str(field)
            If a IsNot Nothing AndAlso a.T.Fields(fi).Type = "M"c Then length = s.Length
            text = If(s.Length > length, s.Substring(0, Math.Max(0, length)), s)
            Return text.Length
        End Function

        ''' Stores a value in the field (of the record being appended, else the current record).
        Public Function f4assign(ByVal field As Integer, ByVal value As Object) As Integer
            Dim fi As Integer
            Dim a = FieldOf(field, fi)
            If a Is Nothing Then Return r4eof
            If a.AppendBuf IsNot Nothing Then
                a.T.SetValue(a.AppendBuf, fi, value)
            ElseIf Not a.Eof Then
                a.T.Put(a.RecNo, fi, value)
            End If
            Return r4success
        End Function

        ''' Formats a CCYYMMDD date by a picture: C century, Y year, M month, D day digits; other characters as they are.
        Public Function date4format(ByVal dateText As String, ByRef result As String, ByVal picture As String) As Integer
            Dim s = If(dateText, "").PadRight(8).Substring(0, 8)
            Dim b As New System.Text.StringBuilder()
            Dim used As New Dictionary(Of Char, Integer) From {{"C"c, 0}, {"Y"c, 0}, {"M"c, 0}, {"D"c, 0}}
            Dim start As New Dictionary(Of Char, Integer) From {{"C"c, 0}, {"Y"c, 2}, {"M"c, 4}, {"D"c, 6}}
            For Each c In If(picture, "")
                Dim u = Char.ToUpperInvariant(c)
                If used.ContainsKey(u) AndAlso used(u) < 2 Then
                    b.Append(s(start(u) + used(u))) : used(u) += 1
                Else
                    b.Append(c)
                End If
            Next
            result = b.ToString()
            Return r4success
        End Function
    End Module
End Namespace
