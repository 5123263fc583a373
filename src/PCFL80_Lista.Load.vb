' Shows the records of the table named by RobotNet.fPCFECL one page at a time in Grid1. Load sets
' the starting state in the shared RobotNet fields: order 1, pointer 0 and filter "All".
' Grid1_SizeChanged works out how many rows fit in NumRows and calls Show_Data. Show_Data opens
' the table, picks the index order from mSeq, applies the status filter, positions at mPointer,
' fills up to NumRows rows and closes the table. Page_Down and Page_Up move mPointer by one page
' and redraw. The menu handlers either open another dialog and then refresh, or record a pending
' action for a grid row in mFunction and mGridActive.
Imports VB = Microsoft.VisualBasic
Imports RobotNetX = ElteVan.RobotNetX
Imports RobotNet = ElteVan.RobotNet
Imports RobotNet2 = ElteVan.RobotNet2
Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    ' True once the scrollbar row has been taken from NumRows since it was last computed.
    Private mScrollRowTaken As Boolean

    Private Sub InitializeToolbarsManager1()
        With MainMenu0L
            With .Toolbars("MainMenu0L")
            End With
        End With
    End Sub

    ''' <summary>
    ''' Sets up the status bar, makes the grid read-only with whole-row selection and no cursor, and
    ''' sets the default paging state, but does not fill the grid. The first fill comes from
    ''' Grid1_SizeChanged once mFormLoaded is True.
    ''' </summary>
    Private Sub PCFL80_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim x

        RobotNet.mModulo = "PCFL80"
        xSetTooltips()

        RobotNet2.xProfileUpd()

        StatusBar1.Panels.Item("Version").Text = RobotNet.mVersion
        x = "Licensed to:" & VB.Trim(RobotNet.mCompany)
        StatusBar1.Panels.Item("Licence").Text = x
        StatusBar1.Panels.Item("Copyright").Text = RobotNet.mCopyright

        With Grid1
            ' Only the header row is kept, so rows added later are numbered from 1. Show_Data
            ' resets the count the same way before each fill.
            .Rows.Count = 1
            .Rows.MinSize = 21
            .AllowEditing = False
            .AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            .ScrollBars = ScrollBars.Horizontal
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            .ShowCursor = False
            .ExtendLastCol = True

        End With

        ' Until this flag is set, Grid1_SizeChanged ignores resize events, so layout changes made
        ' during Load never trigger a fill.
        mFormLoaded = True

        RobotNet2.xDefineAcessos()

        eBar.Width = 188
        eBar.Groups(1).Select()

        ' A pointer of 0 means no saved position, so Show_Data picks its default start. Sequence 1
        ' and filter "All" are the initial order and status filter.
        RobotNet.mPointer = 0 : RobotNet.mSeq = 1 : RobotNet.mEncFilter = "All"

        Me.MaximizeBox = True

        StatusBar1.BringToFront()

        Me.Refresh()

        ' mLoaded stays False until Show_Data has finished its first fill.
        mLoaded = False

    End Sub

    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged

        If mFormLoaded = True Then
            With Grid1
                If .Rows.Count > 1 Then
                    ' Each row is taken to be its display height plus 0.2. For example, a height
                    ' of 440 with rows of 21 gives 440 / 21.2 = 20.75, which CInt rounds to 21,
                    ' minus 1 gives 20 rows. The leftover 440 - 20 * 21.2 = 16 goes to the header
                    ' row on the next line.
                    RobotNet.NumRows = CInt(Grid1.Height / (.Rows(1).HeightDisplay + 0.2)) - 1 'fits n rows + remaining space
                    Dim x = (Grid1.Height - (RobotNet.NumRows * (.Rows(1).HeightDisplay + 0.2)))
                    .Rows(0).HeightDisplay = x 'set remaning space to the first line
                Else
                    ' With no data rows there is no row height to measure, so mGridFactor is used
                    ' as the row size. A height of 400 with a factor of 20 gives 20 rows.
                    RobotNet.NumRows = (Grid1.Height / RobotNet.mGridFactor) 'fits n rows
                End If
            End With
            ' NumRows has just been recomputed, so the scrollbar row must be deducted again the
            ' next time Show_Data runs.
            mScrollRowTaken = False
            Show_Data()
        End If

    End Sub

    Private Sub Show_Data()

        ' Setting Grid1.Height below raises SizeChanged. Clearing mFormLoaded first turns that
        ' nested event into a no-op, so it cannot recompute NumRows or call Show_Data again.
        mFormLoaded = False
        ' A visible horizontal scrollbar takes up one row of space, so NumRows drops by one, for
        ' example from 20 to 19. The flag makes sure this happens only once per size calculation,
        ' even though Show_Data runs many times.
        If Grid1.ScrollBarsVisible = ScrollBars.Horizontal AndAlso Not mScrollRowTaken Then
            RobotNet.NumRows = RobotNet.NumRows - 1
            mScrollRowTaken = True
        End If
        Grid1.Height = RobotNet.NumRows * RobotNet.mGridFactor
        mFormLoaded = True

        RobotNetX.XUSE(RobotNet.fPCFECL, "SHARE")


        ' The values 1, 2 and 3 are the ones set by the three sequence menu items. Any other value
        ' falls back to the same tag as 1.
        Select Case RobotNet.mSeq
            Case 1 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL2"))
            Case 2 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL1"))
            Case 3 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL5"))
            Case Else : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL2"))
        End Select

        Dim Filter, Filter2

        ' Filter is the query expression. Filter2 is the bare status code, used to test records
        ' one by one after a seek. Both are empty for "All".
        If RobotNet.mEncFilter = "Pend" Then
            Filter = "E_STATUS = 'A'" : Filter2 = "A"
        ElseIf RobotNet.mEncFilter = "Closed" Then
            Filter = "E_STATUS = 'C'" : Filter2 = "C"
        ElseIf RobotNet.mEncFilter = "All" Then
            Filter = "" : Filter2 = ""
        End If

        Apollo.sx_Query(Filter)
        ' If the filtered count is zero, the grid is left with only its header row.
        RobotNet.TotRec = Apollo.sx_RecCount()
        Grid1.Rows.Count = 1

        If RobotNet.TotRec > 0 Then

            ' For order 1 with no saved position, the last page is shown. The code goes to the
            ' bottom and steps back NumRows - 1, so with 20 rows the last record and the 19 before
            ' it are listed. With the "Pend" filter, if the record reached is not 'A', it starts
            ' from the top instead. The vertical scrollbar is moved to the matching end.
            If RobotNet.mPointer = 0 Then
                If RobotNet.mSeq = 1 Then
                    Apollo.sx_GoBottom()
                    Apollo.sx_Skip(0 - RobotNet.NumRows + 1)
                    If RobotNet.mEncFilter = "Pend" AndAlso Apollo.sx_GetString("E_STATUS") <> "A" Then
                        Apollo.sx_GoTop()
                    End If
                    VScroll1.Value = VScroll1.Maximum
                Else
                    Apollo.sx_GoTop()
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                ' mAfterScroll asks for a reposition from a search value instead of the stored
                ' pointer. For order 1, soft seek lands on the nearest key at or after
                ' mSearchDate, and records are then skipped until the status matches Filter2.
                If mAfterScroll = True Then
                    If RobotNet.mSeq = 1 Then
                        Apollo.sx_SetSoftSeek(-1)
                        Apollo.sx_Seek(mSearchDate)
                        Apollo.sx_SetSoftSeek(0)
                        If Apollo.sx_Eof() Then
                            RobotNet.mPointer = 0
                            ' Past the last key: show the last page instead.
                            Apollo.sx_GoBottom()
                            Apollo.sx_Skip(0 - RobotNet.NumRows + 1)
                        Else
                            If Filter2 <> "" Then
                                Do While Apollo.sx_GetString("E_STATUS") <> Filter2 And Apollo.sx_Eof = False
                                    Apollo.sx_Skip(1)
                                Loop
                            End If
                        End If
                        RobotNet.mPointer = Apollo.sx_RecNo

                    ElseIf RobotNet.mSeq = 3 Then
                        ' Order 3 seeks mSearchClient, then skips forward while the status differs
                        ' from Filter2, the client differs from mSearchClient and the table is not
                        ' at end of file.
                        Apollo.sx_Seek(mSearchClient)
                        If Filter2 <> "" Then
                            Do While Apollo.sx_GetString("E_STATUS") <> Filter2 And Apollo.sx_GetString("E_CLIENT") <> mSearchClient And Apollo.sx_Eof = False
                                Apollo.sx_Skip(1)
                            Loop
                        End If
                        RobotNet.mPointer = Apollo.sx_RecNo
                    End If
                    ' The flag is cleared so that later refreshes use the stored mPointer instead
                    ' of searching again.
                    mAfterScroll = False
                End If

                ' Whichever way mPointer was found, the page always starts from that record
                ' number.
                Apollo.sx_Go(RobotNet.mPointer)
            End If
            Grid1.Styles.Add("Pending").ForeColor = Color.Red
            Grid1.Styles.Add("Delivered").ForeColor = Color.Black

            Dim t1 = VB.Now()
            Dim x, t2
            Dim i As String

            Dim mRowNumber As Integer = 1
            ' The first record shown is stored, so Page_Down and Page_Up step from the top of the
            ' current page.
            RobotNet.mPointer = Apollo.sx_RecNo()
            Do While Apollo.sx_Eof = False And mRowNumber <= RobotNet.NumRows

                x = Apollo.sx_GetString("E_STATUS")

                ' The leading tab leaves column 0 empty. The row then holds client, date, number,
                ' name, status, local, vend, currency, total and encnum, with the record number
                ' last so the row can be linked back to its record.
                i = vbTab : i = i & Apollo.sx_GetString("E_CLIENT") & vbTab
                i = i & RobotNetX.xx_GetDateString("E_DATE") & vbTab
                i = i & Apollo.sx_GetString("E_NUMBER") & vbTab
                i = i & Apollo.sx_GetString("E_NAME") & vbTab
                i = i & Apollo.sx_GetString("E_STATUS") & vbTab
                i = i & Apollo.sx_GetString("E_LOCAL") & vbTab
                i = i & Apollo.sx_GetString("E_VEND") & vbTab
                i = i & Apollo.sx_GetString("E_MOEDA") & vbTab
                i = i & Apollo.sx_GetDouble("E_TOTAL") & vbTab
                i = i & Apollo.sx_GetString("E_ENCNUM") & vbTab
                i = i & Apollo.sx_RecNo

                Grid1.AddItem(i)

                ' Status "C" rows are shown in black, and every other status in red.
                If x = "C" Then
                    Grid1.Rows(mRowNumber).Style = Grid1.Styles("Delivered")
                Else
                    Grid1.Rows(mRowNumber).Style = Grid1.Styles("Pending")
                End If
                Grid1.Rows(mRowNumber).HeightDisplay = RobotNet.mRowHeight
                Apollo.sx_Skip(1)
                mRowNumber += 1
            Loop

            t2 = VB.Now
            Dim t3 = VB.DateDiff(VB.DateInterval.Second, t1, t2)

        End If

        ' The table is closed before returning, because each call to Show_Data and each paging
        ' method reopens it itself.
        Apollo.sx_CloseAll()

        'Focus
        Grid1.Focus()
        mLoaded = True

        ' Each call adds one to mIterations and shows the count in a message box, then opens
        ' ContextL80 at point (300, 300) of the form.
        mIterations += 1
        MsgBox("Sorry. This section is not implemented yet." & vbCrLf & "Options available are show on the following menu" & vbCrLf & mIterations.ToString, MsgBoxStyle.Exclamation, RobotNet.mSystemName)
        ContextL80.Show(Me, New System.Drawing.Point(300, 300))
    End Sub

    ''' <summary>
    ''' Reopens the table with the same order and filter as Show_Data, goes to the current top
    ''' record and steps forward NumRows. With 20 rows, this lands on the 21st record, which becomes
    ''' the top of the next page.
    ''' </summary>
    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor
        Dim x
        RobotNetX.XUSE(RobotNet.fPCFECL, "SHARE")

        Select Case RobotNet.mSeq
            Case 1 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL2"))
            Case 2 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL1"))
            Case 3 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL5"))
        End Select

        Dim Filter
        If RobotNet.mEncFilter = "Pend" Then
            Filter = "E_STATUS = 'A'"
        ElseIf RobotNet.mEncFilter = "Closed" Then
            Filter = "E_STATUS = 'C'"
        ElseIf RobotNet.mEncFilter = "All" Then
            Filter = ""
        End If
        Apollo.sx_Query(Filter)
        Apollo.sx_Go(RobotNet.mPointer)

        For x = 1 To RobotNet.NumRows
            Apollo.sx_Skip(1)
        Next
        ' If the step runs past the end, mPointer is left unchanged, the page stays as it is and a
        ' message in the current language is shown.
        If Not Apollo.sx_Eof Then
            RobotNet.mPointer = Apollo.sx_RecNo
            ' The table is closed before Show_Data, because Show_Data opens it again itself.
            Apollo.sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
        Else
            Apollo.sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(RobotNet.xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If

    End Sub

    ''' <summary>
    ''' Steps back NumRows from the current top record. If it stays inside the file, the record
    ''' reached becomes the new top, except that under "Pend" a non-'A' record sends it to the top
    ''' of the file.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        Dim x
        RobotNetX.XUSE(RobotNet.fPCFECL, "SHARE")

        Select Case RobotNet.mSeq
            Case 1 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL2"))
            Case 2 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL1"))
            Case 3 : Apollo.sx_SetOrder(Apollo.sx_TagArea("PCFECL5"))
        End Select

        Dim Filter
        If RobotNet.mEncFilter = "Pend" Then
            Filter = "E_STATUS = 'A'"
        ElseIf RobotNet.mEncFilter = "Closed" Then
            Filter = "E_STATUS = 'C'"
        ElseIf RobotNet.mEncFilter = "All" Then
            Filter = ""
        End If

        Apollo.sx_Query(Filter)
        Apollo.sx_Go(RobotNet.mPointer)

        For x = 1 To RobotNet.NumRows
            Apollo.sx_Skip(-1)
        Next
        If Not Apollo.sx_Bof Then
            If RobotNet.mEncFilter = "Pend" AndAlso Apollo.sx_GetString("E_STATUS") <> "A" Then
                Apollo.sx_GoTop()
            End If
            RobotNet.mPointer = Apollo.sx_RecNo
            Apollo.sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default

        ElseIf RobotNet.mPointer <> Apollo.sx_RecNo Then
            Apollo.sx_GoTop()
            RobotNet.mPointer = Apollo.sx_RecNo
            Apollo.sx_Close()
            Show_Data()
        Else
            Apollo.sx_Close()
            MsgBox(RobotNet.xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
        ' The cursor is reset here on every path, including the message-only path.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RobotNet.Exit_Query()
    End Sub

    Private Sub miTot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTot.Click
        Dim _PCFL86 As New PCFL86_TotEnc
        ' The totals dialog is modal and the grid is not refreshed afterwards.
        _PCFL86.ShowDialog()

    End Sub

    Private Sub miAddStd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAddStd.Click

        ' mFunction and mPointer1 are set before the modal dialog opens. Show_Data runs after it
        ' closes so that a new record can appear.
        RobotNet.mFunction = "Add New"
        RobotNet.mPointer1 = 0

        Dim _PCFL11 As New PCFL11
        _PCFL11.ShowDialog()

        Show_Data()

    End Sub

    Private Sub miAddCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same pattern as miAddStd_Click, with the function set to "Add Cash".
        RobotNet.mFunction = "Add Cash"
        RobotNet.mPointer1 = 0
        Dim _calvalixL21 As New calvalixL21
        _calvalixL21.ShowDialog()

        Show_Data()

    End Sub

    Private Sub miAdddeOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdddeOrc.Click

        ' mCallFrom and mFunction are set before the copy dialog opens. The grid is refreshed when
        ' the dialog closes.
        RobotNet.mCallFrom = "Create"
        RobotNet.mFunction = "ORC"

        Dim _CALVALIX132_Copy As New PCF132_Copy_Orçamento
        _CALVALIX132_Copy.ShowDialog()

        Show_Data()

    End Sub

    Private Sub miPrintEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintEnc.Click

        ' No record is processed here. The handler turns on a visible, highlighted row cursor so
        ' the user can pick a row, then stores the pending action in mFunction and sets
        ' mGridActive.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Print Enc"
        RobotNet.mGridActive = True

    End Sub

    Private Sub mPrintWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same row-pick setup as miPrintEnc_Click, with the action "Print Word".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        RobotNet.mFunction = "Print Word"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miPrintPos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintPos.Click

        ' Same row-pick setup, with the action "Print Position".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Print Position"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click

        ' Same row-pick setup, with the action "Delete".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Delete"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miAltCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAltCli.Click

        ' Same row-pick setup, with the action "Change Client".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Change Client"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miNotes.Click

        ' Same row-pick setup, with the action "Notes".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Notes"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miVisHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miHeader.Click

        ' Same row-pick setup, with the action "View Header".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "View Header"
        RobotNet.mGridActive = True

    End Sub


    Private Sub miVisDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDetails.Click

        ' Same row-pick setup, with the action "View Items".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "View Items"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        ' Changing the order clears mPointer, so Show_Data starts at its default place: the last
        ' page for order 1 and the top for order 2.
        RobotNet.mSeq = 1 : RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqNum.Click
        RobotNet.mSeq = 2 : RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqCli.Click
        ' Order 3 with mPointer cleared makes Show_Data start from the top of the order 3 index.
        RobotNet.mSeq = 3 : RobotNet.mPointer = 0
        Show_Data()
    End Sub

End Class
