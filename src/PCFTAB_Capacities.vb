' Lists the entries of the capacities table fPCFTCA in Grid1, sorted by description, and lets the
' user add, modify, delete and print them from the context menu or by single keys. Shared state
' drives the flow: mFunction ("", "Modify" or "Delete") and mGridActive decide what a grid click
' or Enter does, and mTblRec carries the chosen row's record number from xDecideWhatToDo to
' xEditUpdate. Each routine opens the table with XUSE and closes it before returning. After every
' change, Get_Table_Items rebuilds the grid. Showing the edit box GroupBox1 shrinks the grid to
' 268, and hiding it restores 368.
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFTAB_Capacities
	Dim Tbl As New DataTable("Table")
	''' <summary>
	''' Record number of the row picked in Modify or Delete mode. xEditUpdate uses it with sx_Go to
	''' return to the same record after the table has been closed and reopened.
	''' </summary>
	Dim mTblRec As Double
	Private Sub PCFTAB_Capacities_Load(ByVal sender As Object, _
	   ByVal e As System.EventArgs) Handles MyBase.Load

		xSetTooltips()
		' The grid is filled before the context menu is attached and focus is given.
		Get_Table_Items()
		Me.ContextMenu = TabContext
		Grid1.Focus()
		GroupBox1.Visible = False
		Grid1.Height = 368
	End Sub
    Private Sub Get_Table_Items()
        ' Keeps only the first row, so a reload after a change starts from an empty list instead
        ' of adding duplicate rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        Dim iRetval As Object = XUSE(fPCFTCA, "EXCLUSIVE")
        Dim iRetval9 As Object
        ' Builds the index tag on T_DESCR and makes it the active order, so the rows below come
        ' back sorted by description.
        iRetval9 = sx_IndexTag(CStr(fPCFTCA), "PCFTCA1", "T_DESCR", 0, 0, "")
        iRetval9 = sx_SetOrder(sx_TagArea("PCFTCA1"))
        iRetval9 = sx_GoTop()
        Dim DbVal As String
        While sx_Eof() = 0
            ' The row string starts with a tab, which leaves the first grid column empty. For
            ' example, record 7 with description SMALL and pack 12 becomes tab, "SMALL", tab,
            ' "12", tab, "7", tab.
            DbVal = vbTab
            DbVal = DbVal & sx_GetString("T_DESCR") & vbTab
            DbVal = DbVal & sx_GetString("T_Pack") & vbTab
            ' The physical record number is stored in the grid so a selected row can be found
            ' again with sx_Go.
            DbVal = DbVal & sx_RecNo() & vbTab
            Grid1.AddItem(DbVal)
            iRetval9 = sx_Skip(1)
        End While
        ' The table is closed after loading, so every later operation must reopen it with XUSE.
        iRetval9 = sx_Close()

        Grid1.Refresh()
        mFunction = ""
        Me.Focus()
        Grid1.Focus()
    End Sub
    Function xSetTooltips()

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

	''' <summary>
	''' Clearing mFunction makes xEditUpdate take its append branch instead of overwriting mTblRec.
	''' </summary>
	Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
		GroupBox1.Visible = True
		Grid1.Height = 268

		mFunction = ""
		sDescr.Text = Space(12)
		sPack.Text = Space(12)
		sDescr.Focus()

	End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        ' Arms the grid. The next click or Enter on a row runs xDecideWhatToDo in Modify mode.
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub
	Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

		' The report file must exist under mPath8. The report settings are set up before CRPrint
		' is shown.
		mReport = mPath8 & "CR_PCFTCA.rpt"
		If File.Exists(mReport) Then
			mFilter = ""
			mSubRep = ""
			mChangeSeq = True
			mRepName = "Table of Capacities"
			Dim Crpt As New CRPrint
			Crpt.ShowDialog()
		Else
			MsgBox("This reports is not defined yet " & mReport, MsgBoxStyle.Exclamation)
		End If

	End Sub

	Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
		xDecideWhatToDo()
	End Sub

	Function xDecideWhatToDo() As Object
		Dim dbresp As Long
		' Acts only when the grid is armed, has columns, and the current row is below the fixed
		' header rows.
		If mGridActive And Grid1.Cols.Count > 1 And Grid1.Row >= Grid1.Rows.Fixed Then
			' The record number is read from the grid's last column.
			mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
			' Resets the highlight to the normal look. Note that mGridActive is not cleared here.
			Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
			Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
			Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
			Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
			If mFunction = "Modify" Then
				GroupBox1.Visible = True
				Grid1.Height = 268
				' Loads the record's fields into the editors, then closes the table. xEditUpdate
				' later reopens it and moves to mTblRec again.
				Dim iRetval As Object = XUSE(fPCFTCA, "RW")
				Dim iRetval9 As Object
				iRetval9 = sx_Go(mTblRec)
				sDescr.Text = sx_GetString("T_DESCR")
				sPack.Text = sx_GetString("T_Pack")
				iRetval9 = sx_Close()
				sDescr.Focus()
			End If
			If mFunction = "Delete" Then
				dbresp = MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete")
				' The record is removed only after a Yes answer, and the grid is then reloaded to
				' drop the deleted row.
				If dbresp = vbYes Then
					Dim iRetval As Object = XUSE(fPCFTCA, "RW")
					Dim iRetval9 As Object
					iRetval9 = sx_Go(mTblRec)
					iRetval9 = sx_Delete()
					iRetval9 = sx_Close()
					Get_Table_Items()
				End If
			End If
		End If
	End Function
	Private Sub Grid1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
		Dim KeyAscii As Short = Asc(e.KeyChar)
		' Esc disarms the grid and restores its normal look, without changing mFunction.
		If KeyAscii = 27 Then 'esc
			mGridActive = False
			Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
			Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
			Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
			Exit Sub
		End If
		If e.KeyChar = "/" Then
			' The slash key opens the same context menu as right-clicking, at a fixed position on
			' the form.
			TabContext.Show(Me, New Point(450, 200))
			Exit Sub
		End If
		If KeyAscii = 13 Then ' Enter
			' Enter acts on the current row only while the grid is armed by M or E.
			If mGridActive Then
				xDecideWhatToDo()
			End If
			Exit Sub
		End If
		' Same as miAdd, except the editors are pre-filled with 4 and 30 spaces.
		If e.KeyChar = "A" Or e.KeyChar = "a" Then 'Add 
			GroupBox1.Visible = True
			Grid1.Height = 268

			mFunction = ""
			sDescr.Text = Space(4)
			sPack.Text = Space(30)
			sDescr.Focus()
			Exit Sub
		End If
		If e.KeyChar = "M" Or e.KeyChar = "m" Then 'Modify 
			Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
			Grid1.Refresh()
			Grid1.Focus()
			mGridActive = True
			mFunction = "Modify"

			Exit Sub
		End If
		If e.KeyChar = "E" Or e.KeyChar = "e" Then 'Delete
			Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
			Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
			Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
			Grid1.Refresh()
			Grid1.Focus()
			mGridActive = True
			mFunction = "Delete"
			Exit Sub
		End If
		If e.KeyChar = "I" Or e.KeyChar = "i" Then 'Print

			mReport = mPath8 & "CR_PCFTCA.rpt"
			If File.Exists(mReport) Then
				mFilter = ""
				mSubRep = ""
				mChangeSeq = True
				mRepName = "Table of Capacities"
				Dim Crpt As New CRPrint
				Crpt.ShowDialog()
			Else
				MsgBox("This reports is not defined yet " & mReport, MsgBoxStyle.Exclamation)
			End If
			Exit Sub
		End If
	End Sub

    Function xEditUpdate() As Object
        ' Both fields must be non-blank after trimming. Otherwise the user is sent back to sDescr
        ' and nothing is written.
        If Trim(sDescr.Text) = "" Or Trim(sPack.Text) = "" Then
            MsgBox("Code and Name must be entered", MsgBoxStyle.Exclamation)
            sDescr.Focus()
        Else
            Dim iRetval As Object
            ' In Modify mode the record at mTblRec is overwritten. Any other value of mFunction
            ' appends a new record.
            If mFunction = "Modify" Then
                iRetval = XUSE(fPCFTCA, "EXCLUSIVE")
                Dim iRetVal9 As Object
                iRetVal9 = sx_SetOrder(sx_TagArea("PCFTCA1"))
                iRetval = sx_Go(mTblRec)
                iRetval = sx_PutString("T_DESCR", sDescr.Text)
                iRetval = sx_PutString("T_Pack", sPack.Text)
                iRetval = sx_Commit()
                iRetval = sx_Close()
                GroupBox1.Visible = False
                Grid1.Height = 368
                Get_Table_Items()
                Grid1.Focus()
            Else
                iRetval = XUSE(fPCFTCA, "EXCLUSIVE")
                Dim iRetVal9 As Object
                iRetVal9 = sx_SetOrder(sx_TagArea("PCFTCA1"))
                ' Seeks the description on the T_DESCR order. If the table is not left at EOF, the
                ' entry counts as a duplicate and the table is closed without writing.
                iRetVal9 = sx_Seek(sDescr.Text)
                If Not sx_Eof() Then
                    iRetval = sx_Close()
                    MsgBox("Entry already exists", MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                ' A blank record is appended and then filled, then committed before the table is
                ' closed and the grid rebuilt.
                iRetVal9 = sx_AppendBlank()
                iRetval = sx_PutString("T_DESCR", sDescr.Text)
                iRetval = sx_PutString("T_Pack", sPack.Text)
                iRetval = sx_Commit()
                iRetval = sx_Close()
                GroupBox1.Visible = False
                Grid1.Height = 368
                Get_Table_Items()
                Grid1.Focus()

            End If
        End If
    End Function

    Private Sub sPack_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sPack.KeyDownEvent

        ' In sPack, Tab (9) or Enter (13) saves through xEditUpdate. Esc (27) discards the edit by
        ' hiding the box and reloading the grid.
        If e.keyCode = 9 Or e.keyCode = 13 Then
            xEditUpdate()
        ElseIf e.keyCode = 27 Then
            GroupBox1.Visible = False
            Grid1.Height = 368
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

    Private Sub sDescr_KeyDownEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sDescr.KeyDownEvent

        ' In sDescr only Esc is handled, with the same cancel steps as in sPack. Saving is started
        ' from sPack.
        If e.keyCode = 27 Then
            GroupBox1.Visible = False
            Grid1.Height = 368
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub
End Class
