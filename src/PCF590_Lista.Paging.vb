Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports Apollo.ApolloAPI
Imports Apollo.ApolloEnum
Imports Apollo.ApolloDefault

Imports RobotNet
Imports RobotNetX
Imports RobotNetTrans

Imports VFPToolkitNET

Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    ' module identification

    Private Sub PCF590_Lista_Load( _
                ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
                Handles MyBase.Load

        ' -- define module number (same as menu)
        mModulo = "PCF590"

        xSetTooltips()
        Call xProfileUpd()

        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        '== Prepare StatusBar ==
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        ' -- define grid properties
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Nothing
        Grid1.ExtendLastCol = True

        '== Find Permissions ==
        xDefineAcessos()
        ' These two handlers have no menu entry of their own in the designer.
        Context590X.Items.Add("Provisional Receipt", Nothing, AddressOf miRecProv_Click)
        Context590X.Items.Add("Payment Request", Nothing, AddressOf miPedePag_Click)

        eBar.Width = 188
        ' Group index 4 is selected before the other groups are removed, so it counts the full
        ' collection.
        eBar.Groups(4).Select() ' inicia no filtro e ordem
        eBar.Groups.Remove(Group2)
        eBar.Groups.Remove(Group3)
        eBar.Groups.Remove(Group6)
        eBar.Groups.Remove(Group7)
        eBar.Groups.Remove(Group8)
        eBar.Groups.Remove(Group9)

        mPointer = 0
        mSeq = 1
        mCRFilter = "All"
        '== Prepare Form ==
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        Me.StatusBar1.BringToFront()
        Call Me.Refresh()
        mLoaded = True

        w_file = mTempFolder & "T0000REC"

        xCriaFich()
        xExtraiDados()
        Grid1_SizeChanged(Grid1, EventArgs.Empty) ' under Mono the grid was sized before mLoaded

    End Sub

    Private Sub Grid1_SizeChanged( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) _
                Handles Grid1.SizeChanged

        ' -- needs to know its loaded to continue
        If Not mLoaded Then Exit Sub

        ' -- shows as much itens as can fit in screen room
        If Grid1.Rows.Count > 1 Then
            ' Fits as many rows as the grid height allows, less one for the header. For example,
            ' height 420 with 20-pixel rows gives CInt(420 / 20.2) - 1 = 21 - 1 = 20 rows.
            NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
            ' The header row takes the leftover height so the data rows fill the grid exactly. For
            ' example, 420 - 20 * 20.2 = 16.
            Dim i As Object = Grid1.Height - NumRows * (Grid1.Rows(1).HeightDisplay + 0.2)
            Grid1.Rows(0).HeightDisplay = CInt(i)
        Else
            ' With no data rows there is no row height to measure, so 20.2 is assumed.
            NumRows = CInt(Grid1.Height / 20.2) - 1
        End If

        Call Show_Data()

    End Sub

    Private Sub Show_Data()

        Dim i As Object
        Dim mTemp As Object
        Dim mDiasAtraso As Object
        Dim mBalance As Object
        Dim mDate As Object
        Dim mRow As Integer

        ' ------------------------- OPEN FILE ACCORDING SELECTION
        i = XUSE(w_file, "RW")

        ' The mSeq to tag mapping must match Page_Down, Page_Up and VScroll1_Scroll, because
        ' mPointer is walked in this order.
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("TmpCdx3"))

            Case 2
                sx_SetOrder(sx_TagArea("TmpCdx2"))

            Case 3
                sx_SetOrder(sx_TagArea("TmpCdx1"))
        End Select

        mTemp = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        ' Opening the client table made it the current area, so the temp table is reselected
        ' before reading.
        sx_Select(CShort(i))
        TotRec = sx_RecCount()

        Grid1.Rows.Count = 1

        ' -- if has records, find it
        If TotRec > 0 Then
            ' first time, goes to top
            If mPointer = 0 Then
                Call sx_GoTop()
                mPointer = sx_RecNo()
                ' define scroll bar initial position (first)
                VScroll1.Value = VScroll1.Minimum
            Else
                ' Resumes from the top record of the current page.
                Call sx_Go(CInt(mPointer))
            End If

            mRow = 1
            ' Stops at end of file or when the screen is full. Fewer rows than NumRows are shown
            ' on the last page.
            Do While sx_Eof() = 0 And mRow <= NumRows

                ' --- lokkup name from 2.rec file on 1.dbf
                mCliCode = sx_GetString("CLIENT")
                mCliName = sx_GetString("NAME")
                mDate = xx_GetDateString("SCHED")
                ' Balance is VALUE * RATE - RECVD * RATE. For example, 100 * 1.5 - 30 * 1.5 = 105.
                mBalance = sx_GetDouble("VALUE") * sx_GetDouble("RATE") - sx_GetDouble("RECVD") * sx_GetDouble("RATE")
                ' Positive when SCHED is in the past, zero today, negative for future dates.
                mDiasAtraso = VB.DateDiff(VB.DateInterval.Day, CDate(mDate), VB.Today)

                ' The client table is searched only when the stored name is blank. If no client
                ' matches, the name stays as read.
                If Trim(mCliName) = "" Then
                    Call sx_Select(CShort(mTemp))
                    Call sx_Seek(mCliCode)

                    ' -- make field filled with client name
                    If Not sx_Eof() Then
                        mCliName = sx_GetString("C_NAME")
                    End If

                    ' The seek moved to the client area, so the temp record must be current again
                    ' before it is locked and written.
                    Call sx_Select(CShort(i))
                    Call sx_Rlock(sx_RecNo())
                    Call sx_PutString("NAME", mCliName)
                End If

                ' The leading tab leaves column 0 empty, so the data starts in column 1.
                Dim text As String = vbTab
                text += mCliCode & vbTab
                text += mCliName & vbTab
                text += sx_GetString("NUMBER") & vbTab
                text += sx_GetString("TYPE") & vbTab
                text = text & xx_GetDateString("DATE") & vbTab
                text += sx_GetDouble("PER") & vbTab
                text = text & xx_GetDateString("SCHED") & vbTab
                text = text & mDiasAtraso & vbTab
                text += sx_GetDouble("VALUE") & vbTab
                text += sx_GetString("CURRENCY") & vbTab
                text += sx_GetDouble("RATE") & vbTab
                text += (sx_GetDouble("RECVD") * sx_GetDouble("RATE")) & vbTab
                text = text & mBalance & vbTab
                text += sx_GetString("REC_NUM") & vbTab
                ' The last column keeps the record number, tying each grid row to its temp record.
                text += CStr(sx_RecNo())

                Grid1.AddItem(text)
                Grid1.Rows(mRow).HeightDisplay = CInt(mRowHeight)

                Call sx_Skip(1)
                mRow += 1
            Loop
        End If

        ' ------------------------- Close all opened files
        Call sx_CloseAll()

        Grid1.Focus()

    End Sub

    Private Sub Page_Down()

        Dim i As Object
        Dim mTemp As Object

        ' set hourglass mouse
        Me.Cursor = Cursors.WaitCursor

        ' -------- open files in mSeq order
        mTemp = XUSE(w_file, "SHARE")

        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("TmpCdx3"))
            Case 2
                sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3
                sx_SetOrder(sx_TagArea("TmpCdx1"))
        End Select

        ' set mPointer to first (top) record
        Call sx_Go(CInt(mPointer))

        ' -------- skip records until fill screen
        For i = 1 To NumRows
            ' Skips one screenful from the current top record.
            Call sx_Skip(1)
        Next

        ' if data in EOF, Set mPointer to it
        If Not sx_Eof() Then
            ' If the skip reached end of file, mPointer is left unchanged and the current page
            ' stays.
            mPointer = sx_RecNo()            ' set new position start
            Call sx_Close()                  ' close all opened files
            Me.Cursor = Cursors.Default      ' recreate default pointer shape
            Show_Data()                      ' re-show screen data
        Else
            Call sx_Close()                  ' close all opened files
            Me.Cursor = Cursors.Default      ' recreate default pointer shape
            MsgBox("End of File", _
                   VB.MsgBoxStyle.Exclamation + VB.MsgBoxStyle.OKOnly, _
                   "RobotNet")
        End If

    End Sub

    Private Sub Page_Up()

        Dim i As Object
        Dim mTemp As Object

        ' set hourglass mouse
        Me.Cursor = Cursors.WaitCursor

        ' -------- open files in mSeq order
        mTemp = XUSE(w_file, "SHARE")

        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("TmpCdx3"))
            Case 2
                sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3
                sx_SetOrder(sx_TagArea("TmpCdx1"))
        End Select

        ' set mPointer to first (top) record
        Call sx_Go(CInt(mPointer))
        For i = 1 To NumRows
            Call sx_Skip(-1)
        Next

        If Not sx_Bof() Then
            mPointer = sx_RecNo()            ' set new position start
            Call sx_Close()                  ' close all opened files
            Call Show_Data()                 ' re-show screen data
            ' Here the cursor is restored only after the redraw.
            Me.Cursor = Cursors.Default      ' recreate default pointer shape
            Exit Sub
        Else
            ' A backward skip that passes the start snaps to the first record, unless the page
            ' already starts there.
            If mPointer <> sx_RecNo() Then
                Call sx_GoTop()
                mPointer = sx_RecNo()            ' set new position start
                Call sx_Close()                  ' close all opened files
                Call Show_Data()                 ' re-show screen data
            Else
                Call sx_Close()
                MsgBox("Beginning of File", _
                        VB.MsgBoxStyle.Exclamation + VB.MsgBoxStyle.OKOnly, _
                             "RobotNet")
            End If
        End If

        ' recreate default pointer shape
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub VScroll1_MouseUp( _
                ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles VScroll1.MouseUp

        Call Show_Data()

    End Sub

    Private Sub VScroll1_Scroll( _
                ByVal sender As Object, _
                ByVal e As System.Windows.Forms.ScrollEventArgs) _
                Handles VScroll1.Scroll

        Dim i As Object
        Dim mSkip As Object
        Dim mTemp As Object

        ' Maps the scroll value to a record count to skip from the top. For example, NewValue 45
        ' with TotRec 200 gives Int(9000 / 91) - 1 = 97. A value of 0 gives -1, a backward skip
        ' from the first record.
        mSkip = Int((e.NewValue * TotRec) / 91) - 1

        ' -------- open files in mSeq order
        mTemp = XUSE(w_file, "SHARE")

        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("TmpCdx3"))
            Case 2
                sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3
                sx_SetOrder(sx_TagArea("TmpCdx1"))
        End Select

        Call sx_GoTop()

        ' ------- skip mSkip records from top
        Call sx_Skip(CInt(mSkip))
        ' Show_Data starts drawing from this record.
        mPointer = sx_RecNo()                       ' save current record pointer

        ' ------ set Hint with data from ordering field
        Select Case mSeq
            Case 1
                i = sx_GetString("CLIENT")
            Case 2
                i = sx_GetString("Number")
            Case 3
                i = sx_GetString("Date")
        End Select
        ToolTip1.SetToolTip(VScroll1, CStr(i))

        Call sx_Close()                             ' close opened files
        Call Show_Data()                            ' show datas on screen grid

    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        Select Case e.KeyCode
            Case Keys.PageUp
                '== Page Up ==
                Call Page_Up()

            Case Keys.PageDown
                '== Page Down ==
                Call Page_Down()

            Case Keys.Up
                ' Up on the top row wraps the selection to the bottom row.
                If Grid1.Row = Grid1.TopRow Then
                    Grid1.Row = Grid1.BottomRow
                End If
            Case Keys.Down
                ' Down on the bottom row moves the selection to row 0.
                If Grid1.Row = Grid1.BottomRow Then
                    Grid1.Row = 0
                End If
        End Select

    End Sub


End Class
