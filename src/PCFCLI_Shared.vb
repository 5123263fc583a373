Imports System.IO
Imports Apollo.ApolloAPI

''' <summary>
''' Helpers of the client and supplier screens (PCFCLI_*, PCFFOR_*, PCFMAP_CLI_*, PCFMAP_FOR_*):
''' the lists they show (a DataTable whose last column "REC" keeps the record number and is hidden
''' in the grid), dates read from the tables, the combos of code tables, and the temporary tables
''' in mTempFolder their reports read (names starting with T, so CRPrint points the report there).
''' </summary>
Friend Module PCFCLI_Shared

    ''' <summary>A list with the columns "NAME" or "NAME:N" (numeric), ";" separated, plus "REC".</summary>
    Function xcTable(ByVal mCols As String) As DataTable
        Dim dt As New DataTable("List")
        For Each c As String In mCols.Split(";"c)
            Dim p() As String = c.Split(":"c)
            dt.Columns.Add(p(0), If(p.Length > 1, GetType(Double), GetType(String)))
        Next
        dt.Columns.Add("REC", GetType(Integer))
        Return dt
    End Function

    ''' <summary>Shows the list in the grid: read-only, whole rows, numbers right-aligned, REC hidden.</summary>
    Sub xcShow(ByVal g As DataGridView, ByVal dt As DataTable)
        g.DataSource = dt
        g.ReadOnly = True : g.AllowUserToAddRows = False : g.AllowUserToDeleteRows = False
        g.SelectionMode = DataGridViewSelectionMode.FullRowSelect : g.MultiSelect = False
        g.RowHeadersVisible = False
        For Each c As DataGridViewColumn In g.Columns
            If c.ValueType Is GetType(Double) Then
                c.DefaultCellStyle.Format = "#,##0.00" : c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
        Next
        If g.Columns.Contains("REC") Then g.Columns("REC").Visible = False
        g.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub

    ''' <summary>Record number (REC) of the grid's current row, 0 when there is none.</summary>
    Function xcRec(ByVal g As DataGridView) As Integer
        If g.CurrentRow Is Nothing OrElse Not g.Columns.Contains("REC") Then Return 0
        Return CInt(Val(g.CurrentRow.Cells("REC").Value & ""))
    End Function

    ''' <summary>A date field of the current record as dd/MM/yyyy, blank when empty.</summary>
    Function xcDate(ByVal mField As String) As String
        Dim s As String = Trim(sx_GetString(mField))
        If Len(s) <> 8 OrElse Not IsNumeric(s) Then Return ""
        Return Mid(s, 7, 2) & "/" & Mid(s, 5, 2) & "/" & Mid(s, 1, 4)
    End Function

    ''' <summary>A date typed on screen, or mNodate when it is blank or not a date.</summary>
    Function xcToDate(ByVal mText As String) As Date
        If IsDate(Trim(mText)) Then Return CDate(Trim(mText))
        Return mNodate
    End Function

    ''' <summary>Fills a combo with "code - name" from a code table (codes are read back up to " - ").</summary>
    Sub xcCombo(ByVal cb As ComboBox, ByVal mFile As String, ByVal mCode As String, ByVal mName As String)
        cb.Items.Clear() : cb.Items.Add("")
        If Not File.Exists(mFile & ".DBF") And Not File.Exists(mFile & ".dbf") Then Exit Sub
        XUSE(mFile, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = False
            cb.Items.Add(Trim(sx_GetString(mCode)) & " - " & Trim(sx_GetString(mName)))
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    ''' <summary>The code part of a combo entry "code - name" (or the typed text).</summary>
    Function xcCode(ByVal cb As ComboBox) As String
        Dim s As String = cb.Text
        Dim k As Integer = InStr(s, " - ")
        Return Trim(If(k > 0, Left(s, k - 1), s))
    End Function

    ''' <summary>Shows the combo entry whose code is mCode (or the code alone when it is not listed).</summary>
    Sub xcSetCombo(ByVal cb As ComboBox, ByVal mCode As String)
        For Each it As Object In cb.Items
            If Trim(mCode) <> "" AndAlso CStr(it).StartsWith(Trim(mCode) & " - ") Then cb.Text = CStr(it) : Exit Sub
        Next
        cb.Text = Trim(mCode)
    End Sub

    ''' <summary>
    ''' Writes the list (REC left out) to the temporary table w_file (text columns sized to their
    ''' longest value, numeric ones N 14,2) and shows report mRpt from the reports folder on it.
    ''' </summary>
    Sub xcPrint(ByVal dt As DataTable, ByVal w_file As String, ByVal mRpt As String, ByVal mName As String)
        File.Delete(w_file & ".DBF") : File.Delete(w_file & ".CDX")
        Dim cols As New List(Of DataColumn)
        For Each c As DataColumn In dt.Columns
            If c.ColumnName <> "REC" Then cols.Add(c)
        Next
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, cols.Count)
        For Each c As DataColumn In cols
            If c.DataType Is GetType(Double) Then
                sx_CreateField(c.ColumnName, "N", 14, 2)
            Else
                Dim w As Integer = 1
                For Each r As DataRow In dt.Rows
                    w = Math.Max(w, Len(r(c) & ""))
                Next
                sx_CreateField(c.ColumnName, "C", Math.Min(w, 254), 0)
            End If
        Next
        sx_CreateExec()
        sx_Close()
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        For Each r As DataRow In dt.Rows
            sx_AppendBlank()
            For Each c As DataColumn In cols
                If c.DataType Is GetType(Double) Then
                    sx_PutDouble(c.ColumnName, Val(r(c) & ""))
                Else
                    sx_PutString(c.ColumnName, r(c) & "")
                End If
            Next
        Next
        sx_Commit()
        sx_Close()
        mReport = mPath8 & mRpt
        mRepName = mName
        mSubRep = "" : mPrtFilter = "" : mSelectedSort = "" : mChangeSeq = False
        If Not File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Steps from record mRec of the table (open, in the order of the list: mSeqP 1 code, 2 name,
    ''' 3 VAT number, tags TAG1..TAG3) by mDir records; returns the new record, or 0 at either end.
    ''' </summary>
    Function xcStep(ByVal mFile As String, ByVal mTag As String, ByVal mRec As Integer, ByVal mDir As Integer) As Integer
        XUSE(mFile, "SHARE")
        If mSeqP >= 1 And mSeqP <= 3 Then sx_SetOrder(sx_TagArea(mTag & mSeqP))
        sx_Go(mRec)
        sx_Skip(mDir)
        Dim r As Integer = 0
        If Not sx_Eof() And Not sx_Bof() Then r = sx_RecNo()
        sx_Close()
        If r = 0 Then MsgBox(IIf(mDir > 0, "End of File", "Beginning of File"), MsgBoxStyle.Information, mSystemName)
        Return r
    End Function

End Module
