' Stand-in for the Apollo database engine's API (Apollo.ApolloAPI, the sx_* calls): work areas by
' alias over real FoxPro DBF files, with index tags, seek, filters, queries, locate, append, delete,
' pack, zap, copy and create. The file work is in DbfEngine.vb. Single user: locks always succeed.
Imports ApolloEngine

Namespace Apollo
    Public Module ApolloAPI
        Public Const OPEN_READWRITE As Integer = 0
        Public Const OPEN_READONLY As Integer = 1
        Public Const OPEN_EXCLUSIVE As Integer = 2
        Public Const SDEFOX As Integer = 2

        Private ReadOnly Areas As New Dictionary(Of Integer, WorkArea)
        Private ReadOnly OpenOrder As New List(Of WorkArea)
        Private Cur As WorkArea
        Private HideDeletedDefault As Boolean
        Private ErrLevel As Integer = 1, CommitLvl As Integer, Translate, TurboRead As Boolean
        Private NewPath, NewAlias As String
        Private NewFields As New List(Of DbfField)

        ' ---------- work areas
        Private Function OpenArea(t As DbfTable, aliasName As String) As Integer
            Dim id = 1
            While Areas.ContainsKey(id) : id += 1 : End While
            Dim a As New WorkArea With {.Id = id, .AliasName = If(aliasName, ""), .T = t, .HideDeleted = HideDeletedDefault}
            Areas(id) = a : OpenOrder.Add(a) : Cur = a
            a.GoTop()
            Return id
        End Function

        ''' <summary>
        ''' The mode and driver arguments are not read. The table always opens shared for reading
        ''' and writing, and falls back to read-only only when the file denies write access. So
        ''' OPEN_READONLY does not stop writes, and OPEN_EXCLUSIVE does not keep other areas from
        ''' opening the same file. Apollo, by contrast, applies the open mode it is given.
        ''' </summary>
        Public Function sx_Use(ByVal file As String, ByVal aliasName As String, Optional ByVal mode As Integer = OPEN_READWRITE, Optional ByVal driver As Integer = SDEFOX) As Integer
            Dim t As DbfTable
            Try
                t = DbfTable.Acquire(file)
            Catch ex As Exception
                Warn("cannot open " & file & ": " & ex.Message)
                Return 0
            End Try
            If t Is Nothing Then Return 0
            Return OpenArea(t, aliasName)
        End Function

        Public Function sx_Select(ByVal area As Object) As Integer
            Dim prev = If(Cur Is Nothing, 0, Cur.Id)
            Dim a As WorkArea = Nothing
            If Areas.TryGetValue(CInt(ToNum(area)), a) Then Cur = a
            Return prev
        End Function

        Public Function sx_Alias() As String
            Return If(Cur Is Nothing, "", Cur.AliasName)
        End Function

        Public Function sx_Close() As Integer
            If Cur Is Nothing Then Return 0
            Cur.T.Release()
            Areas.Remove(Cur.Id) : OpenOrder.Remove(Cur)
            Cur = If(OpenOrder.Count > 0, OpenOrder(OpenOrder.Count - 1), Nothing)
            Return 1
        End Function

        Public Function sx_CloseAll() As Integer
            While Cur IsNot Nothing : sx_Close() : End While
            Return 1
        End Function

        ' ---------- settings (kept; date format and century drive date text)
        Public Function sx_SetDateFormat(ByVal format As Integer) As Integer
            Dim prev = XSettings.DateFormat
            XSettings.DateFormat = format
            Return prev
        End Function

        Public Function sx_SetCentury(ByVal value As Boolean) As Boolean
            Dim prev = XSettings.Century
            XSettings.Century = value
            Return prev
        End Function

        Public Function sx_SetSoftSeek(ByVal value As Boolean) As Boolean
            Dim prev = XSettings.SoftSeek
            XSettings.SoftSeek = value
            Return prev
        End Function

        ''' Hides deleted records in the current area and in areas opened later.
        Public Function sx_SetDeleted(ByVal value As Boolean) As Boolean
            Dim prev = HideDeletedDefault
            HideDeletedDefault = value
            If Cur IsNot Nothing Then Cur.HideDeleted = value
            Return prev
        End Function

        ''' <summary>
        ''' This setter and the next three (commit level, translate, turbo read) only store the
        ''' value and return the previous one. Nothing else in this stub reads them, so none of them
        ''' changes how the engine reports errors or reads and writes data, as they do in Apollo.
        ''' </summary>
        Public Function sx_ErrorLevel(ByVal level As Integer) As Integer
            Dim prev = ErrLevel : ErrLevel = level : Return prev
        End Function

        Public Function sx_CommitLevel(ByVal level As Integer) As Integer
            Dim prev = CommitLvl : CommitLvl = level : Return prev
        End Function

        Public Function sx_SetTranslate(ByVal value As Boolean) As Boolean
            Dim prev = Translate : Translate = value : Return prev
        End Function

        Public Function sx_SetTurboRead(ByVal value As Boolean) As Boolean
            Dim prev = TurboRead : TurboRead = value : Return prev
        End Function

        ' ---------- position
        Public Function sx_GoTop() As Integer
            If Cur Is Nothing Then Return 0
            Cur.GoTop() : Return Cur.RecNo
        End Function

        Public Function sx_GoBottom() As Integer
            If Cur Is Nothing Then Return 0
            Cur.GoBottom() : Return Cur.RecNo
        End Function

        Public Function sx_Go(ByVal recNo As Object) As Integer
            If Cur Is Nothing Then Return 0
            Cur.GoRec(CInt(ToNum(recNo))) : Return Cur.RecNo
        End Function

        Public Function sx_Skip(Optional ByVal count As Object = 1) As Integer
            If Cur Is Nothing Then Return 0
            Cur.Skip(CInt(ToNum(count))) : Return Cur.RecNo
        End Function

        Public Function sx_Eof() As Boolean
            Return Cur Is Nothing OrElse Cur.Eof
        End Function

        Public Function sx_Bof() As Boolean
            Return Cur Is Nothing OrElse Cur.Bof
        End Function

        Public Function sx_Found() As Boolean
            Return Cur IsNot Nothing AndAlso Cur.Found
        End Function

        Public Function sx_RecNo() As Integer
            Return If(Cur Is Nothing, 0, Cur.RecNo)
        End Function

        Public Function sx_RecCount() As Integer
            Return If(Cur Is Nothing, 0, Cur.T.Recs.Count)
        End Function

        ' ---------- fields
        Private Function Fld(name As Object) As Integer
            If Cur Is Nothing Then Return -1
            Dim i = Cur.T.FieldIndex(name)
            If i < 0 Then Warn("no field " & CStr(name) & " in " & Cur.T.Path)
            Return i
        End Function

        Public Function sx_FieldName(ByVal fieldNum As Integer) As String
            If Cur Is Nothing OrElse fieldNum < 1 OrElse fieldNum > Cur.T.Fields.Count Then Return ""
            Return Cur.T.Fields(fieldNum - 1).Name
        End Function

        ''' The field's stored text (padded; dates as yyyyMMdd; memo text).
        Public Function sx_GetString(ByVal field As String) As String
            Dim i = Fld(field)
            Return If(i < 0, "", Cur.T.GetText(Cur.Rec(), i))
        End Function

        Public Function sx_GetDouble(ByVal field As String) As Double
            Dim i = Fld(field)
            Return If(i < 0, 0, ToNum(Cur.T.GetValue(Cur.Rec(), i)))
        End Function

        Public Function sx_GetInteger(ByVal field As String) As Integer
            Return CInt(Math.Truncate(sx_GetDouble(field)))
        End Function

        Private Function PutValue(field As String, v As Object) As Integer
            Dim i = Fld(field)
            If i < 0 OrElse Cur.Eof Then Return 0
            Cur.T.Put(Cur.RecNo, i, v)
            Return 1
        End Function

        Public Function sx_PutString(ByVal field As String, ByVal value As Object) As Integer
            Return PutValue(field, value)
        End Function

        Public Function sx_PutDouble(ByVal field As String, ByVal value As Object) As Integer
            Return PutValue(field, ToNum(value))
        End Function

        Public Function sx_PutInteger(ByVal field As String, ByVal value As Object) As Integer
            Return PutValue(field, Math.Round(ToNum(value)))
        End Function

        ''' Takes a Date, or date text in the set date format (or yyyyMMdd); blank text clears it.
        Public Function sx_PutDateString(ByVal field As String, ByVal value As Object) As Integer
            Return PutValue(field, ToDate(value))
        End Function

        Public Function sx_PutMemo(ByVal field As String, ByVal text As Object) As Integer
            Return PutValue(field, ToStr(text))
        End Function

        ' ---------- records
        Public Function sx_AppendBlank() As Integer
            If Cur Is Nothing Then Return 0
            Cur.RecNo = Cur.T.Append() : Cur.Eof = False : Cur.Bof = False
            Return Cur.RecNo
        End Function

        Public Function sx_Append() As Integer
            Return sx_AppendBlank()
        End Function

        Public Function sx_Delete() As Integer
            If Cur Is Nothing OrElse Cur.Eof Then Return 0
            Cur.T.MarkDeleted(Cur.RecNo, True)
            Return 1
        End Function

        Public Function sx_Commit() As Integer
            If Cur IsNot Nothing Then Cur.T.Flush()
            Return 1
        End Function

        Public Function sx_Rlock(Optional ByVal recNo As Integer = 0) As Boolean
            Return Cur IsNot Nothing
        End Function

        Public Function sx_Unlock(Optional ByVal recNo As Integer = 0) As Integer
            Return 1
        End Function

        Public Function sx_Pack() As Integer
            If Cur Is Nothing Then Return 0
            Cur.T.Pack() : Cur.GoTop()
            Return 1
        End Function

        Public Function sx_Zap() As Integer
            If Cur Is Nothing Then Return 0
            Cur.T.Zap() : Cur.GoTop()
            Return 1
        End Function

        ' ---------- index tags, order, seek
        ''' Builds tag tagName on keyExpr (FOR condition optional) and stores it in indexFile
        ''' (blank: the table's own .CDX). The new tag becomes the order. Returns its number.
        Public Function sx_IndexTag(ByVal indexFile As String, ByVal tagName As String, ByVal keyExpr As String, Optional ByVal opt As Integer = 0, Optional ByVal descending As Boolean = False, Optional ByVal condition As String = "") As Integer
            If Cur Is Nothing Then Return 0
            Dim f = If(indexFile, "").Trim()
            f = If(f = "", Cur.T.IndexPath, If(FindFile(f), f))
            Dim n = Cur.T.AddTag(tagName, keyExpr, descending, condition, f, True)
            If n > 0 Then Cur.Order = n : Cur.GoTop()
            Return n
        End Function

        Public Function sx_Reindex() As Integer
            If Cur Is Nothing Then Return 0
            For Each t In Cur.T.Tags : Cur.T.BuildTag(t) : Next
            Cur.GoTop()
            Return 1
        End Function

        ' Reverses the order of the current tag (ascending becomes descending and back).
        Public Function sx_IndexFlip() As Integer
            If Cur Is Nothing OrElse Cur.Order = 0 Then Return 0
            Dim t = Cur.T.Tags(Cur.Order - 1)
            t.Descending = Not t.Descending
            t.Sorted.Reverse()
            Return 1
        End Function

        Public Function sx_TagArea(ByVal tagName As String) As Integer
            Return If(Cur Is Nothing, 0, Cur.T.TagNumber(tagName))
        End Function

        ''' Sets the order (0 = natural); returns the previous one. The record stays current.
        Public Function sx_SetOrder(ByVal order As Object) As Integer
            If Cur Is Nothing Then Return 0
            Dim prev = Cur.Order, n = CInt(ToNum(order))
            Cur.Order = If(n >= 1 AndAlso n <= Cur.T.Tags.Count, n, 0)
            Return prev
        End Function

        ''' Seeks key in the current order. Not found: end of file, or with soft seek on, the next key.
        Public Function sx_Seek(ByVal key As Object) As Boolean
            If Cur Is Nothing Then Return False
            Dim hit As Boolean
            Dim p = Cur.SeekPos(key, hit)
            Cur.Found = hit
            If p >= 0 AndAlso (hit OrElse XSettings.SoftSeek) Then Cur.SetPos(p) Else Cur.SetEof()
            Return hit
        End Function

        ' ---------- expressions
        Private Function Compile(expr As String, ByRef x As XNode) As Boolean
            x = Nothing
            If Cur Is Nothing Then Return False
            If String.IsNullOrWhiteSpace(expr) Then Return True
            Try
                x = XParser.Compile(expr, Cur.T)
                Return True
            Catch ex As Exception
                Warn("expression '" & expr & "': " & ex.Message)
                Return False
            End Try
        End Function

        ''' Sets (blank: clears) the query; returns how many records it lets through, at the first.
        Public Function sx_Query(ByVal expr As String) As Integer
            Dim x As XNode = Nothing
            If Not Compile(expr, x) Then Return 0
            Cur.QueryX = x
            Cur.GoTop()
            Return Cur.VisibleCount()
        End Function

        Public Function sx_SetFilter(ByVal expr As String) As Integer
            Dim x As XNode = Nothing
            If Not Compile(expr, x) Then Return 0
            Cur.FilterX = x
            Return 1
        End Function

        ''' Finds the next record (from the top, or after the current one when continuing) where
        ''' expr holds; direction below 0 searches backwards. Returns its number, 0 if none (end of file).
        Public Function sx_Locate(ByVal expr As String, Optional ByVal direction As Integer = 0, Optional ByVal continueSearch As Boolean = False) As Integer
            Dim x As XNode = Nothing
            If Not Compile(expr, x) OrElse x Is Nothing Then Return 0
            Return Cur.Locate(x, direction, continueSearch)
        End Function

        ''' Type of expr on the current record: 1 character, 2 numeric, 3 logical, 4 date; 0 if invalid.
        Public Function sx_EvalTest(ByVal expr As String) As Integer
            Dim x As XNode = Nothing
            If Not Compile(expr, x) OrElse x Is Nothing Then Return 0
            Try
                Dim v = XParser.Eval(x, Cur.T, Cur.Rec())
                If TypeOf v Is String Then Return 1
                If TypeOf v Is Boolean Then Return 3
                If TypeOf v Is Date Then Return 4
                Return 2
            Catch ex As Exception
                Return 0
            End Try
        End Function

        ' ---------- create and copy
        Public Function sx_CreateNew(ByVal file As String, ByVal aliasName As String, Optional ByVal driver As Integer = SDEFOX, Optional ByVal numFields As Integer = 0) As Integer
            NewPath = file : NewAlias = aliasName
            NewFields = New List(Of DbfField)
            Dim id = 1
            While Areas.ContainsKey(id) : id += 1 : End While
            Return id
        End Function

        Public Function sx_CreateField(ByVal name As String, ByVal type As String, ByVal length As Integer, Optional ByVal decimals As Integer = 0) As Integer
            Dim ty = If(String.IsNullOrEmpty(type), "C"c, Char.ToUpperInvariant(type.Trim()(0)))
            NewFields.Add(New DbfField With {.Name = name, .Type = ty, .Len = length, .Dec = decimals})
            Return NewFields.Count
        End Function

        ''' Writes the table defined by sx_CreateNew/sx_CreateField and opens it as the current area.
        Public Function sx_CreateExec() As Integer
            If NewPath Is Nothing Then Return 0
            Try
                Dim p = DbfTable.Create(NewPath, NewFields)
                NewPath = Nothing
                Return OpenArea(DbfTable.Acquire(p), NewAlias)
            Catch ex As Exception
                Warn("cannot create " & NewPath & ": " & ex.Message)
                Return 0
            End Try
        End Function

        Private Function CopyFields() As List(Of DbfField)
            Return Cur.T.Fields.ConvertAll(Function(f) f.Copy())
        End Function

        Public Function sx_CopyStructure(ByVal file As String, Optional ByVal aliasName As String = "") As Integer
            If Cur Is Nothing Then Return 0
            DbfTable.Create(file, CopyFields())
            Return 1
        End Function

        ''' Writes a table of the current structure: one record per field (FIELD_NAME, FIELD_TYPE, FIELD_LEN, FIELD_DEC).
        Public Function sx_CopyStructureExtended(ByVal file As String) As Integer
            If Cur Is Nothing Then Return 0
            Dim s As New List(Of DbfField) From {
                New DbfField With {.Name = "FIELD_NAME", .Type = "C"c, .Len = 10},
                New DbfField With {.Name = "FIELD_TYPE", .Type = "C"c, .Len = 1},
                New DbfField With {.Name = "FIELD_LEN", .Type = "N"c, .Len = 3},
                New DbfField With {.Name = "FIELD_DEC", .Type = "N"c, .Len = 3}}
            Dim t = DbfTable.Acquire(DbfTable.Create(file, s))
            For Each f In Cur.T.Fields
                Dim r = t.NewRecord()
                t.SetValue(r, 0, f.Name) : t.SetValue(r, 1, CStr(f.Type))
                t.SetValue(r, 2, f.Len) : t.SetValue(r, 3, f.Dec)
                t.Append(r)
            Next
            t.Release()
            Return 1
        End Function

        ''' Copies the records the current area shows (filter, query, deleted setting), in its order, to a new table.
        Public Function sx_CopyFile(ByVal file As String) As Integer
            If Cur Is Nothing Then Return 0
            Dim t = DbfTable.Acquire(DbfTable.Create(file, CopyFields()))
            Dim n = 0
            For pos = 0 To Cur.Count() - 1
                Dim rc = Cur.At(pos)
                If Cur.Visible(rc) Then t.AppendCopy(Cur.T, rc) : n += 1
            Next
            t.Release()
            Return n
        End Function

        ''' Appends the records of another table, fields matched by name; returns how many.
        Public Function sx_AppendFrom(ByVal file As String, Optional ByVal driver As Integer = SDEFOX, Optional ByVal scope As Object = Nothing) As Integer
            If Cur Is Nothing Then Return 0
            Dim src = DbfTable.Acquire(file)
            If src Is Nothing Then Warn("cannot open " & file) : Return 0
            Dim n = 0, last = src.Recs.Count
            For rc = 1 To last
                If Cur.HideDeleted AndAlso src.IsDeleted(rc) Then Continue For
                Cur.RecNo = Cur.T.AppendCopy(src, rc) : Cur.Eof = False : n += 1
            Next
            src.Release()
            Return n
        End Function
    End Module
End Namespace
