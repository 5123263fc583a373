' Loads a list form that shows records of the entry table a page at a time in a read-only grid,
' with navigation bar groups hidden according to access flags. The shared state is mPointer
' (record number of the first grid row, 0 meaning "choose a start"), mSeq (index order),
' mForFilter (type filter), NumRows (rows that fit the grid) and TotRec. Page_Up, Page_Down and
' the scrollbar move mPointer and then call Show_Data, which reads forward from it.
' Grid1_SizeChanged recomputes NumRows before redrawing. Each routine opens the tables it needs
' and closes them before Show_Data reopens them.
Imports Apollo.ApolloAPI
Imports VFPToolkitNET
Imports C1.Win.C1FlexGrid

Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the default paging state before mLoaded becomes True. The maximize at the end resizes
    ''' the grid while mLoaded is still False, so Grid1_SizeChanged skips that resize.
    ''' </summary>
    Private Sub PCF280_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        '* DEFINE PROGRAM VARIABLES
        mModulo = "PCF280"

        xSetTooltips()

        xProfileUpd()

        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright


        ' Only the header row remains, so the grid stays empty until Show_Data adds rows.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21

        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True


        xDefineAcessos()

        eBar.Width = 188
        eBar.Groups(5).Select()

        ' A tab flag of "AD" hides its group. In a single-line If every colon-separated statement
        ' depends on the condition, so mTab4 removes Group4 and Group5, and mTab8 removes Group8
        ' and Group9.
        If mTab1 = "AD" Then eBar.Groups.Remove(Group1)
        If mTab2 = "AD" Then eBar.Groups.Remove(Group2)
        If mTab3 = "AD" Then eBar.Groups.Remove(Group3)
        If mTab4 = "AD" Then eBar.Groups.Remove(Group4) : eBar.Groups.Remove(Group5)
        If mTab6 = "AD" Then eBar.Groups.Remove(Group6)
        If mTab7 = "AD" Then eBar.Groups.Remove(Group7)
        If mTab8 = "AD" Then eBar.Groups.Remove(Group8) : eBar.Groups.Remove(Group9)

        ' A zero pointer makes Show_Data pick the starting record itself, according to mSeq.
        mPointer = 0
        mSeq = 1
        mForFilter = "All"

        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()

        Me.Refresh()
        mLoaded = True


    End Sub
    ''' <summary>
    ''' Fits as many whole rows as the height allows and gives the leftover pixels to the header
    ''' row. For example, a height of 420 with rows of 20 gives 420/20.2 = 20.79, which CInt rounds
    ''' to 21, minus 1 leaves 20 rows. The header then gets 420 - 20*20.2 = 16. With no data rows,
    ''' mGridFactor is used instead.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If mLoaded Then

            If Grid1.Rows.Count > 1 Then
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim diff As Object = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = diff
            Else
                NumRows = (Grid1.Height / mGridFactor)
            End If

            Show_Data()

        End If

    End Sub
    ''' <summary>
    ''' Fills the grid with up to NumRows records, starting at mPointer, in the order chosen by mSeq
    ''' and limited to the type chosen by mForFilter. The entry table is opened "RW" because blank
    ''' client names are written back while the rows are read.
    ''' </summary>
    Private Sub Show_Data()
        ' This routine modified everytime the development is changed on the grid
        ' or new work areas are open for the process of development
        ' additional code can be added on the prolog or Epilog routines

        'This code occur when the data is loaded for the first time and also on each scroll event


        Dim mCliCode, mCliName As Object

        Dim mCount As Integer
        Dim mOutStr As String
        Dim UpdateTemp As Object
        Dim ReadFOR As Object
        'RW Pointer

        UpdateTemp = XUSE(fPCFENT, "RW")


        '************* The order tag used depends on the case
        ' as follows       PCFENT2       PCFENT3       PCFENT6       
        '                                    
        '---------------------------------------------------------
        'Order/Grouping |   Client        Date         Inv.No.      
        '                                       
        '"---------------------------------------------------------

        '----------- Select the sequence of the primary record from file  -----------
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select

        ' The second table supplies client names. Opening it changes the current area, so the
        ' entry table is selected again before the filter is applied.
        ReadFOR = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(UpdateTemp)

        Dim mQuery As String

        Dim mCompany1 As Object


        'Set the appropriate filter
        If mForFilter = "All" Then
            ' mCompany1 holds the single F_TYPE letter that the positioning code below compares
            ' and seeks.
            mCompany1 = ""
            sx_Query("")
        ElseIf mForFilter = "Inv" Then
            mQuery = "F_TYPE = 'F'"
            mCompany1 = "F"
            sx_Query(mQuery)
        ElseIf mForFilter = "GR" Then
            mQuery = "F_TYPE = 'G'"
            mCompany1 = "G"
            sx_Query(mQuery)
        ElseIf mForFilter = "NC" Then
            mQuery = "F_TYPE = 'C'"
            mCompany1 = "C"
            sx_Query(mQuery)
        ElseIf mForFilter = "ND" Then
            mQuery = "F_TYPE = 'D'"
            mCompany1 = "D"
            sx_Query(mQuery)
        End If

        ' VScroll1_Scroll uses TotRec to turn a scroll position into a record count; with a type
        ' filter it counts the records of that type, which the scroll walks.
        TotRec = sx_RecCount()
        If mForFilter <> "All" Then TotRec = sx_Query(mQuery)


        ' Resetting the grid to its header means the row added in pass mCount lands at
        ' Rows(mCount).
        Grid1.Rows.Count = 1

        If TotRec > 0 Then

            ' On a first display in date order, the window starts near the newest records. From
            ' the last record it steps back NumRows-6 times. With NumRows 20 that is 14 steps, so
            ' 15 rows are filled and the rest stay empty.
            If mPointer = 0 Then
                If mSeq = 1 Then

                    If mForFilter = "All" Then

                        sx_SetOrder(sx_TagArea("PCFENT3"))

                        sx_GoBottom()


                        For mCount = 1 To NumRows - 6


                            sx_Skip(-1)


                        Next

                        mPointer = sx_RecNo()

                    Else
                        sx_SetOrder(sx_TagArea("PCFENT3"))

                        sx_GoBottom()


                        ' With a type filter, the code walks back from the bottom to the last
                        ' record of that type and then steps back the same NumRows-6 records.
                        Do While Not sx_Bof()


                            If sx_GetString("F_TYPE") = mCompany1 Then
                                For mCount = 1 To NumRows - 6

                                    sx_Skip(-1)

                                Next

                                mPointer = sx_RecNo()
                                Exit Do
                            End If
                            sx_Skip(-1)
                        Loop
                    End If

                    ' Puts the scrollbar at the end, to match a window near the newest records.
                    VScroll1.Value = VScroll1.Maximum

                ElseIf mSeq = 2 Then

                    If mForFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' A seek on the type letter in this tag finds the first record of the
                        ' type. The display order is then restored. mPointer keeps a record
                        ' number, which sx_Go uses whatever the order.
                        sx_SetOrder(sx_TagArea("PCFENTD"))
                        sx_Seek(mCompany1)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFENT6"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mForFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFENTC"))
                        sx_Seek(mCompany1)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFENT2"))
                    End If
                    VScroll1.Value = VScroll1.Minimum

                End If
            Else
                ' On later calls the display resumes at the stored record.
                sx_Go(mPointer)

            End If

            mCount = 1
            ' Stops after NumRows rows or at end of file, whichever comes first.
            Do While sx_Eof() = 0 And mCount <= NumRows

                mCliCode = sx_GetString("F_CLIENT")
                mCliName = sx_GetString("F_NAME")

                ' A blank name is looked up by client code and stored in the entry under a record
                ' lock, so later displays read it directly. If the seek fails, the blank value is
                ' written back.
                If Trim(mCliName) = "" Then
                    sx_Select(ReadFOR)
                    sx_Seek(mCliCode)
                    If sx_Eof() = 0 Then
                        mCliName = sx_GetString("F_NAME")
                    End If
                    sx_Select(UpdateTemp)
                    sx_Rlock(sx_RecNo())

                    sx_PutString("F_NAME", mCliName)
                    sx_Commit()
                End If

                ' The leading tab leaves the first grid column empty. The fields follow in grid
                ' column order.
                mOutStr = vbTab
                mOutStr = mOutStr & sx_GetString("F_CONTA") & vbTab
                mOutStr = mOutStr & sx_GetString("F_TYPE") & vbTab
                mOutStr = mOutStr & mCliCode & vbTab
                mOutStr = mOutStr & xx_GetDateString("F_INV_DT") & vbTab
                mOutStr = mOutStr & sx_GetString("F_NUMBER") & vbTab
                mOutStr = mOutStr & mCliName & vbTab
                mOutStr = mOutStr & Format(sx_GetDouble("F_TOTLIQ"), "###,###,##0.00") & vbTab
                mOutStr = mOutStr & sx_GetString("F_MOEDA") & vbTab
                mOutStr = mOutStr & Format(sx_GetDouble("F_CAMBIO"), "#,##0.00000") & vbTab
                ' The converted total needs a nonzero rate. Otherwise the cell is left empty and
                ' no division happens.
                If sx_GetDouble("F_CAMBIO") <> 0 Then
                    mOutStr = mOutStr & Format(sx_GetDouble("F_TOTLIQ") / sx_GetDouble("F_CAMBIO"), "###,###,##0.00") & vbTab
                Else
                    mOutStr = mOutStr & vbTab
                End If
                mOutStr = mOutStr & sx_GetString("F_STOCK_TP") & vbTab
                mOutStr = mOutStr & sx_GetString("F_CLASS") & vbTab
                mOutStr = mOutStr & sx_GetString("F_GUIA") & vbTab

                mOutStr = mOutStr & Space(1) & vbTab
                ' The last column carries the record number, which ties each grid row to its
                ' record.
                mOutStr = mOutStr & sx_RecNo()


                Grid1.AddItem(mOutStr)

                Grid1.Rows(mCount).HeightDisplay = mRowHeight
                sx_Skip(1)

                mCount = mCount + 1
            Loop
        End If

Show_Exit:

        ' Closes both tables opened above.
        sx_CloseAll()
        Grid1.Focus()

        ' Each call, including those from resizing, paging and scrolling, ends by showing this
        ' message and the Context280 menu at (300,300). It also sets mLast, mInvFilter and
        ' m_next_prg.
        MsgBox("Sorry. This section is not implemented yet." & vbCrLf & "Options available are show on the following menu", MsgBoxStyle.Exclamation, mSystemName)
        Context280.Show(Me, New Point(300, 300))
        mLast = "280"
        mInvFilter = "All"

        'Ponteiro para próximo ficheiro

        m_next_prg = "PCF180"


        Exit Sub


    End Sub
    ''' <summary>
    ''' Moves the window one page forward. It reopens the entry table with the same order and
    ''' filter, goes to mPointer and skips NumRows records. If that lands past the end, mPointer is
    ''' left unchanged and a message is shown.
    ''' </summary>
    Private Sub Page_Down()

        Me.Cursor = Cursors.WaitCursor

        Dim UpdateTemp As Object
        UpdateTemp = XUSE(fPCFENT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select

        Dim mQuery As Object

        If mForFilter = "All" Then
            mQuery = ""
        ElseIf mForFilter = "Inv" Then
            mQuery = "F_TYPE $ 'F'"
        ElseIf mForFilter = "GR" Then
            mQuery = "F_TYPE $ 'G'"
        ElseIf mForFilter = "NC" Then
            mQuery = "F_TYPE $ 'C'"
        ElseIf mForFilter = "ND" Then
            mQuery = "F_TYPE $ 'D'"
        End If

        Dim mCount As Object


        sx_Query(mQuery)

        sx_Go(mPointer)

        For mCount = 1 To NumRows
            sx_Skip(1)
        Next

        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            ' The table is closed before Show_Data because Show_Data opens the tables again
            ' itself.
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
            Exit Sub
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If


        Exit Sub


    End Sub
    ''' <summary>
    ''' Moves the window one page back by skipping NumRows records backwards from mPointer.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor

        Dim UpdateTemp As Object
        UpdateTemp = XUSE(fPCFENT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select

        Dim mQuery As Object

        If mForFilter = "All" Then
            mQuery = ""
        ElseIf mForFilter = "Inv" Then
            mQuery = "F_TYPE $ 'F'"
        ElseIf mForFilter = "GR" Then
            mQuery = "F_TYPE $ 'G'"
        ElseIf mForFilter = "NC" Then
            mQuery = "F_TYPE $ 'C'"
        ElseIf mForFilter = "ND" Then
            mQuery = "F_TYPE $ 'D'"
        End If

        Dim mCount As Object


        sx_Query(mQuery)

        sx_Go(mPointer)

        For mCount = 1 To NumRows
            sx_Skip(-1)
        Next

        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
            Exit Sub
        Else
            ' Hitting the beginning from a later record still redraws from the first record. For
            ' example, a mPointer on the 5th record with NumRows 20 reaches the beginning and
            ' shows the grid from the top. If nothing moved, the window was already at the top, so
            ' only the message appears.
            If mPointer <> sx_RecNo() Then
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

        Exit Sub


    End Sub

    ''' <summary>
    ''' Redraws when the mouse button is released on the scrollbar.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()

    End Sub

    ''' <summary>
    ''' Turns the scroll position into an offset from the first record, in proportion to TotRec. For
    ''' example, NewValue 50 with TotRec 200 gives Int(10000/91) - 1 = 108, so the window starts 108
    ''' records after the top.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll


        Dim mCount As Object = Int((e.NewValue * TotRec) / 91) - 1

        Dim UpdateTemp As Object
        UpdateTemp = XUSE(fPCFENT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select

        Dim mQuery As Object

        If mForFilter = "All" Then
            mQuery = ""
        ElseIf mForFilter = "Inv" Then
            mQuery = "F_TYPE $ 'F'"
        ElseIf mForFilter = "GR" Then
            mQuery = "F_TYPE $ 'G'"
        ElseIf mForFilter = "NC" Then
            mQuery = "F_TYPE $ 'C'"
        ElseIf mForFilter = "ND" Then
            mQuery = "F_TYPE $ 'D'"
        End If

        sx_Query(mQuery)

        Dim mToolTip As Object

        sx_GoTop()
        sx_Skip(mCount)

        mPointer = sx_RecNo()

        ' The tooltip shows the key of the record reached, for the current order: date, invoice
        ' number or client.
        Select Case mSeq
            Case 1
                mToolTip = xx_GetDateString("F_INV_DT")

            Case 2
                mToolTip = sx_GetString("F_NUMBER")

            Case 3
                mToolTip = sx_GetString("F_CLIENT")

        End Select
        ToolTip1.SetToolTip(VScroll1, mToolTip)

        sx_Close()

        ' Show_Data reads from the new mPointer, so the grid follows the scrollbar.
        Show_Data()
    End Sub

    ''' <summary>
    ''' Page keys call the paging routines. Up on the top visible row jumps to the bottom visible
    ''' row, and Down on the bottom visible row moves to row 0.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then
            Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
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

#Region " Context Menu Options "

    ''' <summary>
    ''' Hands the exit option over to Exit_Query.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit_Query()

    End Sub


#End Region


End Class
