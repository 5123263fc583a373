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

    ''' <summary>A date field of the current record as dd/MM/yyyy, blank when empty or the no-date 1/1/1900.</summary>
    Function xcDate(ByVal mField As String) As String
        Dim s As String = Trim(sx_GetString(mField))
        If Len(s) <> 8 OrElse Not IsNumeric(s) OrElse s <= "19000101" Then Return ""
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
                    sx_PutDouble(c.ColumnName, If(IsDBNull(r(c)), 0.0, CDbl(r(c))))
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


    ''' <summary>Code and name (zCliCode/zCliName) of the client at record mPointerP2 of PCFCLI.</summary>
    Function xcCliFromPointer() As Boolean
        XUSE(fPCFCLI, "SHARE")
        sx_Go(mPointerP2)
        Dim ok As Boolean = sx_Eof() = False
        zCliCode = IIf(ok, sx_GetString("C_CLIENT"), "") : zCliName = IIf(ok, sx_GetString("C_NAME"), "")
        sx_Close()
        Return ok
    End Function

    ''' <summary>Code and name (zFornCode/zFornName) of the supplier at record mPointerP2 of PCFFOR.</summary>
    Function xcForFromPointer() As Boolean
        XUSE(fPCFFOR, "SHARE")
        sx_Go(mPointerP2)
        Dim ok As Boolean = sx_Eof() = False
        zFornCode = IIf(ok, sx_GetString("F_SUPPLIER"), "") : zFornName = IIf(ok, sx_GetString("F_NAME"), "")
        sx_Close()
        Return ok
    End Function

    ''' <summary>
    ''' Document lines and stock movements of one client (mType "2") or supplier ("1") from PCFMOV
    ''' (PCFMOV7 = A_TYPE + A_CLIENT + DTOS(A_DATE)) between two dates, valued after discounts.
    ''' </summary>
    Function xcTrans(ByVal mType As String, ByVal mCode As String, ByVal dFrom As Date, ByVal dTo As Date) As DataTable
        Dim dt As DataTable = xcTable("DATE;DOC_TP;NUMBER;PRODUCT;DESCRIPT;QUANT:N;UNIT:N;DESCT:N;VALUE:N")
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV7"))
        sx_SetSoftSeek(True) : sx_Seek(mType & mCode & DTOS(dFrom)) : sx_SetSoftSeek(False)
        Do While sx_Eof() = False AndAlso sx_GetString("A_TYPE") = mType AndAlso sx_GetString("A_CLIENT") = mCode
            If sx_GetString("A_DATE") > DTOS(dTo) Then Exit Do
            Dim q As Double = sx_GetDouble("A_QUANT"), u As Double = sx_GetDouble("A_UNIT"), v As Double = q * u
            For Each d As String In New String() {"A_DESCT", "A_DESCT2", "A_DESCT3", "A_DESCT4"}
                v = v * (1 - sx_GetDouble(d) / 100)
            Next
            dt.Rows.Add(xcDate("A_DATE"), sx_GetString("A_DOC_TP"), Trim(sx_GetString("A_NUMBER")), Trim(sx_GetString("A_PRODUCT")),
                        Trim(sx_GetString("A_DESC_1")), q, u, sx_GetDouble("A_DESCT"), Math.Round(v, 2), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        Return dt
    End Function

    ''' <summary>
    ''' Documents of a client (PCFFCT) or supplier (PCFENT), key F_CLIENT + DTOS(F_INV_DT) under
    ''' tag mTag; mTypes lists the document types shown ("" all). Suppliers' documents have no
    ''' received amount.
    ''' </summary>
    Function xcDocs(ByVal mFile As String, ByVal mTag As String, ByVal mCode As String, ByVal mTypes As String) As DataTable
        Dim dt As DataTable = xcTable("TYPE;NUMBER;DATE;STATUS;DUE;TOTAL:N;VAT:N;RECEIVED:N")
        Dim xCli As Boolean = mFile = fPCFFCT
        XUSE(mFile, "SHARE")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek(mCode)
        Do While sx_Eof() = False AndAlso sx_GetString("F_CLIENT") = mCode
            Dim tp As String = sx_GetString("F_TYPE")
            If mTypes = "" OrElse InStr(mTypes, Trim(tp)) > 0 Then
                dt.Rows.Add(tp, Trim(sx_GetString("F_NUMBER")), xcDate("F_INV_DT"), sx_GetString("F_STATUS"), xcDate("F_PREV_DT"),
                            sx_GetDouble("F_TOTLIQ"), sx_GetDouble("F_IVA"), If(xCli, sx_GetDouble("F_RECVD"), 0.0), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Return dt
    End Function

    ''' <summary>Lines of document mNumber of a client (mType "2") or supplier ("1"), PCFMOV2.</summary>
    Function xcLines(ByVal mType As String, ByVal mNumber As String) As DataTable
        Dim dt As DataTable = xcTable("PRODUCT;DESCRIPT;QUANT:N;UNIT:N;DESCT:N;VAT:N")
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        sx_Seek(mType & mNumber)
        Do While sx_Eof() = False AndAlso sx_GetString("A_TYPE") = mType AndAlso Trim(sx_GetString("A_NUMBER")) = Trim(mNumber)
            dt.Rows.Add(Trim(sx_GetString("A_PRODUCT")), Trim(sx_GetString("A_DESC_1")), sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"),
                        sx_GetDouble("A_DESCT"), sx_GetDouble("A_IVA"), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        Return dt
    End Function

    ''' <summary>The filters of the client and supplier reports: status, type, region, salesperson.</summary>
    Sub xcFilters(ByVal sStatus As ComboBox, ByVal sType As ComboBox, ByVal sRegion As ComboBox, ByVal sVend As ComboBox)
        sStatus.Items.AddRange(New Object() {"All", "A - Active", "X - Frozen"}) : sStatus.SelectedIndex = 1
        xcCombo(sType, fPCFTIP, "T_CODE", "T_NAME")
        xcCombo(sRegion, fPCFREG, "R_CODE", "R_NAME")
        If sVend IsNot Nothing Then xcCombo(sVend, fPCFVEN, "A_CODE", "A_NAME")
    End Sub

    ''' <summary>True when the current record (field prefix "C_" client, "F_" supplier) passes the filters.</summary>
    Function xcPass(ByVal mPref As String, ByVal sStatus As ComboBox, ByVal sType As ComboBox, ByVal sRegion As ComboBox, ByVal sVend As ComboBox) As Boolean
        If sStatus.SelectedIndex > 0 AndAlso sx_GetString(mPref & "STATUS") <> xcCode(sStatus) Then Return False
        If xcCode(sType) <> "" AndAlso Trim(sx_GetString(mPref & "TYPE")) <> Left(xcCode(sType), 1) Then Return False
        If xcCode(sRegion) <> "" AndAlso Trim(sx_GetString(mPref & "REGION")) <> xcCode(sRegion) Then Return False
        If sVend IsNot Nothing AndAlso xcCode(sVend) <> "" AndAlso Trim(sx_GetString(mPref & "VEND")) <> xcCode(sVend) Then Return False
        Return True
    End Function

End Module
