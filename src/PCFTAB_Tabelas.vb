' Maintains the small code and description lookup tables stored together in the PCFTAB file,
' showing the one chosen by the shared mTabela id in Grid1 and editing it through the sCode and
' sName boxes. Get_Table_Items fills the grid with each row's code, description and record number.
' A grid click or Enter passes the chosen record number to xDecideWhatToDo, which either loads
' that row for editing or deletes it, depending on mFunction. xEditUpdate writes the edit back or
' appends a new row, then reloads the grid. Keys, the context menu and the buttons switch
' mFunction, print, or rebuild table K or X.
Imports Apollo.ApolloAPI

Public Class PCFTAB_Tabelas
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row picked in the grid. 0 means no stored row is selected, which sends
    ''' xEditUpdate down its append path.
    ''' </summary>
    Dim mTblRec As Double = 0
    ''' <summary>
    ''' Gates xDecideWhatToDo; it is set True whenever modify or delete mode is entered.
    ''' </summary>
    Dim mGridActive As Boolean = True
    ''' <summary>
    ''' Current mode: "Modify", "Add" or "Delete". It decides whether a picked row is loaded or
    ''' deleted, and whether saving updates a row or appends one.
    ''' </summary>
    Dim mFunction = "Modify"
    Dim x As Object
    ''' <summary>
    ''' Loads the grid first, then sets the header and sizes the code box to the selected table's
    ''' code length, e.g. 3 characters for K, which xEditUpdate also enforces. An unknown id shows
    ''' an error and disposes the form.
    ''' </summary>
    Private Sub PCFTAB_Tipos_Obra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()
        Get_Table_Items()
        Grid1.Focus()
        If mTabela = "G" Then
            NicePanel1.HeaderText = "Contract Types"
            sCode.MaxLength = 1
            sCode.Width = 24
        ElseIf mTabela = "M" Then
            NicePanel1.HeaderText = "Credit Note Reasons"
            sCode.MaxLength = 1
            sCode.Width = 24
        ElseIf mTabela = "X" Then
            NicePanel1.HeaderText = "Generic References"
            sCode.MaxLength = 12
            sCode.Width = 90
        ElseIf mTabela = "K" Then
            NicePanel1.HeaderText = "Marketing Activities (MKT)"
            sCode.MaxLength = 3
            sCode.Width = 30
        ElseIf mTabela = "U" Then
            NicePanel1.HeaderText = "Document Subjects (EDS)"
            sCode.MaxLength = 12
            sCode.Width = 90
        ElseIf mTabela = "R" Then
            NicePanel1.HeaderText = "Document Groups (EDS)"
            sCode.MaxLength = 3
            sCode.Width = 30
        ElseIf mTabela = "F" Then
            NicePanel1.HeaderText = "Business Functions"
            sCode.MaxLength = 4
            sCode.Width = 30
        Else
            MsgBox("Invalid Table Id " & mTabela, MsgBoxStyle.Critical, mSystemName)
            Me.Dispose()
        End If
        ' Only table X can be rebuilt from the products file, so its button is hidden for every
        ' other table.
        If mTabela = "X" Then
            btnLoadRefGen.Visible = True
        Else
            btnLoadRefGen.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds table K with the standard marketing activity codes; the other tables are kept.
    ''' </summary>
    Public Function xLoadActivities()
        ' Opened exclusively because records are deleted and the file is packed.
        x = XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        ' Removes the existing table K entries, so after this call only the nine activity
        ' rows below remain for table K.
        sx_Seek("K")
        Do While sx_Eof() = 0 And sx_GetString("T_TABELA") = "K"
            sx_Delete()
            sx_Seek("K")
        Loop
        ' Packing removes the deleted rows before the standard codes are appended.
        sx_Pack()
        ' Each append creates an empty record that the following PutString calls fill; a single
        ' sx_Commit follows the last append.
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "NOT")
        Call sx_PutString("T_DESCR", "Note")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "PHO")
        Call sx_PutString("T_DESCR", "Phone Call")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "EML")
        Call sx_PutString("T_DESCR", "Email")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "PRO")
        Call sx_PutString("T_DESCR", "Quotation")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "VIS")
        Call sx_PutString("T_DESCR", "Visit")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "MEA")
        Call sx_PutString("T_DESCR", "Meeting")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "FUP")
        Call sx_PutString("T_DESCR", "Follow Up")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "CMP")
        Call sx_PutString("T_DESCR", "Complaint")
        sx_AppendBlank()
        Call sx_PutString("T_TABELA", "K")
        Call sx_PutString("T_CODE", "PRB")
        Call sx_PutString("T_DESCR", "Problem")
        sx_Commit()
        sx_Close()
    End Function
    ''' <summary>
    ''' Reads every row of the current table into the grid as tab-separated cells: an empty leading
    ''' cell, then the code, the description and the record number. Setting Rows.Count to 1 keeps
    ''' only the header row, so repeated calls rebuild the grid rather than adding to it.
    ''' </summary>
    Private Sub Get_Table_Items()
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        x = XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        ' The loop relies on the PCFTAB1 order keeping each table's rows together, and stops at
        ' the first row of another table or at end of file.
        sx_Seek(mTabela) ' posiciona na tabela
        Do While sx_GetString("T_TABELA") = mTabela And sx_Eof() = 0
            Dim Linha As String = vbTab
            Linha = Linha & sx_GetString("T_CODE") & vbTab
            Linha = Linha & sx_GetString("T_DESCR") & vbTab
            ' The record number is what later selections use to return to this row with sx_Go,
            ' e.g. a row shown as PHO / Phone Call / 42 is reopened at record 42.
            Linha = Linha & sx_RecNo() & vbTab
            Grid1.AddItem(Linha)
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.Refresh()
        ' A reload always leaves the form in modify mode.
        mFunction = "Modify"
        Me.Focus()
        Grid1.Focus()
    End Sub
    Public Function xSetTooltips()
    End Function
    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        Call xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Acts on the highlighted grid row. It takes the record number from the last grid column,
    ''' which assumes the grid's columns end with the cell Get_Table_Items fills from sx_RecNo.
    ''' Header rows, those below Rows.Fixed, are ignored.
    ''' </summary>
    Public Function xDecideWhatToDo()
        If mGridActive And Grid1.Cols.Count > 1 And Grid1.Row >= Grid1.Rows.Fixed Then
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Modify" Then
                ' In modify mode the row's code and description are copied into the edit boxes and
                ' the file is closed; xEditUpdate later saves them using mTblRec.
                XUSE(fPCFTAB, "RW")
                sx_Go(mTblRec)
                sCode.Text = sx_GetString("T_CODE")
                sName.Text = sx_GetString("T_DESCR")
                sx_Close()
                sCode.Focus()
            End If
            If mFunction = "Delete" Then
                If MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                    ' Deleting needs exclusive use for the pack. Since packing can renumber
                    ' records, mTblRec is reset and the grid rebuilt so each row carries a current
                    ' record number.
                    XUSE(fPCFTAB, "EXCLUSIVE")
                    sx_Go(mTblRec)
                    sx_Delete()
                    sx_Pack()
                    sx_Close()
                    mTblRec = 0
                    Get_Table_Items()
                End If
            End If
        End If
    End Function
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mKO As Short = Asc(e.KeyChar)
        If mKO = System.Windows.Forms.Keys.Escape Then
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ContextMenuStrip1.Show(Me, New System.Drawing.Point(450, 200))
        ElseIf mKO = (System.Windows.Forms.Keys.Enter) Then
            If mGridActive Then Call xDecideWhatToDo()
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' Add mode clears mTblRec so xEditUpdate takes its append path. The boxes are
            ' prefilled with blanks, which the trim check in xEditUpdate still treats as empty.
            sCode.Text = Space(1)
            sName.Text = Space(30)
            mTblRec = 0
            mFunction = "Add"
            sCode.Focus()
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify"
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete"
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' Sets the shared report values for the print dialog; the report title follows the
            ' table id.
            mReport = mPath8 & "CR_PCFTAB.rpt"
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            If mTabela = "G" Then
                mRepName = "Work Typess"
            ElseIf mTabela = "M" Then
                mRepName = "Credit Reasons"
            ElseIf mTabela = "X" Then
                mRepName = "Generic References"
            ElseIf mTabela = "K" Then
                mRepName = "Activities de Marketing"
            ElseIf mTabela = "U" Then
                mRepName = "Assuntos de Documents"
            ElseIf mTabela = "R" Then
                mRepName = "Grupos de Documents"
            ElseIf mTabela = "F" Then
                mRepName = "Business Functions"
            End If
            Dim frm As New CRPrint
            frm.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Validates and saves the edit boxes. A blank code or name is rejected with a message, as is a
    ''' table K code whose trimmed length is not 3. With a stored record in modify mode, only the
    ''' description is rewritten, so an existing row's code cannot change. Otherwise a new row is
    ''' appended unless one with the same key exists. It returns True only after a successful save,
    ''' which btnSave_Click uses to clear the boxes.
    ''' </summary>
    Public Function xEditUpdate()
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Code and Name must be entered", MsgBoxStyle.Exclamation)
            sCode.Focus()
        ElseIf mTabela = "K" And Not Len(Trim(sCode.Text)) = 3 Then
            MsgBox("Activity Code must be 3 characters", MsgBoxStyle.Exclamation)
            sCode.Focus()
        ElseIf mFunction = "Modify" And mTblRec > 0 Then
            x = XUSE(fPCFTAB, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            sx_Go(mTblRec)
            sx_PutString("T_DESCR", sName.Text)
            sx_Commit()
            sx_Close()
            mTblRec = 0
            Get_Table_Items()
            Grid1.Focus()
            Return True
        Else
            x = XUSE(fPCFTAB, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            ' The seek key is the table id followed by the code as typed, e.g. table K and code
            ' PHO give KPHO. A seek that does not end at end of file is taken as an existing
            ' entry.
            sx_Seek(mTabela & sCode.Text)
            If Not sx_Eof() Then
                sx_Close()
                MsgBox("Entry already exists", MsgBoxStyle.Exclamation)
            Else
                sx_AppendBlank()
                sx_PutString("T_TABELA", mTabela)
                sx_PutString("T_CODE", sCode.Text)
                sx_PutString("T_DESCR", sName.Text)
                sx_Commit()
                sx_Close()
                Get_Table_Items()
                mFunction = "Modify"
                Grid1.Focus()
                Return True
            End If
        End If
    End Function
    ''' <summary>
    ''' Escape abandons the edit by reloading the grid, which also resets the mode to modify.
    ''' </summary>
    Private Sub sCode_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        If e.keyCode = System.Windows.Forms.Keys.Escape Then
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub
    Private Sub sName_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        ' Tab or Enter in the name box saves, so the name is the last field entered.
        If e.keyCode = System.Windows.Forms.Keys.Tab Or e.keyCode = System.Windows.Forms.Keys.Enter Then
            Call xEditUpdate()
        ElseIf e.keyCode = System.Windows.Forms.Keys.Escape Then
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

    Private Sub PCFTAB_Tabelas_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds table X. Existing entries are removed one at a time by seeking "X" again after each
    ''' delete, until end of file is reported. The file is then packed and xLoadRefGenericas refills
    ''' it.
    ''' </summary>
    Private Sub btnLoadRefGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadRefGen.Click
        x = XUSE(fPCFTAB, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sx_Seek("X")
        Do While sx_Eof() = 0
            sx_Delete()
            sx_Seek("X")
        Loop
        sx_Pack()
        sx_Close()
        Call xLoadRefGenericas()
        Call Get_Table_Items()
        MsgBox("Recreated the Generic References Table from de Products File", MsgBoxStyle.Information, mSystemName)
    End Sub
    ''' <summary>
    ''' Fills table X from the products file's generic references, but only when table X has no
    ''' rows. Products are read in PCFPRO4 order, and a reference is added when it is not blank and
    ''' differs from the last one added. Repeats are therefore skipped only when they come together
    ''' in that order; e.g. A, A, blank, B adds A and B. Each new row uses the reference as both
    ''' code and description.
    ''' </summary>
    Public Function xLoadRefGenericas()
        Dim mArea = XUSE(fPCFTAB, "RW")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        ' Two work areas are open at once, and sx_Select switches between them, so each read and
        ' write below goes to whichever area was selected last.
        Dim mAreaPRO = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO4"))
        sx_Select(mArea)
        sx_Seek("X")
        If sx_Eof() = True Then
            sx_Select(mAreaPRO)
            sx_GoTop()
            mLast = ""
            Do While sx_Eof() = False
                Dim mRef = sx_GetString("P_REF_GEN")
                If mRef <> mLast And Not Trim(mRef) = "" Then
                    sx_Select(mArea)
                    sx_AppendBlank()
                    sx_PutString("T_TABELA", "X")
                    sx_PutString("T_CODE", mRef)
                    sx_PutString("T_DESCR", mRef)
                    sx_Commit()
                    mLast = mRef
                    sx_Select(mAreaPRO)
                End If
                sx_Skip(1)
            Loop
        End If
        ' Closes both work areas.
        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Replaces table K with the standard activities and shows the result.
    ''' </summary>
    Private Sub btnLoadStd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call xLoadActivities()
        Call Get_Table_Items()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If xEditUpdate() Then
            sCode.Text = ""
            sName.Text = ""
        End If

    End Sub

    Private Sub AdicionaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem.Click
        ' Menu version of add: the blanks match the code length and the code box width, e.g. 12
        ' and 90 characters for table X.
        sCode.Text = Space(sCode.MaxLength)
        sName.Text = Space(sCode.Width)
        mTblRec = 0
        sCode.Focus()
        mFunction = "Add"
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Starts the selection from the top visible row.
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        mReport = mPath8 & "CR_PCFTAB.rpt"
        ' The report is shown only if its file exists; otherwise a message names the path.
        If System.IO.File.Exists(mReport) Then
            mFilter = ""
            mSubRep = ""
            mChangeSeq = True
            If mTabela = "G" Then
                mRepName = "Work Typess"
            ElseIf mTabela = "M" Then
                mRepName = "Credit Reasons"
            ElseIf mTabela = "X" Then
                mRepName = "Generic References"
            ElseIf mTabela = "K" Then
                mRepName = "Activities de Marketing"
            ElseIf mTabela = "U" Then
                mRepName = "Assuntos de Documents"
            ElseIf mTabela = "R" Then
                mRepName = "Grupos de Documents"
            ElseIf mTabela = "F" Then
                mRepName = "Business Functions"
            End If
            Dim frm As New CRPrint
            frm.ShowDialog()
        Else : MsgBox("This reports is not defined yet " & mReport, MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
