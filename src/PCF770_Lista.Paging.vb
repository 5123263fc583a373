' Lists payable records in a paged grid on a form, where only one screenful of records is read at
' a time. The form's load event sets the start state. Resizing the grid works out how many rows
' fit, and Show_Data fills that many rows, starting from the record number kept in mPointer. The
' paging keys and the scroll bar move mPointer and then call Show_Data again. The global mSeq
' picks the index order for every read, and mSoPorPagar and mCPFilter build the filter.
Imports ElteVan.RobotNetX
Imports ElteVan.RobotNet
Imports ElteVan.RobotNet2
Imports Apollo.ApolloAPI

Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the grid, the status bar and the side-bar groups, then resets the paging state:
    ''' mPointer 0 makes Show_Data choose its own start record, and mSeq 1 selects the PCFPAY2
    ''' order. mLoaded is set only at the end, so any grid resize during setup does not load data.
    ''' </summary>
    Private Sub PCF770_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RobotNet.mModulo = "PCF770"
        xSetTooltips()
        xProfileUpd()

        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context770
        Grid1.ExtendLastCol = True

        xDefineAcessos()

        eBar.Width = 188

        ' Each access flag equal to "AD" removes its side-bar group. The flags for tabs 4 and 8
        ' remove two groups each.
        eBar.Groups(8).Select()
        If mTab1 = "AD" Then
            eBar.Groups.Remove(Group1)
        End If
        If mTab2 = "AD" Then
            eBar.Groups.Remove(Group2)
        End If
        If mTab3 = "AD" Then
            eBar.Groups.Remove(Group3)
        End If
        If mTab4 = "AD" Then
            eBar.Groups.Remove(Group4)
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

        mPointer = 0
        mSeq = 1
        mCPFilter = "All"
        MaximizeBox = True
        WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()
        Me.Refresh()
        mLoaded = True
        mSoPorPagar = "All"
    End Sub
    ''' <summary>
    ''' Works out how many record rows fit in the grid before it reloads the page. For example, a
    ''' height of 400 and a row height of 19.8 gives CInt(400 / 20) - 1 = 19 rows. The 400 - 19 * 20
    ''' = 20 left over becomes the height of the header row. When the grid has no data row yet, the
    ''' count comes from mGridFactor instead.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged

        If mLoaded = True Then

            If Grid1.Rows.Count > 1 Then

                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Dim RestHeigth = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
                Grid1.Rows(0).HeightDisplay = RestHeigth
            Else
                NumRows = Grid1.Height / mGridFactor
            End If

            Show_Data()

        End If

    End Sub
    ''' <summary>
    ''' Opens the payables file, sets the index for mSeq and applies a filter. It positions on the
    ''' first record of the page and then adds up to NumRows grid rows. It closes all files before
    ''' it returns, so each call opens them again.
    ''' </summary>
    Private Sub Show_Data()

        Dim mFile = XUSE(fPCFPAY, "RW")

        Select Case mSeq
            Case Is = 1
                sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case Is = 2
                sx_SetOrder(sx_TagArea("PCFPAY4"))
            Case Is = 3
                sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select

        ' The balance filter keeps unpaid records ("Sim"), fully paid ones ("Não") or, for any
        ' other value, all records.
        Dim mExpression As Object
        If mSoPorPagar = "Sim" Then
            mExpression = "(P_TOTAL - P_PAID # 0)"
        Else
            If mSoPorPagar = "Não" Then
                mExpression = "(P_TOTAL - P_PAID = 0)"
            Else
                mExpression = ""
            End If
        End If

        Dim mFileFOR = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(mFile)

        Dim mExpression2
        ' A type filter of F, D or L is joined to the balance filter with .AND. The bare letter is
        ' also kept in mExpression2, so it can be used as a seek key later.
        If mCPFilter = "All" Then
            mExpression = mExpression
            mExpression2 = ""
            sx_Query(mExpression)

        ElseIf mCPFilter = "F" Then

            If Trim(mExpression) = "" Then
                mExpression = "P_TYPE = 'F'"
            Else
                mExpression = mExpression & ".AND. (P_TYPE = 'F')"
            End If

            mExpression2 = "F"
            sx_Query(mExpression)

        ElseIf mCPFilter = "D" Then

            If Trim(mExpression) = "" Then
                mExpression = "P_TYPE = 'D'"
            Else
                mExpression = mExpression & ".AND. (P_TYPE = 'D')"
            End If

            mExpression2 = "D"
            sx_Query(mExpression)

        ElseIf mCPFilter = "L" Then

            If Trim(mExpression) = "" Then
                mExpression = "P_TYPE = 'L'"
            Else
                mExpression = mExpression & ".AND. (P_TYPE = 'L')"
            End If
            mExpression2 = "L"
            sx_Query(mExpression)
        End If

        TotRec = sx_RecCount()

        Grid1.Rows.Count = 1
        If TotRec > 0 Then

            Dim I As Integer

            ' A zero mPointer means there is no saved position, so a start record is chosen for
            ' the current order. In order 1, unless only unpaid records are shown, it starts near
            ' the end: with 30 rows it goes to the bottom and steps back 14 records.
            If mPointer = 0 Then
                If mSeq = 1 Then
                    sx_SetOrder(sx_TagArea("PCFPAY2"))
                    If mSoPorPagar = "Sim" Then
                        sx_GoTop()
                    Else
                        If mSoPorPagar = "Não" Then
                            sx_GoBottom()
                            For I = 1 To NumRows - 16
                                sx_Skip(-1)
                            Next
                        Else
                            sx_GoBottom()
                            For I = 1 To NumRows - 16
                                sx_Skip(-1)
                            Next
                        End If

                    End If
                    mPointer = sx_RecNo()
                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mCPFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' With a type filter in orders 2 and 3, it seeks the first record of that
                        ' type in PCFPAY3. The record number is kept, and then the display order
                        ' is set again.
                        sx_SetOrder(sx_TagArea("PCFPAY3"))
                        sx_Seek(mExpression2)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFPAY4"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mCPFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFPAY3"))
                        sx_Seek(mExpression2)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFPAY1"))
                    End If
                    VScroll1.Value = VScroll1.Minimum

                End If

            Else
                sx_Go(mPointer)
            End If

            Dim mAccount, mName
            Dim mCode As String

            I = 1
            ' Stops at end of file or when NumRows rows are filled, so a short last page leaves
            ' the rest of the grid empty.
            Do While sx_Eof() = 0 And I <= NumRows

                mAccount = sx_GetString("P_ACCOUNT")
                mName = sx_GetString("P_NAME")

                ' Looks up the account in the supplier file. If it is found, the supplier's name
                ' replaces the stored one and is written back to the payable record, under a lock,
                ' before the row is built.
                sx_Select(mFileFOR)
                sx_Seek(mAccount)
                If sx_Eof() = 0 Then
                    mName = sx_GetString("F_NAME")
                End If

                sx_Select(mFile)
                sx_Rlock(sx_RecNo())
                sx_PutString("P_NAME", mName)
                sx_Commit()

                ' The row starts with a tab to skip the fixed first column. It ends with the
                ' record number in the last column, after the balance (total minus paid) and a
                ' blank column.
                mCode = vbTab
                mCode = mCode & sx_GetString("P_TYPE") & vbTab
                mCode = mCode & sx_GetString("P_METHOD") & vbTab
                mCode = mCode & mAccount & vbTab
                mCode = mCode & xx_GetDateString("P_SCHED_DT") & vbTab
                mCode = mCode & sx_GetString("P_DOCUM") & vbTab
                mCode = mCode & mName & vbTab
                mCode = mCode & sx_GetDouble("P_TOTAL") & vbTab
                mCode = mCode & sx_GetDouble("P_PAID") & vbTab
                mCode = mCode & sx_GetDouble("P_TOTAL") - sx_GetDouble("P_PAID") & vbTab
                mCode = mCode & Space(1) & vbTab

                mCode = mCode & sx_RecNo()
                Grid1.AddItem(mCode)
                Grid1.Rows(I).HeightDisplay = mRowHeight
                sx_Skip(1)
                I = I + 1
            Loop

        End If

        sx_CloseAll()
        Grid1.Focus()

        ' Each call ends by showing this message and the context menu. It also sets the globals
        ' that name the next program.
        MsgBox("Sorry. This section is not implemented yet." & Chr(13) & Chr(10) &
               "Options available are show on the following menu", MsgBoxStyle.Exclamation, mSystemName)

        Context770.Show(Me, New Point(300, 300))
        mLast = "770"
        mInvFilter = "All"
        m_next_prg = "PCF180"


    End Sub
    ''' <summary>
    ''' Moves forward one page by skipping NumRows records from mPointer. If that lands past the
    ''' end, mPointer stays the same and only the end-of-file message is shown. Otherwise the new
    ''' record becomes the page start and Show_Data is called.
    ''' </summary>
    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor

        Dim mFile = XUSE(fPCFPAY, "SHARE")
        Dim mExpression, I
        Select Case mSeq
            Case Is = 1
                sx_SetOrder(sx_TagArea("PCFPAY2"))

            Case Is = 2
                sx_SetOrder(sx_TagArea("PCFPAY4"))

            Case Is = 3
                sx_SetOrder(sx_TagArea("PCFPAY1"))

        End Select
        sx_Query(mExpression)
        sx_Go(mPointer)
        For I = 1 To NumRows
            sx_Skip(1)
        Next
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
    End Sub
    ''' <summary>
    ''' Moves back one page by skipping NumRows records back from mPointer.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        Dim mFile = XUSE(fPCFPAY, "SHARE")
        Dim mExpression, I
        Select Case mSeq
            Case Is = 1
                sx_SetOrder(sx_TagArea("PCFPAY2"))

            Case Is = 2
                sx_SetOrder(sx_TagArea("PCFPAY4"))

            Case Is = 3
                sx_SetOrder(sx_TagArea("PCFPAY1"))

        End Select
        sx_Query(mExpression)
        sx_Go(mPointer)
        For I = 1 To NumRows
            sx_Skip(-1)
        Next
        ' If the start of the file was reached, mPointer is compared with the current record. When
        ' they match, the page already starts at the top, so only a message is shown. Otherwise
        ' the page is reset to the first record.
        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
            Return
        Else
            If mPointer = sx_RecNo() Then
                sx_Close()
                MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
            Else
                sx_GoTop()
                mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            End If
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Reloads the page when the scroll bar is released, using the mPointer set while scrolling.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub
    ''' <summary>
    ''' Maps the scroll value to a record offset from the top in the current order. For example,
    ''' value 45 with 182 records gives Int(45 * 182 / 91) - 1 = 89 records skipped. The tooltip
    ''' then shows that record's key field for the active order.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim mPos

        mPos = Int(((e.NewValue * TotRec) / 91)) - 1


        Dim mFile = XUSE(fPCFPAY, "SHARE")

        Dim mShowValue
        Select Case mSeq
            Case Is = 1
                sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case Is = 2
                sx_SetOrder(sx_TagArea("PCFPAY4"))
            Case Is = 3
                sx_SetOrder(sx_TagArea("PCFPAY1"))

        End Select

        sx_GoTop()
        sx_Skip(mPos)

        mPointer = sx_RecNo()

        Select Case mSeq
            Case Is = 1
                mShowValue = xx_GetDateString("P_VENC_DT")
            Case Is = 2
                mShowValue = sx_GetString("P_DOCUM")
            Case Is = 3
                mShowValue = sx_GetString("P_ACCOUNT")

        End Select
        ToolTip1.SetToolTip(VScroll1, mShowValue)

        sx_Close()

        Show_Data()
    End Sub

    ''' <summary>
    ''' PageUp and PageDown page through the records. Up on the top visible row jumps to the bottom
    ''' row, and Down on the bottom row moves to row 0.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Return

        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
            Return
        ElseIf e.KeyCode = Keys.Up Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
                Return
            End If

        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
                Return
            End If

        ElseIf e.Alt And e.KeyCode = Keys.F Then
            Me.Dispose()

            Dim PCF280_Lista1 As PCF280_Lista
            PCF280_Lista1 = New PCF280_Lista
            PCF280_Lista1.ShowDialog()
            Return

        ElseIf e.Alt And e.KeyCode = Keys.E Then
            Me.Dispose()

            Dim PCFF80_Lista1 As PCFF80_Lista
            PCFF80_Lista1 = New PCFF80_Lista
            PCFF80_Lista1.ShowDialog()
            Return

        ElseIf e.Alt And e.KeyCode = Keys.P Then
            Me.Dispose()

            Dim PCF780_Lista1 As PCF780_Lista
            PCF780_Lista1 = New PCF780_Lista
            PCF780_Lista1.ShowDialog()
            Return


        End If

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is wired up elsewhere.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit_Query()
    End Sub

End Class
