' Lets the user pick a DBF table from the data folder, view its fields with dictionary
' descriptions, build a filter expression, and extract the ticked fields of matching records into
' a preview grid that can be printed or saved as an Excel file. Load fills the table list and the
' condition list. Choosing a table writes its structure to struct.dbf, which xLoadGrid reads into
' Grid1 and the sCampo list. Extraction copies filtered records to tt.dbf, builds a Temp table
' from the ticked Grid1 rows, appends tt.dbf into it, rewrites struct.dbf from Temp and fills
' Grid2. These scratch files are shared between steps, so the order of the calls matters.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports ElteVan.RobotNet
Imports Apollo.ApolloAPI
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Compatibility
Imports System.IO
Imports Microsoft.Office.Interop



Public Class PCFUTL_Report_Gen1
    Dim DS As New DataTable("Tabela")
    Dim w_file As String
    Dim ii As Integer
    ''' <summary>
    ''' Count of ticked rows in Grid1, set during extraction and reused as the Temp field count and
    ''' the Grid2 data column count.
    ''' </summary>
    Dim mSelected As Integer
    ''' <summary>
    ''' Set by the Cancel button and polled by the extraction loop, which resets it when it stops.
    ''' </summary>
    Dim lCancel As Boolean = False
    ''' <summary>
    ''' Next free row index, used by Load for sFile and by xLoadGrid for sCampo after resetting it
    ''' to zero.
    ''' </summary>
    Dim mLin As Double = 0

    Private Sub PCFUTL_Report_Gen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w_Cond(9) As String
        Dim i As Integer
        sFile.MaxVisible = 20
        Dim d As New DirectoryInfo(mPath1)
        Dim Files() As IO.FileInfo
        ' LCase makes the match case-insensitive, so "PCF001.DBF" is kept because "pcf001.dbf" is
        ' Like "p*.dbf".
        Files = Array.FindAll(d.GetFiles(), Function(fi) LCase(fi.Name) Like "p*.dbf")
        ' Under Linux "<folder>\" is a name: the tables are the files "<folder>\PCFxxx.DBF" beside it.
        If Files.Length = 0 Then Files = Array.FindAll(d.Parent.GetFiles(), Function(fi) fi.Name.StartsWith(d.Name) AndAlso LCase(Mid(fi.Name, Len(d.Name) + 1)) Like "p*.dbf")

        Dim mCod As Object
        XUSE(fPCFDCT, "SHARE")
        ' Dictionary keys starting with "1" describe tables and keys starting with "2" describe
        ' fields.
        sx_SetOrder(sx_TagArea("PCFDCT1"))

        'SETUP list of Files PCF to run from
        For Each foundFile As IO.FileInfo In Files
            ' Drops the extension and keeps the text after the last slash, so "DATA\PCF001.DBF"
            ' becomes "DATA/PCF001" and then "PCF001".
            mCod = Path.GetFileName(foundFile.Name.ToUpper.Replace(".DBF", "").Replace("\", "/"))
            ' The key is "1" plus the code padded or cut to 8 characters plus 10 spaces; a
            ' non-zero sx_Eof after the seek is treated as not found, giving "?".
            sx_Seek("1" & Mid(mCod + Space(8), 1, 8) + Space(10))
            If sx_Eof() = 0 Then
                sFile.AddRow()
                ' Row text is "CODE - description"; sFile_SelChange takes characters 1-6 as the
                ' code and from character 9 as the description, e.g. "PCF001 - Stock" gives
                ' "PCF001" and "Stock".
                sFile.set_ItemText(mLin, 0, mCod & " - " & Trim(sx_GetString("D_NOME")))
            Else
                sFile.AddRow()
                sFile.set_ItemText(mLin, 0, mCod & " - " & "?")
            End If
            mLin = mLin + 1
        Next
        sx_Close()


        sCond.AllHeaderCaptions = "Condition"

        ' Tokens in xBase filter syntax that btnOK_Click appends to the filter text.
        w_Cond(0) = "="
        w_Cond(1) = ">"
        w_Cond(2) = "<"
        w_Cond(3) = "<="
        w_Cond(4) = ">="
        w_Cond(5) = "<>"
        w_Cond(6) = ".AND."
        w_Cond(7) = ".OR."
        w_Cond(8) = ".NOT."

        For i = 0 To 8
            sCond.AddRow()
            sCond.set_ItemText(i, 0, w_Cond(i))
        Next

        sCond.EditText = Space(8)
        sCond.MaxVisible = 9

        ' The progress bar and Cancel appear only during extraction, and extraction stays disabled
        ' until a table is chosen.
        pb1.Visible = False
        btnCriaFich.Enabled = False
        btnCancel.Visible = False

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub sFile_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sFile.SelChange
        Dim mFdesc As Object
        mFicheiro = mPath1 & Mid(sFile.EditText, 1, 6)
        mFdesc = Trim(Mid(sFile.EditText, 9, 40))
        XUSE(mFicheiro, "SHARE")
        ' Writes the chosen table's field list to struct.dbf in the working folder; the tables are
        ' closed before xLoadGrid reopens that file.
        sx_CopyStructureExtended("struct.dbf")
        sx_CloseAll()
        sMapName.Text = mFdesc
        Me.xLoadGrid()
        btnCriaFich.Enabled = True
    End Sub


    ''' <summary>
    ''' Each Grid1 row is tab-separated: columns 0 and 1 empty, 2 name, 3 dictionary description, 4
    ''' type, 5 length, 6 decimals. btnGeraFich_Click treats column 1 as the tick box and reads
    ''' columns 2, 4, 5 and 6.
    ''' </summary>
    Function xLoadGrid()
        Dim w_Fname, w_file As String
        Dim mAli, wDct As Object

        Me.Cursor = Cursors.WaitCursor
        ' Keeps only the header row before refilling.
        Grid1.Rows.Count = 1
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ScrollBars = ScrollBars.None
        ' The grid is disabled with scrollbars hidden while it fills, and both are restored at the
        ' end.
        Grid1.Enabled = False
        Refresh()

        w_file = "struct.dbf"

        mLin = 0
        sCampo.AllHeaderCaptions = "Field"
        sCampo.Clear()

        Dim mRec, w_field, wDesc, wStruct As Object
        Dim w_alias As String = ""
        Dim m_file As String = Mid(sFile.EditText, 1, 6)

        wStruct = sx_Use(w_file, "struct", mRec, SDEFOX)
        wDct = XUSE(fPCFDCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDCT1"))

        ' Two work areas are open; sx_Select chooses which one the following sx_ calls read.
        sx_Select(wStruct)
        sx_GoTop()
        mAli = sx_Alias()
        Do While sx_Eof() = 0

            w_Fname = Trim(sx_GetString("FIELD_NAME"))
            w_alias = ""
            w_alias = w_alias & Chr(9)
            w_alias = w_alias & Chr(9)
            w_alias = w_alias & w_Fname & Chr(9)


            sx_Select(wDct)
            ' The key is "2", the table code padded to 8, then the field name padded to 10, e.g.
            ' field NOME of PCF001 gives "2PCF001  NOME      ".
            sx_Seek("2" & Mid(m_file + Space(8), 1, 8) + Mid(w_Fname + Space(10), 1, 10))
            If sx_Eof() = 0 Then
                wDesc = sx_GetString("D_NOME")
            Else
                wDesc = ""
            End If

            sx_Select(wStruct)
            w_alias = w_alias & wDesc & Chr(9)

            w_field = sx_GetString("FIELD_TYPE")
            w_alias = w_alias & sx_GetString("FIELD_TYPE") & Chr(9)

            w_field = sx_GetString("FIELD_LEN")
            w_alias = w_alias & sx_GetString("FIELD_LEN") & Chr(9)

            w_field = sx_GetString("FIELD_DEC")
            w_alias = w_alias & sx_GetString("FIELD_DEC") & Chr(9)

            Grid1.AddItem(w_alias)


            sCampo.AddRow()
            sCampo.set_ItemText(mLin, 0, w_Fname)

            mLin = mLin + 1
            sx_Skip(1)
        Loop
        sx_CloseAll()

        ' The field dropdown shows at most 20 rows at once.
        If mLin > 20 Then
            sCampo.MaxVisible = 20
        Else
            sCampo.MaxVisible = mLin
        End If

        Grid1.ScrollBars = ScrollBars.Both
        Grid1.Enabled = True
        Grid1.Refresh()
        Me.Focus()
        Grid1.Focus()

        Me.Cursor = Cursors.Default
    End Function


    Private Sub btnGeraFich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriaFich.Click
        Dim mRec, w_rec, w_i As Object
        Dim w_DOM As Object
        Dim w_row As String

        Me.Cursor = Cursors.WaitCursor
        btnCancel.Visible = True
        mSelected = 0
        ' Column 1 of Grid1 holds the tick for each field row.
        For ii = 1 To Grid1.Rows.Count - 1
            Dim valo As Object
            valo = Grid1.GetData(ii, 1)
            valo = Grid1.GetData(ii, 2)
            If Grid1.GetData(ii, 1) = True Then
                mSelected = mSelected + 1
            End If
        Next

        ' Without a ticked field no Temp table can be built.
        If mSelected = 0 Then
            MsgBox("You must select al least one field.", MsgBoxStyle.Exclamation, mSystemName)
            btnCancel.Visible = False
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The filter is set before the copy, so tt.dbf holds only matching records with all their
        ' fields.
        sx_Use(mPath1 & Mid(sFile.EditText, 1, 6) & ".dbf", "Input", mRec, SDEFOX)
        sx_SetFilter(Trim(sFilter.Text))
        sx_CopyFile("tt.dbf")
        sx_CloseAll()

        w_file = "Temp"
        ' Temp gets one field per ticked row, defined from the name, type, length and decimals in
        ' columns 2, 4, 5 and 6.
        w_DOM = sx_CreateNew(w_file, "Temp", SDEFOX, mSelected)

        For ii = 1 To Grid1.Rows.Count - 1
            If Grid1.GetData(ii, 1) = True Then
                Dim w1, w2 As String
                Dim w4, w5 As Integer
                w1 = Trim(Grid1.GetData(ii, 2))
                w2 = Trim(Grid1.GetData(ii, 4))
                w4 = Grid1.GetData(ii, 5)
                w5 = Grid1.GetData(ii, 6)

                sx_CreateField(w1, w2, w4, w5)
            End If
        Next
        sx_CreateExec()
        sx_Close()

        sx_Use(w_file, "Temp", w_rec, SDEFOX)
        ' Fills Temp from tt.dbf; w_i then holds the record count used as the progress maximum and
        ' in the closing message.
        sx_AppendFrom("tt.dbf", SDEFOX, True)
        w_i = sx_RecCount()
        ' Overwrites struct.dbf with Temp's structure so the Grid2 headers follow Temp's field
        ' order.
        sx_CopyStructureExtended("struct.dbf")
        sx_CloseAll()

        Dim w_Fname, w_Ftype As String
        Dim w_Flen As Integer

        Grid2.Cols.Count = mSelected + 1

        ii = 1

        sx_Use("struct.dbf", "struct", mRec, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            w_Fname = sx_GetString("FIELD_NAME")
            w_Ftype = sx_GetString("FIELD_TYPE")
            w_Flen = CInt(sx_GetString("FIELD_LEN"))
            sx_GetString("FIELD_DEC")
            Grid2.Cols(ii).Caption = w_Fname
            ' Width is 10 pixels per character of field length, so a length of 30 gives 300.
            Grid2.Cols(ii).Width = w_Flen * 10
            ' Numeric fields are right-aligned, all other types left-aligned.
            If w_Ftype = "N" Then
                Grid2.Cols(ii).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
                Grid2.Cols(ii).TextAlignFixed = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
            Else
                Grid2.Cols(ii).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.LeftCenter
                Grid2.Cols(ii).TextAlignFixed = C1.Win.C1FlexGrid.TextAlignEnum.LeftCenter
            End If
            ii = ii + 1
            sx_Skip(1)
        Loop
        sx_Close()

        Grid2.Rows.Count = 1
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.Enabled = False
        Grid2.ScrollBars = ScrollBars.None

        mTmp = sx_Use(w_file, "Temp", mRec, SDEFOX)
        sx_Use("struct.dbf", "struct", mRec, SDEFOX)
        sx_Select(mTmp)
        sx_GoTop()


        Dim mCont As Object
        mCont = 0
        Me.Cursor = Cursors.WaitCursor

        pb1.Visible = True
        pb1.Maximum = w_i

        ' DoEvents lets a Cancel click run during the loop and set lCancel.
        Do While sx_Eof() = 0
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator.", MsgBoxStyle.Exclamation)
                btnCancel.Visible = False
                pb1.Visible = False
                lCancel = False
                Grid2.Enabled = True
                Grid2.ScrollBars = ScrollBars.Both
                Grid2.Refresh()
                Exit Sub

            End If
            ' The leading tab leaves fixed column 0 empty; fields are then read by position 1 to
            ' mSelected.
            w_row = Chr(9)
            For ii = 1 To mSelected
                w_row = w_row & sx_GetString(sx_FieldName(ii)) & Chr(9)
            Next
            Grid2.AddItem(w_row)

            sx_Select(mTmp)
            mCont += 1
            ' The bar updates only every 50 records, so 120 records update it at 50 and 100.
            If mCont Mod 50 = 0 Then
                pb1.Value = mCont
                pb1.Refresh()
            End If
            sx_Skip(1)
            Me.Cursor = Cursors.WaitCursor
        Loop
        sx_CloseAll()
        Grid2.Enabled = True
        Grid2.ScrollBars = ScrollBars.Both
        Grid2.Refresh()
        pb1.Visible = False
        btnCancel.Visible = False
        Me.Cursor = Cursors.Default
        MsgBox("Extracted " & w_i & " registers", MsgBoxStyle.Information, mSystemName)
    End Sub

    Function xAddRecordsToMdb()

    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        PrintDoc.DefaultPageSettings.Landscape = True
        PrintDoc.DefaultPageSettings.Margins.Left = 150
        Grid2.PrintParameters.HeaderFont = New Font("Arial Black", 12, FontStyle.Bold)
        Grid2.PrintParameters.FooterFont = New Font("Arial Narrow", 8, FontStyle.Italic)

        ' The header shows the company and map name; the footer shows today's date and the page
        ' placeholders {0} and {1}.
        Grid2.PrintGrid(Trim(sMapName.Text) _
        , CType(81, C1.Win.C1FlexGrid.PrintGridFlags), Trim(mCompany) + vbCrLf + Trim(sMapName.Text) _
        , Format(Date.Now, "d") + vbTab + "Pagª {0} of {1}")

    End Sub


    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        If Trim(sFile.EditText) = "" Then
            MsgBox("Select the file you wish to use.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If Trim(sFilter.Text) = "" Then
            MsgBox("Define the filter (Field, Condition and Value)", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mRec As Object
        ' The table is opened first so field names in the filter can be evaluated against it.
        sx_Use(mPath1 & Mid(sFile.EditText, 1, 6) & ".dbf", "Input", mRec, SDEFOX)

        ' Only a result of 3 is reported as a valid expression.
        If sx_EvalTest(Trim(sFilter.Text)) = 3 Then
            MsgBox("Filter expression is OK", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Filter expression is invalid.", MsgBoxStyle.Critical)
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Prints Grid2 landscape with the map name as title, the same settings as btnPrint_Click.
    ''' </summary>
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        PrintDoc.DefaultPageSettings.Landscape = True
        PrintDoc.DefaultPageSettings.Margins.Left = 150
        Grid2.PrintParameters.HeaderFont = New Font("Arial Black", 12, FontStyle.Bold)
        Grid2.PrintParameters.FooterFont = New Font("Arial Narrow", 8, FontStyle.Italic)

        Grid2.PrintGrid(Trim(sMapName.Text) _
        , CType(81, C1.Win.C1FlexGrid.PrintGridFlags), Trim(mCompany) + vbCrLf + Trim(sMapName.Text) _
        , Format(Date.Now, "d") + vbTab + "Pagª {0} of {1}")

    End Sub

    Private Sub miExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExcel.Click
        ' Any failure below, including the save or starting Excel, jumps to L0.
        On Error GoTo L0

        Dim mFold As String
        mFold = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim m_arquivo As String

        Dim mMapName As String = Trim(sMapName.Text)

        If mMapName = "" Then
            ' An empty map name falls back to "Temp.xls" in the user's Documents folder.
            mMapName = "Temp"
        End If

        m_arquivo = mFold + "\" + mMapName + ".xls"
        ' Paths longer than 96 characters are refused before anything is written.
        If Len(m_arquivo) > 96 Then
            MsgBox("Path to the Excel file cannot exceed 96 characters", MsgBoxStyle.Critical)
            Exit Sub
        End If

        MsgBox("Filwe save will be next " & m_arquivo, MsgBoxStyle.Information, mSystemName)
        If File.Exists(m_arquivo) Then
            ' A previous file of the same name is deleted before saving.
            File.Delete(m_arquivo)
        End If

        ' Only visible rows and columns are written.
        Grid2.SaveExcel(m_arquivo, mMapName, C1.Win.C1FlexGrid.FileFlags.VisibleOnly)

        If MsgBox("File created with success. Open Excel now?", MsgBoxStyle.YesNo, "RobotNet") = MsgBoxResult.Yes Then
            ' Starts Excel through interop, shows it and opens the new file.
            Dim xlApp1 As New Excel.ApplicationClass
            xlApp1.Visible = True
            Dim xlWB1 As Excel.Worksheet
            xlWB1 = xlApp1.Workbooks.Open(m_arquivo).Worksheets(1)
        End If
        Exit Sub

L0:
        MsgBox("Error oppening Excel.", MsgBoxStyle.Critical)
        Exit Sub

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only sets the flag; the extraction loop notices it on its next record and cleans up.
        lCancel = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parts are joined with no separators after trimming, so "VALOR", ">" and "100" give
        ' "VALOR>100", and a later ".AND." clause is appended directly.
        sFilter.Text = Trim(sFilter.Text) & Trim(sCampo.EditText) & Trim(sCond.EditText) & Trim(sValor.Text)
        sCampo.EditText = ""
        sCond.EditText = ""
        sValor.Text = ""
    End Sub
End Class
