' Shows one page of records from the fPCFPAG table in Grid1 and moves through them by page, by
' scrollbar and by keys. The shared module variables drive each redraw: mSeq picks the index
' order, mPGFilter limits R_TYPE to F, L or D, NumRows sets the page size, and mPointer holds the
' record number of the first row on the page. Paging and scrolling set mPointer, close their table
' and then call Show_Data, which reopens the tables. Show_Data fills the grid and also writes the
' supplier name back into each record it shows.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports C1.Win.C1FlexGrid
Imports FarPoint.Win.Spread
Imports PureComponents.EntrySet
Imports System.DirectoryServices
Imports Apollo.ApolloAPI

Partial Public Class PCF780_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub PCF780_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mModulo = "PCF780"
        xSetTooltips()

        ' The profile and access settings are loaded before the grid and the navigator bar are set
        ' up.
        xProfileUpd()

        'Sets params to grid
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context780

        Grid1.ExtendLastCol = True

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & VB.Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        'define acessos e botoes
        xDefineAcessos()

        'Set Navigatorbar
        eBar.Width = 188
        ' Group 7 is selected before the removals below, so the index refers to the full set of
        ' groups.
        eBar.Groups(7).Select()
        ''Removes unwanted groups
        If mTab1 = "AD" Then
            eBar.Groups.Remove(Group1)
        End If
        If mTab2 = "AD" Then
            eBar.Groups.Remove(Group2)
        End If
        If mTab3 = "AD" Then
            eBar.Groups.Remove(Group9)
        End If
        If mTab4 = "AD" Then
            eBar.Groups.Remove(Group8)
            eBar.Groups.Remove(Group5)
        End If
        If mTab6 = "AD" Then
            eBar.Groups.Remove(Group6)
        End If
        If mTab7 = "AD" Then
            eBar.Groups.Remove(Group7)
        End If
        If mTab8 = "AD" Then
            eBar.Groups.Remove(Group8)
            eBar.Groups.Remove(Group9)
        End If

        ' A zero pointer makes the first Show_Data work out its own starting record instead of
        ' jumping to a stored record number.
        mPointer = 0 'NOT >> 1
        mSeq = 1
        mPGFilter = "All"
        MaximizeBox = True

        WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()

        Me.Refresh()
        ' Grid1_SizeChanged loads data only after this flag is set.
        mLoaded = True

    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        ' The counter goes up on every resize, even before the form has finished loading. Only the
        ' fourth resize calls Show_Data, so later resizes only recompute NumRows.
        mXX = mXX + 1
        If mLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' Rows are counted with a 0.2 margin each. For example, a 420-high grid with
                ' 20-high rows gives CInt(420 / 20.2) - 1 = 20 rows, and the leftover 420 - 20 ×
                ' 20.2 = 16 becomes the height of header row 0.
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim xy As Object = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = xy
            Else
                ' Before any data row exists there is no row height to measure, so mGridFactor is
                ' used in its place.
                NumRows = CInt(Grid1.Height / mGridFactor)
            End If
            If mXX = 4 Then
                Show_Data()
            End If
        End If
    End Sub

    Private Sub Show_Data()
        Dim w_account, w_name, w_r0, w_r1
        Dim w_filter
        Dim xx As Integer
        Dim mystr As String

        ' fPCFPAG is opened read-write because the loop below writes R_NAME back. The order tag
        ' follows mSeq: 1 uses PCFPAG3, 2 uses PCFPAG2, 3 uses PCFPAG1.
        w_r0 = XUSE(fPCFPAG, "RW")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))
        End Select
        ' The second table gives supplier names looked up by account through the PCFFOR1 order.
        ' Control goes back to w_r0 because the sx_ calls act on the selected area.
        w_r1 = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Select(w_r0)

        If mPGFilter = "All" Then
            w_filter = ""
            sx_Query("")
        ElseIf mPGFilter = "F" Then
            Dim mfilter = "R_TYPE = 'F'"
            w_filter = "F"
            sx_Query(mfilter)
        ElseIf mPGFilter = "L" Then
            Dim mfilter = "R_TYPE = 'L'"
            w_filter = "L"
            sx_Query(mfilter)
        ElseIf mPGFilter = "D" Then
            Dim mfilter = "R_TYPE = 'D'"
            w_filter = "D"
            sx_Query(mfilter)
        End If

        TotRec = sx_RecCount()
        Grid1.Rows.Count = 1

        If TotRec > 0 Then
            ' With no stored pointer, the start record depends on the order. For date order the
            ' page is placed near the end. With mSeq 2 or 3 and a filter, the page starts at the
            ' first record of that type.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    If mPGFilter = "All" Then
                        sx_SetOrder(sx_TagArea("PCFPAG3"))
                        sx_GoBottom()
                        ' With NumRows 20 this steps back 14 records from the last one, so the
                        ' first page shows the final 15 records.
                        For xx = 1 To (NumRows - 6)
                            sx_Skip(-1)
                        Next xx
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFPAG3"))
                        sx_GoBottom()
                        ' Walks back from the last record to the last one of the filtered type,
                        ' then steps back from there in the same way as for "All".
                        Do While Not sx_Bof()
                            If sx_GetString("R_TYPE") = w_filter Then
                                For xx = 1 To (NumRows - 6)
                                    sx_Skip(-1)
                                Next xx
                                mPointer = sx_RecNo()
                                Exit Do
                            End If
                            sx_Skip(-1)
                        Loop
                    End If
                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mPGFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' The seek runs on a type-keyed order, and the display order is then
                        ' restored. mPointer is kept as a record number, so it stays valid in
                        ' either order.
                        sx_SetOrder(sx_TagArea("PCFPAG4"))
                        sx_Seek(w_filter)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFPAG2"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mPGFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFPAG5"))
                        sx_Seek(w_filter)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFPAG1"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' Later calls start from the record that paging or scrolling stored.
                sx_Go(mPointer)
            End If
            xx = 1
            ' The loop stops at end of file or once NumRows rows are filled, so the last page can
            ' be short.
            Do While sx_Eof() = 0 And xx <= NumRows
                w_account = sx_GetString("R_ACCOUNT")
                w_name = sx_GetString("R_NAME")
                sx_Select(w_r1)
                sx_Seek(w_account)
                If sx_Eof() = 0 Then
                    w_name = sx_GetString("F_NAME")
                End If
                sx_Select(w_r0)
                ' Each shown record is locked and has its R_NAME replaced with the supplier's
                ' F_NAME when the account is found. If it is not found, the record's own name is
                ' written back.
                sx_Rlock(sx_RecNo)
                sx_PutString("R_NAME", w_name)
                sx_Commit()
                ' The leading tab leaves grid column 0 empty. The record number in the last column
                ' ties each row back to its record.
                mystr = vbTab
                mystr = mystr & sx_GetString("R_TYPE") & vbTab
                mystr = mystr & sx_GetString("R_METHOD") & vbTab
                mystr = mystr & w_account & vbTab
                mystr = mystr & xx_GetDateString("R_ENTRY_DT") & vbTab
                mystr = mystr & sx_GetString("R_DOCUM") & vbTab
                mystr = mystr & w_name & vbTab
                ' The net amount is shown. For example, R_VALUE 100 and R_DESCT 15 display as 85.
                mystr = mystr & (sx_GetDouble("R_VALUE") - sx_GetDouble("R_DESCT")) & vbTab
                mystr = mystr & sx_GetString("R_REF") & vbTab
                mystr = mystr & sx_RecNo
                Grid1.AddItem(mystr)
                sx_Skip(1)
                xx = xx + 1
            Loop
        End If
        sx_CloseAll()
        Grid1.Focus()

        ' After the grid is filled, a message box appears and the context menu opens at client
        ' point (300, 300).
        MsgBox("Sorry. This section is not implemented yet." & vbCrLf & _
               "Options available are show on the following menu", MsgBoxStyle.Exclamation, mSystemName)

        Context780.Show(Me, New Point(300, 300))

        ' These shared values are left for other forms to read.
        mLast = "780"
        mInvFilter = "All"
        m_next_prg = "PCF180"
    End Sub

    Private Sub Page_Down()
        Dim w_filter As Object
        Dim xx, w_r1 As Object
        w_r1 = XUSE(fPCFPAG, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))
        End Select
        If mPGFilter = "All" Then
            w_filter = ""
            sx_Query("")
        ElseIf mPGFilter = "F" Then
            w_filter = "R_TYPE = 'F'"
            sx_Query(w_filter)
        ElseIf mPGFilter = "D" Then
            w_filter = "R_TYPE = 'D'"
            sx_Query(w_filter)
        ElseIf mPGFilter = "L" Then
            w_filter = "R_TYPE = 'L'"
            sx_Query(w_filter)
        End If
        sx_Query(w_filter)
        ' Moves forward one full page from the current top record.
        sx_Go(mPointer)
        For xx = 1 To NumRows
            sx_Skip(1)
        Next
        ' At end of file mPointer stays the same and no redraw happens. The table is closed either
        ' way before Show_Data opens its own.
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
            Exit Sub
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
    End Sub

    Private Sub Page_Up()
        Dim w_filter As Object
        Dim xx, w_r1 As Object
        w_r1 = XUSE(fPCFPAG, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))
        End Select
        If mPGFilter = "All" Then
            w_filter = ""
            sx_Query("")
        ElseIf mPGFilter = "F" Then
            w_filter = "R_TYPE = 'F'"
            sx_Query(w_filter)
        ElseIf mPGFilter = "D" Then
            w_filter = "R_TYPE = 'D'"
            sx_Query(w_filter)
        ElseIf mPGFilter = "L" Then
            w_filter = "R_TYPE = 'L'"
            sx_Query(w_filter)
        End If
        sx_Query(w_filter)
        sx_Go(mPointer)
        ' Moves back one full page.
        For xx = 1 To NumRows
            sx_Skip(-1)
        Next
        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            ' A move that passes the beginning goes to the top record, unless mPointer already
            ' equals the current record number. In that case the start-of-file message is shown
            ' instead.
            If mPointer <> sx_RecNo Then
                sx_GoTop()
                mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            Else
                sx_Close()
                MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        ' The thumb position is scaled to a record offset. For example, NewValue 45 with 182
        ' records gives Int(45 × 182 / 91) - 1 = 89 records skipped from the top.
        Dim myval As Object = Int((e.NewValue * TotRec) / 91) - 1
        Dim hint As Object
        Dim w_r0 As Object
        w_r0 = XUSE(fPCFPAG, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFPAG3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPAG2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPAG1"))
        End Select
        sx_GoTop()
        sx_Skip(myval)
        mPointer = sx_RecNo()
        ' The tooltip shows the key field of the record reached, matching the current order: date,
        ' document or account.
        Select Case mSeq
            Case 1
                hint = xx_GetDateString("R_ENTRY_DT")
            Case 2
                hint = sx_GetString("R_DOCUM")
            Case 3
                hint = sx_GetString("R_ACCOUNT")
        End Select
        ToolTip1.SetToolTip(VScroll1, hint)
        sx_Close()
        Show_Data()
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
        ElseIf e.KeyCode = Keys.Up Then
            ' Up on the top visible row wraps to the bottom visible row, and Down on the bottom
            ' row goes to row 0.
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        ElseIf e.Alt And e.KeyCode = Keys.F Then
            ' Alt+F, Alt+E and Alt+C dispose this form and then open another list form modally.
            Me.Dispose()
            Dim fm As New PCF280_Lista
            fm.ShowDialog()
        ElseIf e.Alt And e.KeyCode = Keys.E Then
            Me.Dispose()
            Dim fm As New PCFF80_Lista
            fm.ShowDialog()
        ElseIf e.Alt And e.KeyCode = Keys.C Then
            Me.Dispose()
            Dim fm As New PCF770_Lista
            fm.ShowDialog()
        End If
    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Hands exit handling to Exit_Query.
        Exit_Query()
    End Sub

End Class
