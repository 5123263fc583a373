' Shows document records from an indexed table as one page of rows in Grid1, with paging by record
' position. The Load handler sets up the grid and form, and the grid's SizeChanged handler then
' works out how many rows fit into NumRows and calls Show_Data. Show_Data opens the table, applies
' the order chosen by mSeq and the type filter in mInvFilter, positions the cursor and fills up to
' NumRows rows. It then closes the table. Page_Down and Page_Up move mPointer by NumRows records
' and redraw. The routines share mPointer, mSeq, mInvFilter, NumRows, mAfterScroll and the
' mFormLoaded guard.
Imports ElteVan.RobotNet
Imports ElteVan.RobotNetX
Imports ElteVan.RobotNet2
Imports Infragistics.Win.UltraWinStatusBar
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo
Imports C1.Win.C1FlexGrid
Imports AxPOWEREDITLib
Imports System
Imports System.Drawing
Imports System.Windows.Forms


Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ' True once the scrollbar row has been taken from NumRows since it was last computed.
    Private mScrollRowTaken As Boolean

    ''' <summary>
    ''' The grid keeps a single header row, is read-only and selects whole rows. It shows only a
    ''' horizontal scrollbar because vertical movement goes through VScroll1 and paging. mFormLoaded
    ''' is set only after this setup, so size changes before that point do not trigger a redraw.
    ''' </summary>
    Private Sub PCF180_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NicePanel1.Visible = False

        mModulo = "PCF180"
        xSetTooltips()
        RobotNet2.xProfileUpd()
        StatusBar1.Panels("Version").Text = RobotNet.mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(RobotNet.mCompany)
        StatusBar1.Panels("Copyright").Text = RobotNet.mCopyright
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = AllowSortingEnum.None
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ExtendLastCol = True
        mFormLoaded = True
        RobotNet2.xDefineAcessos()

        eBar.Width = 188
        eBar.Groups.Item(0).Select()

        ' Groups 2, 3, 6, 7, 8 and 9 use gray text in the normal, hover and selected states, so
        ' those states look the same.
        Group2.UseDefaultStyle = False
        Group2.GroupStyle.ForeColor = Color.Gray
        Group2.GroupStyle.HoverForeColor = Color.Gray
        Group2.GroupStyle.SelectedForeColor = Color.Gray


        Group3.UseDefaultStyle = False
        Group3.GroupStyle.ForeColor = Color.Gray
        Group3.GroupStyle.HoverForeColor = Color.Gray
        Group3.GroupStyle.SelectedForeColor = Color.Gray

        Group6.UseDefaultStyle = False
        Group6.GroupStyle.ForeColor = Color.Gray
        Group6.GroupStyle.HoverForeColor = Color.Gray
        Group6.GroupStyle.SelectedForeColor = Color.Gray


        Group7.UseDefaultStyle = False
        Group7.GroupStyle.ForeColor = Color.Gray
        Group7.GroupStyle.HoverForeColor = Color.Gray
        Group7.GroupStyle.SelectedForeColor = Color.Gray

        Group8.UseDefaultStyle = False
        Group8.GroupStyle.ForeColor = Color.Gray
        Group8.GroupStyle.HoverForeColor = Color.Gray
        Group8.GroupStyle.SelectedForeColor = Color.Gray

        Group9.UseDefaultStyle = False
        Group9.GroupStyle.ForeColor = Color.Gray
        Group9.GroupStyle.HoverForeColor = Color.Gray
        Group9.GroupStyle.SelectedForeColor = Color.Gray

        ' A zero mPointer makes Show_Data choose the starting position itself. The list starts in
        ' order 1 with no type filter.
        mPointer = 0
        mSeq = 1
        mInvFilter = "All"
        Me.MaximizeBox = True
        StatusBar1.BringToFront()
        Refresh()

        ' Values of mFormatoInvoice other than "1" or "2" leave both format buttons as the
        ' designer set them.
        If RobotNet.mFormatoInvoice = "1" Then
            rbFormat1.Checked = True
        ElseIf RobotNet.mFormatoInvoice = "2" Then
            rbFormat2.Checked = True
        End If
        sCopyes.Text = 1

    End Sub


    ''' <summary>
    ''' Fits whole rows into the grid height and gives the leftover space to header row 0.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged

        If mFormLoaded Then
            If Grid1.Rows.Count > 1 Then
                ' Example: with a height of 300 and rows 20 high, 300 / 20.2 rounds to 15, so
                ' NumRows is 14. Row 0 then gets about 300 - 14 * 20.2 = 17.2.
                NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
                Grid1.Rows(0).HeightDisplay = Grid1.Height - (NumRows * (Grid1.Rows(1).HeightDisplay + 0.2))
            Else
                ' With no data rows yet there is no row height to measure, so mGridFactor serves
                ' as the row height.
                NumRows = Grid1.Height / mGridFactor
            End If
            mScrollRowTaken = False
            Show_Data()
        End If

    End Sub


    ''' <summary>
    ''' On a first display (mPointer = 0) the start position depends on the order. After a search
    ''' (mAfterScroll) it comes from a seek. Otherwise the page starts at mPointer.
    ''' </summary>
    Private Sub Show_Data()

        Dim i As Integer
        Dim aux As String
        Dim mTipo
        Dim mString As String
        Dim mStatus
        Dim xTotShown As Double = 0, xShown As Integer = 0


        ' mFormLoaded is cleared while Height is set, so Grid1_SizeChanged does not re-enter and
        ' recompute NumRows in the middle of a redraw.
        mFormLoaded = False
        If Grid1.ScrollBarsVisible = ScrollBars.Horizontal AndAlso Not mScrollRowTaken Then
            NumRows = NumRows - 1
            mScrollRowTaken = True
        End If
        Grid1.Height = NumRows * mGridFactor
        mFormLoaded = True

        ' The table opened here stays open until sx_CloseAll at the end of this routine. Page_Down
        ' and Page_Up close their own handle before they call this routine.
        xUse(fPCFFCT, "SHARE")
        If mSeq = 1 Then sx_SetOrder(sx_TagArea("PCFFCT3"))
        If mSeq = 2 Then sx_SetOrder(sx_TagArea("PCFFCT1"))
        If mSeq = 3 Then sx_SetOrder(sx_TagArea("PCFFCT2"))

        ' mTipo keeps the single type code so later code can compare records by hand. "All" leaves
        ' it empty and runs an empty query.
        If mInvFilter = "All" Then
            mTipo = ""
            sx_Query("")
        ElseIf mInvFilter = "Inv" Then
            mString = "F_TYPE = 'F'"
            mTipo = "F"
            sx_Query(mString)
        ElseIf mInvFilter = "VD" Then
            mString = "F_TYPE = '$'"
            mTipo = "$"
            sx_Query(mString)
        ElseIf mInvFilter = "GR" Then
            mString = "F_TYPE = 'G'"
            mTipo = "G"
            sx_Query(mString)
        ElseIf mInvFilter = "NC" Then
            mString = "F_TYPE = 'C'"
            mTipo = "C"
            sx_Query(mString)
        ElseIf mInvFilter = "ND" Then
            mString = "F_TYPE = 'D'"
            mTipo = "D"
            sx_Query(mString)
        ElseIf mInvFilter = "FP" Then
            mString = "F_TYPE = 'P'"
            mTipo = "P"
            sx_Query(mString)
        ElseIf mInvFilter = "GT" Then
            mString = "F_TYPE = 'T'"
            mTipo = "T"
            sx_Query(mString)
        End If

        ' Rows are cleared back to the header, so the data row index i below matches the grid row
        ' being added.
        TotRec = sx_RecCount()

        Grid1.Rows.Count = 1
        If TotRec > 0 Then
            If mPointer = 0 Then
                ' Order 1 starts near the end. From the bottom it steps back NumRows - 6 records,
                ' so with NumRows = 14 it steps back 8 and the page shows the last 9 records. If
                ' NumRows is 6 or less, no step is taken.
                If mSeq = 1 Then
                    If mInvFilter = "All" Then
                        sx_SetOrder(sx_TagArea("PCFFCT3"))
                        sx_GoBottom()
                        For i = 1 To NumRows - 6
                            sx_Skip(-1)
                        Next
                        mPointer = sx_RecNo()
                    Else
                        ' With a filter, it scans back from the bottom to the last record of type
                        ' mTipo and takes the same NumRows - 6 step back from there.
                        sx_SetOrder(sx_TagArea("PCFFCT3"))
                        sx_GoBottom()
                        Do While Not sx_Bof()
                            If sx_GetString("F_TYPE") = mTipo Then
                                For i = 1 To NumRows - 6
                                    sx_Skip(-1)
                                Next
                                mPointer = sx_RecNo()
                                Exit Do
                            Else
                                sx_Skip(-1)
                            End If
                        Loop
                    End If
                    VScroll1.Value = VScroll1.Maximum
                ElseIf mSeq = 2 Then
                    If mInvFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        ' A different tag is used only to seek the first record of type mTipo. Its
                        ' record number becomes mPointer, and the page's own order is then
                        ' restored.
                        sx_SetOrder(sx_TagArea("PCFFCTD"))
                        sx_Seek(mTipo)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFFCT1"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                ElseIf mSeq = 3 Then
                    If mInvFilter = "All" Then
                        sx_GoTop()
                        mPointer = sx_RecNo()
                    Else
                        sx_SetOrder(sx_TagArea("PCFFCTC"))
                        sx_Seek(mTipo)
                        mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFFCT2"))
                    End If
                    VScroll1.Value = VScroll1.Minimum
                End If
            Else

                ' This branch follows a search. It takes the seeks and sets mPointer to the record
                ' found. The flag is then cleared, so the next redraw simply starts from mPointer.
                If mAfterScroll = True Then
                    If mSeq = 1 Then
                        ' Soft seek is switched on only for the date seek, so a date with no exact
                        ' key still positions the cursor. Records are then skipped forward to the
                        ' first one of the filtered type.
                        sx_SetSoftSeek(-1)
                        sx_Seek(mSearchDate)
                        sx_SetSoftSeek(0)
                        If mTipo <> "" Then
                            Do While sx_GetString("F_TYPE") <> mTipo And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    ElseIf mSeq = 2 Then
                        sx_Seek(mSearchNumber)
                        ' If the number is not found, mPointer keeps its old value and the
                        ' previous page is shown again.
                        If sx_Eof() = True Then
                            MsgBox("Does not belong to the selected set", MsgBoxStyle.Information, Nothing)
                        Else
                            mPointer = sx_RecNo()
                        End If
                    ElseIf mSeq = 3 Then
                        sx_Seek(mSearchClient)
                        If mTipo <> "" Then
                            ' The forward skip stops at the first record of the filtered type, at
                            ' the end of the table, or when the client changes, whichever comes
                            ' first.
                            Do While sx_GetString("F_TYPE") <> mTipo And sx_GetString("F_CLIENT") = mSearchClient And sx_Eof() = 0
                                sx_Skip(1)
                            Loop
                        End If
                        mPointer = sx_RecNo()
                    End If
                    mAfterScroll = False
                End If
                sx_Go(mPointer)
            End If

            Dim aStockA As C1.Win.C1FlexGrid.CellStyle = Grid1.Styles.Add("Stock")
            aStockA.ForeColor = Color.Black
            Dim aStyle As C1.Win.C1FlexGrid.CellStyle = Grid1.Styles.Add("Cancelled")

            aStyle.ForeColor = Color.Black
            aStyle.BackColor = Color.MistyRose
            Dim aStockP As C1.Win.C1FlexGrid.CellStyle = Grid1.Styles.Add("Open")
            aStockP.ForeColor = Color.Red

            i = 1
            ' Fills at most NumRows rows and stops early at end of file.
            Do While sx_Eof() = 0 And i <= NumRows
                mStatus = sx_GetString("F_STATUS")
                mStockTp = sx_GetString("F_STOCK_TP")
                If sx_GetString("F_TYPE") = "P" Then
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                Else
                    mTotLiq = sx_GetDouble("F_TOTLIQ")
                End If
                ' Amounts not in GBP are converted with the record's rate. For example, 100.00 at
                ' 1.15 becomes 115.00, and GBP amounts are used as they are.
                If sx_GetString("F_MOEDA") <> "GBP" Then mTotLiq = mTotLiq * sx_GetDouble("F_CAMBIO")
                ' The leading tab leaves the first grid column empty. The record number goes in
                ' the last column so a row can be traced back to its record.
                aux = vbTab
                aux = aux & sx_GetString("F_TYPE") & vbTab
                aux = aux & sx_GetString("F_CLIENT") & vbTab
                aux = aux & xx_GetDateString("F_INV_DT") & vbTab
                aux = aux & sx_GetString("F_NUMBER") & vbTab
                aux = aux & sx_GetString("F_NAME") & vbTab
                aux = aux & sx_GetString("F_STATUS") & vbTab
                aux = aux & sx_GetString("F_DEPT") & vbTab
                aux = aux & sx_GetString("F_VEND") & vbTab
                aux = aux & sx_GetString("F_LOCAL") & vbTab
                aux = aux & Trim(Format(sx_GetDouble("F_TOTLIQ"), "##,###,##0.00")) & vbTab
                aux = aux & sx_GetString("F_MOEDA") & vbTab
                aux = aux & Trim(Format(sx_GetDouble("F_CAMBIO"), "#0.00000")) & vbTab
                aux = aux & Format(mTotLiq, "##,###,##0.00") & vbTab
                ' Type "C" documents reduce the page total. For example, an "F" of 500.00 and a
                ' "C" of 200.00 give 300.00.
                xTotShown += IIf(sx_GetString("F_TYPE") = "C", -mTotLiq, mTotLiq) : xShown += 1
                aux = aux & sx_GetString("F_REF") & vbTab
                aux = aux & sx_RecNo()
                Grid1.AddItem(aux)
                ' Status "D" rows get the MistyRose "Cancelled" style and status "A" rows get the
                ' red "Open" style. Other statuses keep the default look.
                If mStatus = "D" Then
                    Grid1.Rows(i).Style = Grid1.Styles("Cancelled")
                ElseIf mStatus = "A" Then
                    Grid1.Rows(i).Style = Grid1.Styles("Open")
                End If
                Grid1.Rows(i).HeightDisplay = mRowHeight
                sx_Skip(1)
                i = i + 1
            Loop
        End If

        ' The count and total cover only the rows on this page, not the whole filtered set.
        StatusBar1.Panels("SysName").Text = xShown & " documents shown, total " & Format(xTotShown, "##,###,##0.00")
        ApolloAPI.sx_CloseAll()
        Grid1.Focus()

    End Sub


    ''' <summary>
    ''' Starts from the first record of the current page and steps forward NumRows records, in the
    ''' same order and filter as Show_Data.
    ''' </summary>
    Private Sub Page_Down()
        Dim i
        Dim mQuery

        xUse(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select

        mQuery = ""
        If mInvFilter = "All" Then
            mQuery = ""
        ElseIf mInvFilter = "Inv" Then
            mQuery = "F_TYPE $ 'F'"
        ElseIf mInvFilter = "VD" Then
            mQuery = "F_TYPE $ '$'"
        ElseIf mInvFilter = "GR" Then
            mQuery = "F_TYPE $ 'G'"
        ElseIf mInvFilter = "NC" Then
            mQuery = "F_TYPE $ 'C'"
        ElseIf mInvFilter = "ND" Then
            mQuery = "F_TYPE $ 'D'"
        ElseIf mInvFilter = "FP" Then
            mQuery = "F_TYPE $ 'P'"
        ElseIf mInvFilter = "GT" Then
            mQuery = "F_TYPE $ 'T'"
        End If
        sx_Query(mQuery)

        sx_Go(mPointer)
        For i = 1 To NumRows
            sx_Skip(1)
        Next

        ' Only a step that stays inside the file moves mPointer. At end of file the current page
        ' stays and a message is shown.
        If Not sx_Eof() Then
            mPointer = sx_RecNo()
            ' The handle is closed before Show_Data because Show_Data reopens the table and closes
            ' everything when it finishes.
            sx_Close()
            Me.Cursor = Cursors.Default
            Show_Data()
            Exit Sub
        End If

        sx_Close()
        Me.Cursor = Cursors.Default
        MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")

    End Sub


    ''' <summary>
    ''' Steps back NumRows records from the first record of the current page.
    ''' </summary>
    Private Sub Page_Up()
        Dim i
        Dim mQuery

        xUse(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select

        mQuery = ""
        If mInvFilter = "All" Then
            mQuery = ""
        ElseIf mInvFilter = "Inv" Then
            mQuery = "F_TYPE $ 'F'"
        ElseIf mInvFilter = "VD" Then
            mQuery = "F_TYPE $ '$'"
        ElseIf mInvFilter = "GR" Then
            mQuery = "F_TYPE $ 'G'"
        ElseIf mInvFilter = "NC" Then
            mQuery = "F_TYPE $ 'C'"
        ElseIf mInvFilter = "ND" Then
            mQuery = "F_TYPE $ 'D'"
        ElseIf mInvFilter = "FP" Then
            mQuery = "F_TYPE $ 'P'"
        ElseIf mInvFilter = "GT" Then
            mQuery = "F_TYPE $ 'T'"
        End If
        sx_Query(mQuery)

        sx_Go(mPointer)
        For i = 1 To NumRows
            sx_Skip(-1)
        Next

        If Not sx_Bof() Then
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' If beginning of file is reached partway, the list jumps to the top so the first page
        ' fills. If the cursor never moved off mPointer, the page is already the first one and
        ' only a message is shown.
        If mPointer <> sx_RecNo() Then
            sx_GoTop()
            mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
        Else
            sx_Close()
            MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
        Me.Cursor = Cursors.Default

    End Sub

End Class
