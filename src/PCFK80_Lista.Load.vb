' Shows quotation records from a shared table in a read-only grid, one screen page at a time, and
' offers the other actions through a context menu. Load prepares the status bar and grid and sets
' the shared state: sort order 1, no status filter, and page pointer 0. Shown works out how many
' rows fit (NumRows) before the first call to Show_Data. Show_Data opens the table, picks the
' index from mSeq, builds a filter from mOrcFilter, positions on mPointer and fills up to NumRows
' rows. Page_Down and Page_Up move NumRows records from mPointer, store the new first record there
' and call Show_Data again.
Imports Apollo.ApolloAPI

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets this module's code, the status bar texts and the grid's look before any data is read.
    ''' The state set here decides where the first Show_Data call starts reading.
    ''' </summary>
    Private Sub PCFK80_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mModulo = "PCFK80"
        Call xProfileUpd()
        Call xSetTooltips()
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        '------------------------------------------------------Imposta evidenziatore di colonna
        Grid1.Rows.Count = 1
        ' A minimum row height of 21 matches the 21 that Show_Data gives each data row, and Shown
        ' relies on that height to size a page.
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        ' There is no vertical grid scrollbar because the grid holds only one page. Vertical
        ' movement goes through VScroll1 and Page_Up/Page_Down.
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        ' No highlight or cursor is shown while browsing. The action menu handlers switch to
        ' Always highlight and a Solid focus rectangle.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True

        '----------------------------------------------------------Imposta menu contestuale-griglia
        Grid1.ContextMenu = ContextK80

        Call xDefineAcessos()

        eBar.Width = 188
        eBar.Groups(2).Select()
        ' A pointer of 0 tells Show_Data to start at the end or at the top instead of at a stored
        ' record.
        mPointer = 0
        mSeq = 1

        ' "All" with an empty mFilter means Show_Data queries with no filter at all.
        mOrcFilter = "All"
        mFilter = ""

        MaximizeBox = True
        WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()
        Refresh()
        PCFXXX_Not_Implemented_Yet.Show()
        mPointer = 0
        mLast = "K80"
        mInvFilter = "All"
        m_next_prg = "PCF180"

    End Sub

    ''' <summary>
    ''' Runs once the form is laid out, so Grid1.Height is final. NumRows must be known before
    ''' Show_Data, because it caps how many records are read.
    ''' </summary>
    Private Sub PCFK80_Lista_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        If Grid1.Rows.Count > 1 Then
            ' Example: height 500 and row height 21 give 500 / 21.2 = 23.58, which rounds to 24,
            ' minus 1 = 23 rows. The leftover 500 - 23 * 21.2 = 12.4 becomes a header row height
            ' of 12.
            NumRows = CInt((Grid1.Height) / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
            Dim mJunk = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
            Grid1.Rows(0).HeightDisplay = CInt(mJunk)
        Else
            ' With only the header row there is no data row height to measure, so the form-wide
            ' mGridFactor is used as the height per row.
            NumRows = CInt((Grid1.Height) / mGridFactor)
        End If
        Show_Data()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid page from the table. It reads mSeq, mOrcFilter, mFilter, mPointer and
    ''' mAfterScroll, and it leaves mPointer on the first record shown so paging can step from
    ''' there.
    ''' </summary>
    Private Sub Show_Data()

        xUse(fPCFORC, "SHARE")

        ' Each order maps to an index tag: 1 to PCFORC3, 2 to PCFORC1, 3 to PCFORC2 and 4 to
        ' PCFORC6. Page_Down and Page_Up use the same mapping, so skipping from mPointer walks the
        ' same order.
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFORC3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFORC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFORC2"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFORC6"))
            Case Else
                sx_SetOrder(sx_TagArea("PCFORC3"))
        End Select

        ' A single status letter gives both the filter expression and mTp, which the seek loops
        ' below compare against. With "All" and a non-blank mFilter, mTp keeps whatever value it
        ' had before. Any other mOrcFilter value leaves filtro and mTp as they were.
        If mOrcFilter = "A" Then
            filtro = "K_STATUS = 'A'"
            mTp = "A"
        ElseIf mOrcFilter = "B" Then
            filtro = "K_STATUS = 'B'"
            mTp = "B"
        ElseIf mOrcFilter = "C" Then
            filtro = "K_STATUS = 'C'"
            mTp = "C"
        ElseIf mOrcFilter = "D" Then
            filtro = "K_STATUS = 'D'"
            mTp = "D"
        ElseIf mOrcFilter = "X" Then
            filtro = "K_STATUS = 'X'"
            mTp = "X"
        ElseIf mOrcFilter = "All" Then
            If Trim(mFilter) = "" Then
                filtro = ""
                mTp = ""
            Else
                filtro = mFilter
            End If
        End If

        Dim xRead = sx_Query(filtro)

        TotRec = sx_RecCount()
        ' The grid is cut back to its header row before the refill, so a query with no records
        ' leaves an empty grid.
        Grid1.Rows.Count = 1
        If TotRec > 0 Then
            ' Orders 1 and 4 open on their last page: go to the last record and step back NumRows
            ' - 1. With 23 rows that is 22 steps back, so the page ends on the final record.
            ' Orders 2 and 3 open at the top.
            If mPointer = 0 Then
                If mSeq = 1 Or mSeq = 4 Then
                    Call sx_GoBottom()
                    Call sx_Skip(-NumRows + 1)
                    VScroll1.Value = VScroll1.Maximum
                Else
                    Call sx_GoTop()
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else

                ' After a scroll-bar search, the page is placed by key instead of by the stored
                ' pointer.
                If mAfterScroll = True Then
                    If mSeq = 1 Then
                        ' Soft seek is turned on only for this seek. A date with no exact key then
                        ' lands on the next key rather than failing.
                        Call sx_SetSoftSeek(-1)
                        Call sx_Seek(mSearchDate)
                        Call sx_SetSoftSeek(0)
                        If sx_Eof() <> 0 Then
                            mPointer = 0
                            ' Past the last date: show the last page instead.
                            Call sx_GoBottom()
                            Call sx_Skip(-NumRows + 1)
                        Else
                            If mTp <> "" Then
                                ' With a status filter active, steps forward to the first record
                                ' with that status.
                                Do While sx_GetString("K_STATUS") <> mTp And sx_Eof() = 0
                                    Call sx_Skip(1)
                                Loop
                            End If
                        End If
                        mPointer = sx_RecNo()
                    ElseIf mSeq = 3 Then
                        ' This seek is exact. The loop stops on the first record with the wanted
                        ' status, when the client changes, or at end of file.
                        Call sx_Seek(mSearchClient)
                        If mTp <> "" Then
                            Do While sx_GetString("K_STATUS") <> mTp And sx_GetString("K_CLIENT") = mSearchClient And sx_Eof() = 0
                                Call sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    End If
                    ' Cleared so that later paging goes back to positioning by mPointer alone.
                    mAfterScroll = False

                End If

                ' Moves to the stored record; the page is drawn from here.
                Call sx_Go(mPointer)
            End If

            '------------------------------------------------------Imposta colori della griglia
            Grid1.Styles.Add("SitA").ForeColor = Color.Blue
            Grid1.Styles.Add("SitB").ForeColor = Color.Black
            Grid1.Styles.Add("SitC").ForeColor = Color.Green
            Grid1.Styles.Add("SitX").ForeColor = Color.Red

            Dim mSt, mIva, mTotCus, mPercLcr, mK_STATUS

            Dim mTi = Now
            Dim q As Integer = 1
            ' mPointer becomes the first record of the page, the base that Page_Down and Page_Up
            ' step from.
            mPointer = sx_RecNo()
            ' Fills at most NumRows rows and stops early at end of file, so the last page can be
            ' short.
            Do While sx_Eof() = 0 And q <= NumRows
                ' The net total leaves out K_IVA. Example: K_TOTLIQ 1200, K_IVA 200 and cost 750
                ' give net 1000, profit 250 and 25.0%.
                mTotLiq = sx_GetDouble("K_TOTLIQ") - sx_GetDouble("K_IVA")
                mTotCus = sx_GetDouble("K_TOTCUSTO")
                mLucro = mTotLiq - mTotCus
                ' A quotation with no cost, or with no net total, is shown as 100% profit.
                If mTotCus <> 0 And mTotLiq <> 0 Then
                    mPercLcr = mLucro * 100 / mTotLiq
                Else
                    mPercLcr = 100
                End If
                mK_STATUS = sx_GetString("K_STATUS")

                ' The leading tab leaves the first grid column empty, and each later field goes to
                ' the next column. The last column carries the record number of each row.
                Dim mStr As String = vbTab
                mStr = mStr & sx_GetString("K_CLIENT") & vbTab
                mStr = mStr & xx_GetDateString("K_ORC_DT") & vbTab
                mStr = mStr & sx_GetString("K_ORCAM") & vbTab
                mStr = mStr & sx_GetString("K_NAME") & vbTab
                mStr = mStr & sx_GetString("K_STATUS") & vbTab
                mStr = mStr & sx_GetString("K_VEND") & vbTab
                mStr = mStr & Format(mPercLcr, "###0.0") & vbTab
                ' Column 8 shows the net total worked out above, and column 9 shows the gross
                ' K_TOTLIQ.
                mStr = mStr & mTotLiq & vbTab
                mStr = mStr & sx_GetDouble("K_TOTLIQ") & vbTab
                mStr = mStr & sx_GetString("K_ML_ST") & vbTab
                mStr = mStr & sx_GetString("K_REF") & vbTab
                mStr = mStr & sx_RecNo()      'NON TOGLIERE IL VALORE DA EMETTERE AL FILE 
                Grid1.AddItem(mStr)
                ' Row q is the row just added, because row 0 is the header and rows are added in
                ' order starting at 1.
                If mK_STATUS = "A" Then
                    Grid1.Rows(q).Style = Grid1.Styles("SitA")
                ElseIf mK_STATUS = "B" Then
                    Grid1.Rows(q).Style = Grid1.Styles("SitB")
                ElseIf mK_STATUS = "X" Then
                    Grid1.Rows(q).Style = Grid1.Styles("SitX")
                Else
                    Grid1.Rows(q).Style = Grid1.Styles("SitC")
                End If
                Grid1.Rows(q).HeightDisplay = 21
                Call sx_Skip(1)
                q = q + 1
            Loop

            Dim mTf = Now
            Dim mDiff = DateDiff(DateInterval.Second, mTi, mTf)
        End If
        ' Every table is closed before control goes back to the user, so each paging routine opens
        ' the table again itself.
        Call sx_CloseAll()

        Dim mDone = True
        Grid1.Focus()
        MsgBox("Sorry. This section is not implemented yet." & vbCrLf & "Options available are show on the following menu", MsgBoxStyle.Exclamation, mSystemName)
        ' The context menu opens at a fixed point in form coordinates, not where the mouse is.
        ContextK80.Show(Me, New Point(300, 300))
        ' The same values as in Load are set again after the menu is shown. mPointer keeps the
        ' first record of the page for Page_Down and Page_Up.
        mLast = "K80"
        mInvFilter = "All"
        m_next_prg = "PCF180"

    End Sub

    ''' <summary>
    ''' Moves one page forward. If that move reaches end of file, mPointer is kept and only a
    ''' message is shown, so the current page stays.
    ''' </summary>
    Private Sub Page_Down()

        xUse(fPCFORC, "SHARE")

        Dim q

        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFORC3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFORC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFORC2"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFORC6"))
        End Select
        ' Cleared first, so a filter value not listed below queries with no filter.
        filtro = ""
        If mOrcFilter = "A" Then
            filtro = "K_STATUS = 'A'"
            mTp = "A"
        ElseIf mOrcFilter = "B" Then
            filtro = "K_STATUS $ 'B'"
            mTp = "B"
        ElseIf mOrcFilter = "C" Then
            filtro = "K_STATUS $ 'C'"
            mTp = "C"
        ElseIf mOrcFilter = "D" Then
            filtro = "K_STATUS $ 'D'"
            mTp = "D"
        ElseIf mOrcFilter = "X" Then
            filtro = "K_STATUS $ 'X'"
            mTp = "X"
        ElseIf mOrcFilter = "All" Then
            filtro = ""
        End If
        sx_Query(filtro)


        Call sx_Go(mPointer)
        ' Example: with 23 rows per page, 23 skips from the first record shown land on the first
        ' record of the next page.
        For q = 1 To NumRows
            Call sx_Skip(1)
        Next
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            ' The table is closed before Show_Data because Show_Data opens it again itself.
            sx_Close()
            Cursor = Cursors.Default
            Show_Data()
        Else
            sx_Close()
            Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If


    End Sub

    ''' <summary>
    ''' Moves one page back. A partial first page is handled by jumping to the top, and a message is
    ''' shown only when the page already starts at the first record.
    ''' </summary>
    Private Sub Page_Up()

        xUse(fPCFORC, "SHARE")

        Dim q

        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFORC3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFORC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFORC2"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFORC6"))
        End Select

        If mOrcFilter = "A" Then
            filtro = "K_STATUS = 'A'"
            mTp = "A"
        ElseIf mOrcFilter = "B" Then
            filtro = "K_STATUS $ 'B'"
            mTp = "B"
        ElseIf mOrcFilter = "C" Then
            filtro = "K_STATUS $ 'C'"
            mTp = "C"
        ElseIf mOrcFilter = "D" Then
            filtro = "K_STATUS $ 'D'"
            mTp = "D"
        ElseIf mOrcFilter = "X" Then
            filtro = "K_STATUS $ 'X'"
            mTp = "X"
        ElseIf mOrcFilter = "All" Then
            filtro = ""
        End If

        sx_Query(filtro)


        Call sx_Go(mPointer)
        For q = 1 To NumRows
            Call sx_Skip(-1)
        Next
        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Cursor = Cursors.Default
        Else
            ' Reaching the beginning while mPointer was still further down shows the first page
            ' from the top. Example: a page starting at the 10th record with 23 rows per page goes
            ' back to record 1.
            If mPointer <> sx_RecNo() Then
                sx_GoTop()
                mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            Else
                sx_Close()
                MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
            End If
            Cursor = Cursors.Default
        End If

    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Exit_Query()
    End Sub

    ''' <summary>
    ''' Opens the add dialog modally and then redraws the page from the current mPointer, so the
    ''' list is read again once the dialog closes.
    ''' </summary>
    Private Sub miAddStd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAdd.Click
        mFunction = "Add New"
        mPointer1 = 0
        Dim kf As PCFL11 = New PCFL11
        kf.ShowDialog()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Each action item makes the selected row visible with a highlight and a green focus area. It
    ''' records the chosen action in mFunction and sets mGridActive.
    ''' </summary>
    Private Sub miPrintEncP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintEncP.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Orc P"
        mGridActive = True
    End Sub

    Private Sub miPrintEncS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintEncS.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Orc S"
        mGridActive = True
    End Sub

    Private Sub miPrintEncE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintEncE.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Orc E"
        mGridActive = True
    End Sub

    Private Sub miPrintEnc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintEnc2.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Orc 2"
        mGridActive = True
    End Sub

    Private Sub mPrintWord_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Word"
        mGridActive = True
    End Sub

    Private Sub miPrintCat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintCat.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Cat"
        mGridActive = True
    End Sub

    Private Sub miDeletK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub miAltCli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAltCli.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Change Client"
        mGridActive = True
    End Sub

    Private Sub miNotes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miNotes.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Notes"
        mGridActive = True
    End Sub

    Private Sub miVisHeader_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miHeader.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True
    End Sub

    Private Sub miVisDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDetails.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Each sequence item resets mPointer to 0. Show_Data then restarts at the end for orders 1 and
    ''' 4 or at the top for orders 2 and 3, instead of reusing a position from the old order.
    ''' </summary>
    Private Sub miSeqDatK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 1
        mPointer = 0
        Call Show_Data()
    End Sub

    Private Sub miSeqNum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqNum.Click
        mSeq = 2
        mPointer = 0
        Call Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqCli.Click
        mSeq = 3
        mPointer = 0
        Call Show_Data()
    End Sub

    Private Sub miSeqRef_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqRef.Click
        mSeq = 4
        mPointer = 0
        Call Show_Data()
    End Sub

End Class
