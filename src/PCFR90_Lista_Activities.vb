' Lists activity records from the fPCFEDP table in a paged grid and runs view, modify, delete,
' print, copy and recalculation actions on the chosen row. Show_Data fills one page starting at
' the record number held in mPointerA0, looks up each row's product name in fPCFPRO, and puts the
' record number in the last column. Page_Up, Page_Down and the vertical scroll bar move that
' pointer and call Show_Data again. Menu and button handlers only set mSubFunction2 and
' mGridActive; the action itself runs in xDecideWhatToDo on Enter or double-click, which reads the
' row's record number into mPointerA1. The routines shown open their tables through XUSE and close
' them before returning, so no table stays open between events.
Imports System.IO
Imports Apollo
Imports VB = Microsoft.VisualBasic

Public Class PCFR90_Lista_Activities

    Dim str As String
    ''' <summary>
    ''' Set by the scroll handler and used once by Show_Data, which then clears it.
    ''' </summary>
    Dim mAfterScroll As Boolean = False
    Dim cb As Long
    Dim db As Long
    Dim rc As Int32
    Dim mTransformId As String
    ''' <summary>
    ''' Record number of the first record on the current page in PCFEDP1 order; zero means start
    ''' from the top.
    ''' </summary>
    Dim mPointerA0 As Double
    ''' <summary>
    ''' Number of data rows that fit in the grid. Grid4_SizeChanged computes it, and Show_Data,
    ''' Page_Up and Page_Down use it as the page length.
    ''' </summary>
    Private mxNumRows As Int32
    ''' <summary>
    ''' Row filter: "T" shows every activity, "S" only those whose E_TIPO is a single space, "X"
    ''' only those whose E_TIPO is "X"; xbTipos_Click cycles through them.
    ''' </summary>
    Dim mFilterActivities As String = "T"

    Private Sub PCFR90_Lista_Activities_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Leaves only the fixed header row; Show_Data adds the data rows.
        Grid4.Rows.Count = 1
        Grid4.Rows.MinSize = 21
        Grid4.AllowEditing = False
        Grid4.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid4.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid4.ScrollBars = ScrollBars.Horizontal
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid4.ShowCursor = False


        StatusBar1.Panels("Version").Text = mVersion
        StatusBar1.Panels("Licence").Text = "Licensed to:" & Trim(mCompany)
        StatusBar1.Panels("Copyright").Text = mCopyright

        ' Zero makes the first Show_Data start at the top of the file.
        mPointerA0 = 0

        Grid4.ExtendLastCol = True

        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Refresh()
        mFilterActivities = "T"
        Show_Data()
        Grid4.Focus()

    End Sub

    Private Sub Grid4_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid4.SizeChanged

        If Grid4.Rows.Count > 1 Then
            ' Example: grid height 404 and row height 20 give 404 / 20.2 = 20, less one for the
            ' header, so 19 rows. The header then gets 404 - 19 × 20.2 = 20.2, so the rows fill
            ' the grid exactly.
            mxNumRows = CInt(Grid4.Height / (Grid4.Rows(1).HeightDisplay + 0.2)) - 1
            Dim mFirstRowHeight As Object = Math.Round(Grid4.Height - (mxNumRows * (Grid4.Rows(1).HeightDisplay + 0.2)), 2)
            Grid4.Rows(0).HeightDisplay = mFirstRowHeight
        Else
            ' With no data row to measure yet, a fixed row height is assumed; a height of 404
            ' again gives 19 rows.
            mxNumRows = CInt(Grid4.Height / 20.2) - 1
        End If

        ' Refills the grid so the page length matches the new size.
        Show_Data()
    End Sub

    Private Function Show_Data()

        ' Both tables open shared. The value XUSE returns is passed to sx_Select later to switch
        ' between them, and each order is set right after its own open so it applies to that
        ' table.
        Dim xSHARE = XUSE(fPCFEDP, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEDP1"))
        Dim ySHARE = XUSE(fPCFPRO, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))
        ApolloAPI.sx_Select(xSHARE)
        TotRec = ApolloAPI.sx_RecCount()
        Grid4.Rows.Count = 1
        If TotRec > 0 Then
            ' When records exist, a zero pointer starts at the top and resets the scroll bar;
            ' otherwise the page starts at the stored record number.
            If mPointerA0 = 0 Then
                ApolloAPI.sx_GoTop()
                VScroll1.Value = VScroll1.Minimum
            Else
                ApolloAPI.sx_Go(mPointerA0)
            End If
        Else
            If mAfterScroll Then
                If ApolloAPI.sx_Eof Then
                    mPointerA0 = 0
                End If
                mPointerA0 = ApolloAPI.sx_RecNo()
                mAfterScroll = False
            End If
            ApolloAPI.sx_Go(mPointerA0)
        End If

        Dim mAction As Object
        Dim I As Integer
        I = 1
        ' Re-reads the current record number so that mPointerA0 names the first record actually
        ' read for this page.
        mPointerA0 = ApolloAPI.sx_RecNo()
        While (ApolloAPI.sx_Eof = 0) And I <= mxNumRows
            If mFilterActivities = "T" Then
                mAction = True
            ElseIf mFilterActivities = "S" Then
                If ApolloAPI.sx_GetString("E_TIPO") = Space(1) Then
                    mAction = True
                Else
                    mAction = False
                End If
            ElseIf mFilterActivities = "X" Then
                If ApolloAPI.sx_GetString("E_TIPO") = "X" Then
                    mAction = True
                Else
                    mAction = False
                End If
            End If
            If mAction = True Then
                ' The leading tab leaves the first grid column empty. The fields follow, separated
                ' by tabs, and the record number goes last, where xDecideWhatToDo reads it from
                ' column Cols.Count - 1.
                Dim mGridLine As String = Chr(9)
                Dim xProduct As Object
                Dim xProductName As Object
                xProduct = ApolloAPI.sx_GetString("E_ESTRUCT")
                ' The product lookup switches to the product table and back, so the activity table
                ' keeps its position; an unmatched code gives an empty product name.
                ApolloAPI.sx_Select(ySHARE)
                ApolloAPI.sx_Seek(Trim(xProduct))
                xProductName = IIf(ApolloAPI.sx_Eof = 0, ApolloAPI.sx_GetString("P_NAME"), "")
                ApolloAPI.sx_Select(xSHARE)

                mGridLine = mGridLine & ApolloAPI.sx_GetString("E_TIPO") & Chr(9)
                mGridLine = mGridLine & xProduct & Chr(9)                       'Product
                mGridLine = mGridLine & xx_GetDateString("E_DATE") & Chr(9)
                mGridLine = mGridLine & xProductName & Chr(9)           'Product Name
                mGridLine = mGridLine & ApolloAPI.sx_GetString("E_GRUPO") & Chr(9)

                ' mDec selects two or five decimals for the price and cost columns; for example,
                ' 1234.5 shows as 1,234.50 or 1,234.50000.
                If mDec = 2 Then
                    mGridLine = mGridLine & Format(ApolloAPI.sx_GetDouble("E_TABELA"), "###,##0.00") & Chr(9)                  'price 1
                    mGridLine = mGridLine & Format(ApolloAPI.sx_GetDouble("E_CUSTO"), "###,##0.00") & Chr(9)
                Else
                    mGridLine = mGridLine & Format(ApolloAPI.sx_GetDouble("E_TABELA"), "###,##0.00000") & Chr(9)               'price 1
                    mGridLine = mGridLine & Format(ApolloAPI.sx_GetDouble("E_CUSTO"), "###,##0.00000") & Chr(9)
                End If

                mGridLine = mGridLine & ApolloAPI.sx_GetString("E_COMM1") & Chr(9)
                mGridLine = mGridLine & ApolloAPI.sx_RecNo()

                Grid4.AddItem(mGridLine)

            End If

            ApolloAPI.sx_Skip(1)

            I = I + 1
        End While
        ' Both tables close here; later routines reopen them as needed.
        ApolloAPI.sx_CloseAll()

        Grid4.Focus()

    End Function

    ''' <summary>
    ''' Double-click and Enter both lead to xDecideWhatToDo, which acts only when a menu or button
    ''' has set mGridActive.
    ''' </summary>
    Private Sub Grid4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid4.DoubleClick
        xDecideWhatToDo()
    End Sub


    ''' <summary>
    ''' Previews the record at the thumb position in a tooltip without loading the page, using a
    ''' CodeBase session that is opened and released within this handler. e.NewValue divided by 91
    ''' and rounded to two places is passed to d4positionSet as the position within the PCFEDP1 tag.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim yo As Object = e.NewValue
        Dim xx As Object
        Dim xTotRec As Object
        xx = Round(e.NewValue / 91, 2)
        cb = CodeBase.code4init
        db = CodeBase.d4open(cb, CStr(fPCFEDP))
        Me.Tag = CodeBase.d4tag(db, "PCFEDP1")
        CodeBase.d4tagSelect(db, Me.Tag)
        rc = CodeBase.d4positionSet(db, xx)
        ' The record found becomes mPointerA0, and mAfterScroll is set below, so the refresh on
        ' MouseUp starts the page there.
        mPointerA0 = CodeBase.d4recNo(db)

        Dim xEstrutura As Object = CodeBase.f4str(CodeBase.d4field(db, "E_ESTRUCT"))
        Dim xData As String = CodeBase.f4str(CodeBase.d4field(db, "E_DATE"))
        Dim xObs As Object = CodeBase.f4str(CodeBase.d4field(db, "E_COMM1"))

        ' E_DATE is formatted as day/month/year; the tooltip shows the structure code, date and
        ' comment on three lines.
        CodeBase.date4format(xData, xTotRec, "DD/MM/CCYY")
        ToolTip1.SetToolTip(VScroll1, xEstrutura & vbCrLf & xTotRec & vbCrLf & xObs)
        rc = CodeBase.code4initUndo(cb)

        mAfterScroll = True
    End Sub

    ''' <summary>
    ''' The page is reloaded only when the mouse is released, not on every scroll step.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    Private Function xDecideWhatToDo()

        Dim mAction As Object
        ' Acts only when an action is armed and a data row, not the header, is selected. The last
        ' column holds the record number that Show_Data wrote.
        If mGridActive And Grid4.Row >= Grid4.Rows.Fixed Then
            mPointerA1 = Grid4.GetData(Grid4.Row, Grid4.Cols.Count - 1)
            ' Returns the grid to its plain look once the action is taken.
            Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid4.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid4.ShowCursor = False

            ' mAction records whether the grid is reloaded afterwards: true after modify,
            ' confirmed delete and single recalculation, false for view, print and copy.
            mAction = False
            If mSubFunction2 = "View" Then
                ' xPosition loads mTransformId from the selected record, and mFunction is set to
                ' the mode, before the shared PCFR93 form opens.
                xPosition()
                mFunction = "View"
                Dim frmAct As New PCFR93_Activity_Mod
                frmAct.ShowDialog()
                mAction = False

            ElseIf mSubFunction2 = "Modify" Then
                xPosition()
                mFunction = "Modify"
                Dim frmAct As New PCFR93_Activity_Mod
                frmAct.ShowDialog()
                mAction = True
            ElseIf mSubFunction2 = "Delete" Then
                If MsgBox("Are you sure you want to delete this entry?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The file is opened exclusively because the pack below rewrites it. The BOM
                    ' code is read before the delete so its lines can be removed from fPCFEDI
                    ' afterwards.
                    Dim x = XUSE(fPCFEDP, "EXCLUSIVE")
                    ApolloAPI.sx_Go(mPointerA1)
                    mTransformId = ApolloAPI.sx_GetString("E_ESTRUCT")
                    ApolloAPI.sx_Delete()
                    ApolloAPI.sx_Commit()
                    ApolloAPI.sx_Unlock(ApolloAPI.sx_RecNo())
                    ' Pack removes deleted records for good, so record numbers can change; the
                    ' pointer is reset to the first remaining record rather than kept, and the page
                    ' starts again from the top.
                    ApolloAPI.sx_Pack()
                    ApolloAPI.sx_GoTop()
                    ' Eof and Bof both true after GoTop means no records remain, so the pointer
                    ' becomes zero.
                    If ApolloAPI.sx_Eof And ApolloAPI.sx_Bof Then       'leaving the file Empty
                        mPointerA1 = 0
                    Else
                        mPointerA1 = ApolloAPI.sx_RecNo()
                    End If
                    ' The next page load starts from the top.
                    mPointerA0 = 0
                    ApolloAPI.sx_Close()

                    ' Removes every line in fPCFEDI whose I_ESTRUCT equals the deleted activity's
                    ' code: it seeks on PCFEDI1 and walks while the key matches, then packs that
                    ' file too.
                    x = XUSE(fPCFEDI, "EXCLUSIVE")
                    ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEDI1"))
                    ApolloAPI.sx_Seek(Trim(mTransformId))
                    While ApolloAPI.sx_GetString("I_ESTRUCT") = mTransformId And ApolloAPI.sx_Eof = 0
                        ApolloAPI.sx_Delete()
                        ApolloAPI.sx_Skip(1)
                    End While
                    ApolloAPI.sx_Pack()
                    ApolloAPI.sx_CloseAll()

                    mAction = True
                End If
            ElseIf mSubFunction2 = "Print Ficha" Then

                ' Loads the selected activity's code, then calls RobotNet2 with a temporary file
                ' name under mTempFolder before printing the card.
                xPosition()

                Dim mTempFile As String
                mTempFile = mTempFolder & "T0000ACT"
                RobotNet2.xCriaTempActivityFile(mTempFile)
                RobotNet2.xLoadActivity(True)
                xImprimeFicha()
                mAction = False

            ElseIf mSubFunction2 = "RecalcOne" Then
                RobotNet3.xRecalcOne()
                mAction = True

            ElseIf mSubFunction2 = "Memoriza" Then
                ' Reads the BOM code of the selected record and places it on the clipboard; the
                ' grid is not reloaded.
                Dim x = XUSE(fPCFEDP, "RW")
                ApolloAPI.sx_Go(mPointerA1)
                mTransformId = ApolloAPI.sx_GetString("E_ESTRUCT")
                ApolloAPI.sx_Close()
                Clipboard.SetDataObject(mTransformId)
                mMsg = "BOM code copied to the Clibboard"
                MsgBox(mMsg, MsgBoxStyle.Information)

            Else
                ' Any other mSubFunction2 value only shows a message.
                MsgBox(mSubFunction2 & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            If mAction Then
                Show_Data()
            End If
        End If
    End Function

    ''' <summary>
    ''' Escape disarms the pending action and restores the plain grid look, "/" opens the action
    ''' menu, and Enter runs the armed action.
    ''' </summary>
    Private Sub Grid4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid4.KeyPress
        Dim ykey As Int16
        ykey = Asc(e.KeyChar)

        If ykey = Keys.Escape Then
            mGridActive = False
            Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid4.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        If e.KeyChar = "/" Then
            ContextMenu1.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        If (ykey = Keys.Enter) Then
            If mGridActive Then
                xDecideWhatToDo()
            End If
        End If


    End Sub

    ''' <summary>
    ''' A right click while an action is armed disarms it, as Escape does.
    ''' </summary>
    Private Sub Grid4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If mGridActive And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid4.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' The list is refilled after the new-activity dialog closes, so the new record can appear.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        Dim frmAct As New PCFR92_Activity_New
        frmAct.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Each of these menu and button handlers arms an action. It highlights the grid, stores the
    ''' action name in mSubFunction2 and sets mGridActive; the action runs later in xDecideWhatToDo
    ''' for whichever row the user then picks.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        mSubFunction2 = "View"
        Grid4.Focus()
        mGridActive = True
    End Sub

    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        mSubFunction2 = "Modify"
        Grid4.Focus()
        mGridActive = True
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        mSubFunction2 = "Delete"
        Grid4.Focus()
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Opens the list printing form; no row selection is needed.
    ''' </summary>
    Private Sub miPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintList.Click
        Dim frmPrint As New PCFMAP_Lista_de_Estruturas
        frmPrint.ShowDialog()
    End Sub

    Private Sub miPrintFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintFicha.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Print Ficha"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Skips mxNumRows records from the first one shown. Example: with 19 rows and the page at
    ''' record 1, the record 20th in PCFEDP1 order becomes the first. If the skip passes the end,
    ''' the pointer is kept and a message appears, so the last page stays in place.
    ''' </summary>
    Private Sub Page_Down()
        Dim xSHARE = XUSE(fPCFEDP, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEDP1"))
        ApolloAPI.sx_Go(mPointerA0)
        Dim i As Object
        For i = 1 To mxNumRows Step 1
            ApolloAPI.sx_Skip(1)
        Next
        If Not ApolloAPI.sx_Eof Then
            mPointerA0 = ApolloAPI.sx_RecNo()
            ApolloAPI.sx_Close()
            Show_Data()
        Else
            ApolloAPI.sx_Close()
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If


    End Sub

    ''' <summary>
    ''' Moves back mxNumRows records. If that reaches the beginning, the record reached is compared
    ''' with the stored pointer: when they differ, the page restarts at the first record; when they
    ''' are equal, the page was already at the top and a message appears.
    ''' </summary>
    Private Sub Page_Up()
        Dim xSHARE = XUSE(fPCFEDP, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEDP1"))
        ApolloAPI.sx_Go(mPointerA0)
        Dim i As Object
        For i = 1 To mxNumRows Step 1
            ApolloAPI.sx_Skip(-1)
        Next
        If Not ApolloAPI.sx_Bof Then
            mPointerA0 = ApolloAPI.sx_RecNo()
            ApolloAPI.sx_Close()
            Show_Data()
        Else
            If mPointerA0 <> ApolloAPI.sx_RecNo() Then
                ApolloAPI.sx_GoTop()
                mPointerA0 = ApolloAPI.sx_RecNo()
                ApolloAPI.sx_Close()
                Show_Data()
            Else
                ApolloAPI.sx_Close()
                MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sets the shared report values before CRPrint opens: the report file under mPath8, the
    ''' subreport name, and a selection formula for pcfedp rows whose E_ESTRUCT equals the current
    ''' code. Single quotes are doubled, so a code A'B becomes 'A''B' in the formula.
    ''' </summary>
    Public Function xImprimeFicha()
        Me.Cursor = Cursors.WaitCursor
        mReport = mPath8 & "CR_PCFACT1.rpt"
        mSubRep = "SubReport1"
        mSubFilter = ""
        mPrtFilter = "{pcfedp.E_ESTRUCT}='" & Replace(VB.Trim(mTransformId), "'", "''") & "'"
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Activity Card"
        Me.Cursor = Cursors.Default
        ' When the report file is missing, only a message appears and nothing is printed.
        If Not File.Exists(mReport) Then              'Verifies if the Report does not exist
            Me.Cursor = Cursors.Default
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Function
        End If

        Dim frmPrint As New CRPrint
        frmPrint = New CRPrint
        frmPrint.ShowDialog()
        Me.Cursor = Cursors.Default

    End Function

    ''' <summary>
    ''' Reads E_ESTRUCT of record mPointerA1 into mTransformId. View, Modify and Print Ficha call
    ''' this first, so later steps use the selected activity's code.
    ''' </summary>
    Public Function xPosition()
        Dim xSHARE = XUSE(fPCFEDP, "SHARE")
        ApolloAPI.sx_Go(mPointerA1)
        mTransformId = ApolloAPI.sx_GetString("E_ESTRUCT")
        ApolloAPI.sx_Close()
    End Function

    Private Sub miMemoriza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMemoriza.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Memoriza"
        mGridActive = True
    End Sub

    Private Sub miRecalcOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecalcOne.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "RecalcOne"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Recomputes the sale and cost totals of every activity from its BOM lines. It opens
    ''' activities, products and BOM lines in RW mode and walks the activities in file order,
    ''' looking up each line's product.
    ''' </summary>
    Private Sub miRecalcAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecalcAll.Click
        Dim xSHARE = XUSE(fPCFEDP, "RW")            'Activities
        Dim ySHARE = XUSE(fPCFPRO, "RW")            'Products
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))
        Dim zSHARE = XUSE(fPCFEDI, "RW")            'Bill of Material
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFEDI1"))
        ApolloAPI.sx_Select(xSHARE)
        ApolloAPI.sx_GoTop()
        ' mCounter counts the activities processed and mCounter2 the BOM lines updated; both
        ' appear in the final message.
        Dim mCounter As Object = 0
        Dim mCounter2 As Object = 0
        While ApolloAPI.sx_Eof = 0
            mTransformId = ApolloAPI.sx_GetString("E_ESTRUCT")
            ApolloAPI.sx_Select(zSHARE)
            ApolloAPI.sx_Seek(mTransformId)
            mTotSale = 0.0
            mTotCusto = 0.0

            While ApolloAPI.sx_GetString("I_ESTRUCT") = mTransformId And ApolloAPI.sx_Eof = 0
                Dim mProduct As Object
                Dim mQuant As Object
                Dim xxx As Object
                mProduct = ApolloAPI.sx_GetString("I_PROD1")
                mQuant = ApolloAPI.sx_GetDouble("I_QUANT")

                ' Reset to zero so that a line whose product is missing is still written and
                ' totalled, with zero prices.
                mUnit = 0
                mCusto = 0
                ApolloAPI.sx_Select(ySHARE)
                ApolloAPI.sx_Seek(Trim(mProduct))
                If ApolloAPI.sx_Eof = 0 Then
                    Dim mName = ApolloAPI.sx_GetString("P_NAME")
                    xxx = ApolloAPI.sx_GetString("P_MO")
                    ' xDecidePreco is called while the product record is current.
                    xDecidePreco(mBaseSale, mBaseCusto)
                Else
                    xxx = ""
                    MsgBox("Missing product " & mProduct, MsgBoxStyle.Information)
                End If

                ApolloAPI.sx_Select(zSHARE)
                ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())

                ' I_MO becomes "O" when the product's P_MO is "S", and "M" otherwise, which
                ' includes a missing product.
                If xxx = "S" Then
                    ApolloAPI.sx_PutString("I_MO", "O")
                Else
                    ApolloAPI.sx_PutString("I_MO", "M")
                End If

                ApolloAPI.sx_PutDouble("I_UNIT", mUnit)
                ApolloAPI.sx_PutDouble("I_CUSTO", mCusto)
                ApolloAPI.sx_Commit()

                ' Example: lines of 2 × 3.50 and 1 × 4.00 give a sale total of 11.00.
                mTotSale = mTotSale + (mUnit * mQuant)
                mTotCusto = mTotCusto + (mCusto * mQuant)

                mCounter2 = mCounter2 + 1
                ApolloAPI.sx_Skip(1)
            End While

            ' The totals are stored on the activity record being walked.
            ApolloAPI.sx_Select(xSHARE)
            ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())
            ApolloAPI.sx_PutDouble("E_TABELA", mTotSale)
            ApolloAPI.sx_PutDouble("E_CUSTO", mTotCusto)
            ApolloAPI.sx_Commit()

            ' The product whose key equals the BOM code also receives the totals in P_VEN6E (sale)
            ' and P_VEN3E (cost); if no product matches, nothing is written there.
            ApolloAPI.sx_Select(ySHARE)
            ApolloAPI.sx_Seek(mTransformId)
            If ApolloAPI.sx_Eof = 0 Then
                ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())
                ApolloAPI.sx_PutDouble("P_VEN6E", mTotSale)
                ApolloAPI.sx_PutDouble("P_VEN3E", mTotCusto)
                ApolloAPI.sx_Commit()
            End If

            ' The activity table is selected again before the skip, so the outer loop moves to the
            ' next activity and not to another product.
            ApolloAPI.sx_Select(xSHARE)
            mCounter = mCounter + 1
            ApolloAPI.sx_Skip(1)
        End While
        ApolloAPI.sx_CloseAll()
        mMsg = "Updated the Selling Price and the Cost Price of " & mCounter & " BOM's " & mCounter2 & vbNewLine
        mMsg = mMsg & "Updated also the P3 (Sale) and the P6 (Cost) of the corresponding Products"
        MsgBox(mMsg, MsgBoxStyle.Information)
        ' Reloads the page so the new prices show.
        Show_Data()
        Grid4.Focus()

    End Sub

    ''' <summary>
    ''' Opens the quick-activity form; the list is not refreshed afterwards.
    ''' </summary>
    Private Sub miActRapida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miActRapida.Click

        Dim mFrm As New PCFR55_Activity_Rapida
        mFrm.ShowDialog()
    End Sub

    Private Sub xbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmAct As New PCFR92_Activity_New
        frmAct.ShowDialog()
        ' Clears the selected-record pointer before the list is refilled.
        mPointerA1 = 0
        Show_Data()
    End Sub

    Private Sub xbRápida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mFrm As New PCFR55_Activity_Rapida
        mFrm.ShowDialog()
    End Sub

    Private Sub xbView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "View"
        mGridActive = True
    End Sub

    Private Sub xbModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Modify"
        mGridActive = True
    End Sub

    Private Sub xbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Delete"
        mGridActive = True
    End Sub

    Private Sub xbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub xbProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mFrm As New PCFPRO_Lista
        mFrm.ShowDialog()
    End Sub

    Private Sub xbPgUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Page_Up()
    End Sub

    Private Sub xbPgDn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Page_Down()
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub xbReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

    Private Sub sTipos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub xbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Print Ficha"
        mGridActive = True
    End Sub

    Private Sub miFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFind.Click

    End Sub

    ''' <summary>
    ''' Cycles the filter T → S → X → T, then restarts the list at the top under the new filter.
    ''' </summary>
    Private Sub xbTipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If mFilterActivities = "T" Then
            mFilterActivities = "S"
        ElseIf mFilterActivities = "S" Then
            mFilterActivities = "X"
        ElseIf mFilterActivities = "X" Then
            mFilterActivities = "T"
        End If

        mPointerA0 = 0
        Show_Data()
        Grid4.Focus()

    End Sub
End Class
