' Shows a record table in a grid one screenful at a time, in an order set by mSeq and filtered by
' record type through mRecFilter. Load sets the starting state and then runs the size handler,
' which works out NumRows and calls Show_Data to open the tables, position at mPointer and fill
' the grid. Page_Up and Page_Down move mPointer by NumRows records in the same order and filter,
' then redraw. Dragging the scrollbar sets mPointer from a percentage and stores a search key that
' Show_Data uses when the mouse is released. mPointer at 0 means the next Show_Data picks its own
' starting record.
Imports CodeBase
Imports Apollo.ApolloAPI

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Sets the paging state before any data is read: order 1, no type filter, and mPointer 0 so
    ''' the first Show_Data chooses its own start. mLoaded is set near the end so that SizeChanged
    ''' events raised during setup, including the one from maximising, skip Show_Data until the form
    ''' is ready.
    ''' </summary>
    Private Sub PCF580_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NicePanel1.Visible = False
        rbFormat2.Checked = True
        sCopys.Text = 1

        mModulo = "PCF580"
        xSetTooltips()
        xProfileUpd()

        ' Keeps only the header row; Show_Data adds data rows from index 1.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        'Grid Configuration
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Nothing
        Grid1.ExtendLastCol = True


        xDefineAcessos()
        ' The return note handler has no menu entry of its own in the designer.
        Context580X.Items.Add("Return Note", Nothing, AddressOf miNotaDev_Click)

        eBar.Width = 188
        eBar.Groups.Item(3).Select()
        eBar.Groups.Remove(Group2)
        eBar.Groups.Remove(Group3)
        eBar.Groups.Remove(Group6)
        eBar.Groups.Remove(Group7)
        eBar.Groups.Remove(Group8)
        eBar.Groups.Remove(Group9)

        ' A pointer of 0 makes Show_Data choose the starting page rather than return to a saved
        ' record.
        mPointer = 0
        mSeq = 1

        mRecFilter = "All"
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        Me.StatusBar1.BringToFront()
        Me.Refresh()
        mLoaded = True
        Grid1_SizeChanged(Grid1, EventArgs.Empty) ' under Mono the grid was sized before mLoaded
    End Sub

    ''' <summary>
    ''' Works out how many data rows fit, then redraws. For example, a height of 430 with rows 21
    ''' high gives CInt(430 / 21.2) - 1 = 19 rows, and the 27.2 pixels left over go to the header
    ''' row so the visible rows fill the grid exactly.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If mLoaded Then
            If Me.Grid1.Rows.Count > 1 Then
                NumRows = CInt(Me.Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim extra = Me.Grid1.Height - NumRows * (Grid1.Rows(1).HeightDisplay + 0.2)
                Grid1.Rows(0).HeightDisplay = extra
            Else
                ' With no data row to measure yet, each row is taken as 20.2 pixels high.
                NumRows = CInt(Me.Grid1.Height / 20.2) - 1
            End If
            Me.Show_Data()
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid from the record table, starting at mPointer in the index chosen by mSeq and
    ''' showing only the type chosen by mRecFilter. It also writes missing client names back into
    ''' the record table. All tables are closed at the end, so callers must close their own handles
    ''' before calling it.
    ''' </summary>
    Private Sub Show_Data()
        Dim recArea As Object = XUSE(fPCFREC, "RW")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFREC5"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFREC4"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFREC1"))
        End Select

        Dim cliArea As Object = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        sx_Select(recArea)
        ' recStr holds the bare type letter, or empty for All, so it can be compared with R_TYPE
        ' while walking records by hand.
        Dim recStr
        Select Case mRecFilter
            Case "All" : recStr = "" : sx_Query(recStr)
            Case "Che" : sx_Query("R_TYPE = 'R'") : recStr = "R"
            Case "Pre" : sx_Query("R_TYPE = 'P'") : recStr = "P"
            Case "Let" : sx_Query("R_TYPE = 'L'") : recStr = "L"
            Case "Cre" : sx_Query("R_TYPE = 'C'") : recStr = "C"
            Case "RProv" : sx_Query("R_TYPE = '+'") : recStr = "+"
        End Select
        sx_GoTop()
        TotRec = sx_RecCount()

        Dim i As Integer
        ' Clears the old page down to the header before the new rows are added.
        Me.Grid1.Rows.Count = 1

        If TotRec > 0 Then
            ' First display for this order: date order opens at the newest records, while the
            ' other two orders open at the first record.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    If mRecFilter = "All" Then
                        sx_SetOrder(sx_TagArea("PCFREC5"))
                        sx_GoBottom()
                        ' Starts NumRows-6 records before the last one, so the page shows
                        ' NumRows-5 records and leaves some rows empty. With NumRows 19 it skips
                        ' back 13 records and shows 14.
                        For i = 1 To NumRows - 6
                            sx_Skip(-1)
                        Next i
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFREC5"))
                        sx_GoBottom()
                        ' Walks back from the end to the last record of the chosen type. If none
                        ' is found the loop stops at the top and mPointer stays 0.
                        Do While Not sx_Bof()
                            If sx_GetString("R_TYPE") = recStr Then
                                For i = 1 To NumRows - 6
                                    sx_Skip(-1)
                                Next i
                                mPointer = sx_RecNo()
                                Exit Do
                            Else
                                sx_Skip(-1)
                            End If
                        Loop
                    End If
                    Me.VScroll1.Value = Me.VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mRecFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' PCFREC6 is used only to seek the first record of the type; the display
                        ' order is set again straight afterwards.
                        sx_SetOrder(sx_TagArea("PCFREC6"))
                        sx_Seek(recStr)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFREC4"))
                    End If
                    Me.VScroll1.Value = Me.VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mRecFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFREC6"))
                        sx_Seek(recStr)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFREC1"))
                    End If
                    Me.VScroll1.Value = Me.VScroll1.Minimum
                End If
            Else
                ' After a scrollbar drag, mPointer already holds the record at the drag position.
                ' For date and client order it is reset here by seeking the stored key. For
                ' document order it is kept as it is.
                If mAfterScroll Then
                    If mSeq = 1 Then
                        ' Soft seek lands on the nearest following key when the exact date is not
                        ' in the index; it is turned off again so later seeks must match exactly.
                        sx_SetSoftSeek(-1)
                        sx_Seek(mSearchDate)
                        sx_SetSoftSeek(0)
                        If recStr <> "" Then
                            Do While sx_GetString("R_TYPE") <> recStr And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    ElseIf mSeq = 3 Then
                        sx_Seek(mSearchClient)
                        If recStr <> "" Then
                            Do While sx_GetString("R_TYPE") <> recStr And sx_GetString("R_CLIENT") <> mSearchClient And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    End If
                    mAfterScroll = False
                End If
                ' Returns to the saved page start on every redraw that is not a first display.
                sx_Go(mPointer)
            End If

            Dim cValue As Object
            Dim cDesc As Object
            Dim cBalance As Object
            Dim cLine As String

            i = 1
            ' Stops at the end of the table or after NumRows rows, whichever comes first, so a
            ' short last page leaves rows empty.
            Do While sx_Eof() = 0 And i <= NumRows
                mCliCode = sx_GetString("R_CLIENT")
                mCliName = sx_GetString("R_NAME")
                cValue = sx_GetDouble("R_VALUE")
                cDesc = sx_GetDouble("R_DESC")
                cBalance = cValue - cDesc
                ' When a receivable has no stored name, the name is looked up in the client table
                ' by code and written back under a record lock, so later pages read it directly.
                If Trim(mCliName) = "" Then
                    sx_Select(cliArea)
                    sx_Seek(mCliCode)
                    If Not sx_Eof() Then mCliName = sx_GetString("C_NAME")
                    sx_Select(recArea)
                    sx_Rlock(sx_RecNo())
                    sx_PutString("R_NAME", mCliName)
                End If

                ' The leading tab leaves the first grid column empty. The record number goes last
                ' so that a grid row can be traced back to its record.
                cLine = vbTab
                cLine &= sx_GetString("R_TYPE") & vbTab
                cLine &= mCliCode & vbTab
                cLine &= xx_GetDateString("R_ENTRY_DT") & vbTab
                cLine &= sx_GetString("R_RECNUM") & vbTab
                cLine &= mCliName & vbTab
                cLine &= sx_GetString("R_DOCUM") & vbTab
                cLine &= cBalance & vbTab
                cLine &= xx_GetDateString("R_VENC_DT") & vbTab
                cLine &= cValue & vbTab
                cLine &= cDesc & vbTab
                cLine &= sx_GetString("R_REF") & vbTab
                cLine &= sx_RecNo()

                Grid1.AddItem(cLine)
                Grid1.Rows(i).HeightDisplay = mRowHeight
                sx_Skip(1)
                i += 1
            Loop
        End If

        ' Closes both tables; every redraw opens them again.
        sx_CloseAll()

        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Moves the page start NumRows records forward under the same order and filter, then redraws.
    ''' If that would pass the end, mPointer is left unchanged and a message is shown.
    ''' </summary>
    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor

        XUSE(fPCFREC, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFREC5"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFREC4"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFREC1"))
        End Select
        Dim recStr
        ' Unlike Show_Data, this holds the whole query expression, because it is only passed to
        ' sx_Query.
        If mRecFilter = "All" Then : recStr = ""
        ElseIf mRecFilter = "Che" Then : recStr = "R_TYPE = 'R'"
        ElseIf mRecFilter = "Let" Then : recStr = "R_TYPE = 'L'"
        ElseIf mRecFilter = "Pre" Then : recStr = "R_TYPE = 'P'"
        ElseIf mRecFilter = "Cre" Then : recStr = "R_TYPE = 'C'"
        ElseIf mRecFilter = "RProv" Then : recStr = "R_TYPE = '+'"
        End If
        sx_Query(recStr)
        sx_Go(mPointer)
        Dim i
        For i = 1 To NumRows
            sx_Skip(1)
        Next i

        If Not sx_Eof() Then
            mPointer = sx_RecNo()

            ' Closed before Show_Data, which opens the table again itself.
            sx_Close()

            Me.Cursor = Cursors.Default

            Show_Data()
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox("End of File", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "RobotNet")
        End If
    End Sub

    ''' <summary>
    ''' Moves the page start NumRows records back and redraws.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor

        XUSE(fPCFREC, "SHARE")

        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("PCFREC5"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFREC4"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFREC1"))
        End Select
        Dim recStr
        If mRecFilter = "All" Then : recStr = ""
        ElseIf mRecFilter = "Che" Then : recStr = "R_TYPE = 'R'"
        ElseIf mRecFilter = "Let" Then : recStr = "R_TYPE = 'L'"
        ElseIf mRecFilter = "Pre" Then : recStr = "R_TYPE = 'P'"
        ElseIf mRecFilter = "Cre" Then : recStr = "R_TYPE = 'C'"
        ElseIf mRecFilter = "RProv" Then : recStr = "R_TYPE = '+'"
        End If
        sx_Query(recStr)
        Dim i
        sx_Go(mPointer)
        For i = 1 To NumRows
            sx_Skip(-1)
        Next i


        If Not sx_Bof() Then
            mPointer = sx_RecNo()

            sx_Close()

            Show_Data()

            Me.Cursor = Cursors.Default

        Else

            ' If the step back hit the top after moving, the first record becomes the page start.
            ' If the pointer has not moved, the page is already at the top and only the message is
            ' shown.
            If mPointer <> sx_RecNo() Then
                sx_GoTop()
                mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            Else
                sx_Close()
                MsgBox("Beginning of File", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "RobotNet")
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Redraws only when the drag ends, so the tooltip alone follows the thumb while it moves.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    ''' <summary>
    ''' Works out the record at the thumb position and shows its sort key in the tooltip, without
    ''' drawing the grid. The value is divided by 91 and rounded to two places to give the fraction
    ''' for d4positionSet; for example, 45 gives 0.49.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim posValue = e.NewValue
        Dim percent = Round(e.NewValue / 91, 2)
        Dim szdata
        Dim szdatadesc As Object
        Dim szCliDesc As Object

        ' Opens the table through the CodeBase API directly, apart from the sx_ work areas, and
        ' releases it at code4initUndo below.
        cb = CodeBase.code4init()
        db = CodeBase.d4open(cb, fPCFREC)
        Select Case mSeq
            Case 1 : Me.Tag = CodeBase.d4tag(db, "PCFREC5")
            Case 2 : Me.Tag = CodeBase.d4tag(db, "PCFREC4")
            Case 3 : Me.Tag = CodeBase.d4tag(db, "PCFREC1")
        End Select
        d4tagSelect(db, Me.Tag)
        rc = CodeBase.d4positionSet(db, percent)
        mPointer = CodeBase.d4recNo(db)
        Select Case mSeq
            Case 1
                Dim fld As Integer
                fld = d4field(db, "R_ENTRY_DT")
                szdata = f4str(fld)
                ' The formatted date is used only in the tooltip; mSearchDate gets the raw field
                ' string, which is what the date seek in Show_Data needs.
                Call date4format(szdata, szdatadesc, "DD/MM/CCYY")
                ToolTip1.SetToolTip(VScroll1, szdatadesc)
            Case 2
                Dim fld As Integer
                fld = d4field(db, "R_DOCUM")
                szdata = f4str(fld)
                ToolTip1.SetToolTip(VScroll1, szdata)
            Case 3
                Dim fld As Integer
                fld = d4field(db, "R_CLIENT")
                szdata = f4str(fld)
                fld = d4field(db, "R_NAME")
                szCliDesc = f4str(fld)
                ToolTip1.SetToolTip(VScroll1, szdata & vbCrLf & Trim(szCliDesc))
        End Select
        rc = code4initUndo(cb)
        If mSeq = 1 Then
            mSearchDate = szdata
        ElseIf mSeq = 2 Then
            szdata = szdata
        ElseIf mSeq = 3 Then
            mSearchClient = szdata
        End If
        ' Tells the next Show_Data, run on mouse-up, to seek the stored key before drawing.
        mAfterScroll = True
    End Sub

    ''' <summary>
    ''' PageUp and PageDown reload the grid a page at a time. Up and Down move the selected row to
    ''' the other end of the page instead of scrolling past it.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Exit Sub
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
            Exit Sub
        ElseIf e.KeyCode = Keys.Up Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        End If
    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Exit_Query()
    End Sub

#End Region

End Class
