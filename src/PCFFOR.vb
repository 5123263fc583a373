' Supplier browser that shows the supplier table one screenful at a time in Grid2. The rows come
' in one of three index orders chosen by mSeqP and can be narrowed by the query expression held in
' mFilter. Show_Data is the one redraw path: it reopens the table, starts at the record number in
' mPointerP1 and fills xNumRows rows, a count Grid2_SizeChanged derives from the grid height.
' Page_Up, Page_Down and the scroll bar only move mPointerP1 and then call it. Actions take two
' steps: a key, menu or toolbar item stores an action name in mFunction and sets mGridActive, then
' Enter or a double-click runs xDecideWhatToDo on the selected row, located by the record number
' kept in the grid's last column. The state it steers by (mFilter, mSeqP, mPointerP1, xNumRows) is
' declared outside this class.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports Word = Microsoft.Office.Interop.Word
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Apollo.ApolloAPI

Public Class PCFFOR

    Private str As String
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' cb and db hold the handles from code4init and d4open, used only during one VScroll1_Scroll
    ''' call; rc takes the return codes of calls whose result is not otherwise used.
    ''' </summary>
    Private cb As Long
    Private db As Long
    Private rc As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' mFilter is declared outside this form, so it is emptied on close, as it is on the Escape
    ''' paths that dispose the form.
    ''' </summary>
    Private Sub PCFCLI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mFilter = ""
    End Sub

    Private Sub PCFFOR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starts in code order (mSeqP = 1), unfiltered and at the top: mPointerP1 = 0 is what
        ' makes Show_Data go to the first record instead of a stored record number.
        mSeqP = 1 : mFilter = "" : mPointerP1 = 0
        Dim xWidth, xHeight
        With Me
            .MinimumSize = New Size(xWidth / 2, xHeight / 2)
        End With
        mCallFrom = "F"

        ' The grid starts read-only, unsorted and with no highlight; a row highlight appears only
        ' once an action is armed. Rows.Count = 1 leaves just the header row, which Load tests
        ' later to see whether a resize has already filled the grid.
        With Grid2
            .Rows.Count = 1 : .ExtendLastCol = True
            .AllowEditing = False : .AllowSorting = AllowSortingEnum.None
            .SelectionMode = SelectionModeEnum.Row : .FocusRect = FocusRectEnum.None
            .HighLight = HighLightEnum.Never : .ShowCursor = False
            .ContextMenu = Nothing : .ExtendLastCol = True
        End With

        ' Fills the sType drop-down from the type table with one row per record, holding T_CODE
        ' and T_NAME. j counts the rows added so far, so ItemText(j, ...) writes into the row that
        ' AddRow has just created.
        XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Type"
        Dim tSup = sx_RecCount()
        sType.MaxVisible = tSup
        sx_GoTop()
        Dim j = 0
        While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(j, 0) = sx_GetString("T_CODE")
            sType.ItemText(j, 1) = sx_GetString("T_NAME")
            j = j + 1
            sx_Skip(1)
        End While
        sx_Close()
        ' Maximizing normally resizes Grid2, and its SizeChanged handler then computes xNumRows
        ' and draws the first page.
        Me.WindowState = FormWindowState.Maximized
        If Grid2.Rows.Count = 1 Then Show_Data() ' no resize followed (no window manager): fill the grid here

    End Sub

    ''' <summary>
    ''' Works out how many data rows fit. Each row takes its display height plus 0.2, one row is
    ''' taken off for the header, and the leftover height goes to the header row so the rows fill
    ''' the grid. Example: height 400 and row height 20 give CInt(400 / 20.2) = CInt(19.8) = 20,
    ''' minus 1 = 19 rows, leaving 400 − 19 × 20.2 = 16.2 for the header row.
    ''' </summary>
    Private Sub Grid2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.SizeChanged
        If Grid2.Rows.Count > 1 Then
            xNumRows = CInt(Grid2.Height / (Grid2.Rows(1).HeightDisplay + 0.2)) - 1
            Dim ZZ = Grid2.Height - xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2)
            Grid2.Rows(0).HeightDisplay = ZZ
        Else
            ' With only the header row there is no data row height to measure, so the height is
            ' divided by mGridFactor instead.
            xNumRows = CInt(Grid2.Height / mGridFactor) - 1
        End If
        ' Every resize redraws, so the page length follows the new height.
        Show_Data()
    End Sub

    Private Sub MenuItem32_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim aform As New PCFMAP_FOR_Lista_Suppliers
        aform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Redraws the page. It reopens the supplier table, reapplies the order and the filter, then
    ''' writes up to xNumRows rows starting at the record numbered mPointerP1, or at the top when
    ''' that is 0. The table is opened and closed here, so callers that had it open close it before
    ''' calling.
    ''' </summary>
    Private Sub Show_Data()
        XUSE(fPCFFOR, "SHARE")
        ' mSeqP picks the index tag: 1, 2 and 3 select PCFFOR1, PCFFOR2 and PCFFOR3, and any other
        ' value sets no tag. Page_Up, Page_Down and VScroll1_Scroll repeat this same choice, so
        ' their skipping moves along the order on screen.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        Dim QSet
        ' A blank or spaces-only filter counts as none, so sx_Query runs only with a real
        ' expression such as (F_STATUS = 'A').
        If Trim(mFilter) <> "" Then
            QSet = mFilter
        Else
            QSet = ""
        End If
        If QSet <> "" Then
            sx_Query(QSet)
            sx_GoTop()
        End If
        TotRec = sx_RecCount()
        Grid2.Cols(1).ImageAlign = ImageAlignEnum.CenterCenter               ' Center Images
        ' Cutting back to the header row clears the old page before the new rows are added; when
        ' there are no records only the header stays.
        Grid2.Rows.Count = 1
        If TotRec > 0 Then
            Dim i As Integer = 1
            ' mPointerP1 is a record number, not a position in the order. sx_Go jumps straight to
            ' that record, and the loop then walks forward in the index order set above. Reading
            ' the number back with sx_RecNo stores where this page really starts, which is the
            ' point Page_Up and Page_Down skip from.
            If mPointerP1 = 0 Then
                sx_GoTop()
            Else
                sx_Go(mPointerP1)
            End If
            mPointerP1 = sx_RecNo()

            ' Stops at the end of the table or after xNumRows rows, whichever comes first; sx_Eof
            ' returns 0 while records remain.
            Do While sx_Eof = 0 And i <= xNumRows
                ' Each row is one tab-separated string for AddItem. The leading tab leaves column
                ' 0 empty, status, name, supplier code and the other fields follow, and the record
                ' number comes last. xDecideWhatToDo reads the record number from the last column,
                ' so any new field must go before it.
                Dim yline As String = vbTab
                yline = yline & sx_GetString("F_STATUS") & vbTab
                yline = yline & sx_GetString("F_NAME") & vbTab
                yline = yline & sx_GetString("F_SUPPLIER") & vbTab
                yline = yline & sx_GetString("F_PHONE1") & vbTab
                yline = yline & sx_GetString("F_SIN") & vbTab
                yline = yline & sx_GetString("F_TYPE") & vbTab
                yline = yline & sx_GetString("F_CLASS") & vbTab
                yline = yline & sx_GetString("F_CONTACT") & vbTab
                yline = yline & sx_GetString("F_REGION") & vbTab
                ' F_PLAFOND is shown with group separators and two decimals: 1234567.5 becomes
                ' 1,234,567.50 and 0 becomes 0.00, with separators from the current culture.
                yline = yline & Format(sx_GetDouble("F_PLAFOND"), "##,###,##0.00") & vbTab
                yline = yline & sx_GetString("F_VEND") & vbTab
                yline = yline & sx_RecNo()

                Grid2.AddItem(yline)
                ' Rows get mRowHeight, which is the Rows(1) height that Grid2_SizeChanged measures
                ' on the next resize.
                Grid2.Rows(i).HeightDisplay = mRowHeight
                sx_Skip(1)
                i = i + 1
            Loop
        End If
        ' Each method here that opens the table with XUSE closes it before returning or calling
        ' Show_Data.
        sx_Close()
        Grid2.Focus()
    End Sub
    ''' <summary>
    ''' Moves one page forward. From the first record on screen it skips xNumRows records in the
    ''' current order and filter, and the record it lands on becomes the new first row. Example:
    ''' with 19 rows per page, the record 19 places further on in the index order becomes
    ''' mPointerP1, whatever its own record number is.
    ''' </summary>
    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor
        XUSE(fPCFFOR, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        If Trim(mFilter) <> "" Then
            sx_Query(mFilter)
        End If
        sx_Go(mPointerP1)
        sx_Skip(xNumRows)

        ' Otherwise mPointerP1 is left as it was, so the current page stays and only a message
        ' appears; xLang is given the same message in four languages.
        If Not sx_Eof() Then
            mPointerP1 = sx_RecNo()
            ' Closed before Show_Data because Show_Data opens the table again itself.
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If

    End Sub
    ''' <summary>
    ''' Mirror of Page_Down: skips back xNumRows records from the first row on screen. At the
    ''' beginning of the table it keeps the current page and shows a message instead.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        XUSE(fPCFFOR, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFFOR1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFOR2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFOR3"))
        End Select
        If Trim(mFilter) <> "" Then
            sx_Query(mFilter)
        End If
        sx_Go(mPointerP1)
        sx_Skip(-xNumRows)

        If Not sx_Bof() Then
            mPointerP1 = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If

    End Sub

    ''' <summary>
    ''' Return clears the filter and disposes the form, the page keys move one page, and any other
    ''' key is handed to xToolBar1Click with this toolbar and form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        Select Case e.Tool.Key
            Case "Return"
                mFilter = ""
                Me.Dispose()
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case Else
                Dim pParm
                xToolBar1Click(Toolbar1, e.Tool.Key, pParm, Me)
        End Select
    End Sub
    ''' <summary>
    ''' Keyboard front end to the grid. Most letters only arm an action: they set mFunction, turn on
    ''' the row highlight and set mGridActive. Nothing runs until Enter, which calls xDecideWhatToDo
    ''' only when an action is armed. C, N and R instead open the search dialog at once with
    ''' mFindInd set. Upper and lower case are tested separately because character comparisons are
    ''' case-sensitive.
    ''' </summary>
    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        ' The Escape and Enter characters have codes 27 and 13, the same values as Keys.Escape and
        ' Keys.Enter, which is why these comparisons work on a KeyPress character.
        Dim xKey As Int16 = Asc(e.KeyChar)
        If xKey = Keys.Escape Then
            ' A first Escape only backs out of an armed action and restores the idle look. Only an
            ' Escape with nothing armed clears the filter and closes the form.
            If mGridActive = True Then
                mGridActive = False
                Grid2.FocusRect = FocusRectEnum.None
                Grid2.HighLight = HighLightEnum.Never
                Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Else
                mFilter = ""
                Me.Dispose()
            End If
            Exit Sub
        ElseIf e.KeyChar = "/" Then
            ' Shows the context menu at a fixed point relative to this form.
            ContextMenuStrip1.Show(Me, New Point(550, 300))
            Exit Sub
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim aform As New PCFFOR_Novo
            aform.ShowDialog()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Orders"
            mGridActive = True
        ElseIf e.KeyChar = "F" Or e.KeyChar = "f" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Invoices"
            mGridActive = True
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Transactions"
            mGridActive = True
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print"
            mGridActive = True
        ElseIf e.KeyChar = "G" Or e.KeyChar = "g" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Generic"
            mGridActive = True
        ElseIf e.KeyChar = "S" Or e.KeyChar = "s" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Account"
            mGridActive = True
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Memo"
            mGridActive = True
        ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Memorize"
            mGridActive = True
        ElseIf e.KeyChar = "O" Or e.KeyChar = "o" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Sales"
            mGridActive = True
        ElseIf e.KeyChar = "L" Or e.KeyChar = "l" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Address"
            mGridActive = True
        ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then
            ' The search keys set mFindInd to "Cod", "Nom" or "Ref" before xPesquisa opens the
            ' dialog and redraws.
            mFindInd = "Cod"
            xPesquisa()
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
            mFindInd = "Nom"
            xPesquisa()
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            mFindInd = "Ref"
            xPesquisa()
        ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Discounts"
            mGridActive = True
        ElseIf xKey = Keys.Enter Then
            If mGridActive = True Then xDecideWhatToDo()
        End If
    End Sub

    ''' <summary>
    ''' Runs the substring search dialog. If the dialog leaves a filter in mFilter, the filter is
    ''' tried against the name order (PCFFOR2). When sx_Query returns 0, mFilter is cleared and a
    ''' not-found message appears, so the grid keeps its page. Otherwise Show_Data redraws, applying
    ''' mFilter in whichever order mSeqP selects, not necessarily by name.
    ''' </summary>
    Function xDescobre()
        mCallFrom = "F"
        Dim aform As New PCFCLI_Descobre
        aform.ShowDialog()
        If mFilter <> "" Then
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            If sx_Query(mFilter) = 0 Then
                sx_Close()
                MsgBox("Nao encontra nenhum nome com essa sequência de characters", MsgBoxStyle.Exclamation)
                mFilter = ""
            Else
                sx_Close()
                Show_Data()
            End If
        End If
    End Function
    ''' <summary>
    ''' Runs the armed action on the selected row. It acts only when an action is armed and the
    ''' cursor is on a data row, not the header. It reads that row's record number from the last
    ''' grid column into mPointerP2 and returns the grid to its idle look before opening anything.
    ''' It always returns True.
    ''' </summary>
    Private Function xDecideWhatToDo()
        If mGridActive = True And Grid2.Row >= Grid2.Rows.Fixed Then
            mPointerP2 = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)
            Grid2.FocusRect = FocusRectEnum.None
            Grid2.HighLight = HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid2.ShowCursor = False

            ' Only View redraws afterwards, so the list is reread once the supplier record dialog
            ' closes; after the other dialogs the page stays as it was.
            Dim mRefreshData = False
            If mFunction = "View" Then
                Dim aform As New PCFFOR_Ficha_Supplier
                aform.ShowDialog()
                mRefreshData = True
            ElseIf mFunction = "Discounts" Then
                mCallFrom = "F"
                mSubFunction = "F"
                Dim aForm1 As New PCFTAB_Descontos
                aForm1.ShowDialog()
            ElseIf mFunction = "Orders" Then
                Dim aform As New PCFFOR_Encomendas
                aform.ShowDialog()
            ElseIf mFunction = "Invoices" Then
                Dim aform As New PCFFOR_Invoices
                aform.ShowDialog()
            ElseIf mFunction = "Transactions" Then
                Dim aform As New PCFFOR_Transacções
                aform.ShowDialog()
            ElseIf mFunction = "Print" Then
                MsgBox("Print Ficha de Supplier Not Implemented Yet")

            ElseIf mFunction = "Generic" Then

            ElseIf mFunction = "Account" Then
                ' Account and Miscellaneous open the same account form and differ only in
                ' mTipoConta, "F" or "D".
                mTipoConta = "F"
                Dim aform As New PCFFOR_Conta_Corrente
                aform.ShowDialog()
            ElseIf mFunction = "Miscellaneous" Then
                mTipoConta = "D"
                Dim aform As New PCFFOR_Conta_Corrente
                aform.ShowDialog()

            ElseIf mFunction = "Memo" Then
                Dim mMemo = "Memos/Warnings Not Implemented Yet"
                MsgBox(mMemo)
            ElseIf mFunction = "Docs" Then
                mCallFrom = "F"
                Dim aform As New PCFSYS_List_Documents
                aform.ShowDialog()
            ElseIf mFunction = "Activities" Then
                mCallFrom = "F"
                Dim aform As New PCFCLI_Activities_List
                aform.ShowDialog()
            ElseIf mFunction = "Address" Then
                mCallFrom = "F"
                Dim aform As New PCFCLI_Address_Label
                aform.ShowDialog()

            ElseIf mFunction = "Memorize" Then
                ' Reopens the table, jumps to the selected row's record number and takes its
                ' F_SUPPLIER value. The table is closed before the value goes to the clipboard.
                XUSE(fPCFFOR, "RW")
                sx_Go(mPointerP2)
                Dim xCod As String = sx_GetString("F_SUPPLIER")
                sx_Close()
                Clipboard.SetDataObject(xCod)
                mMsg = xLang("Código de Supplier Copydo para o Clibboard", "Supplier Code copied to clipboard", "Codigo de Provedor Copydo para el clipboard", "???")
                MsgBox(mMsg, MsgBoxStyle.Information)
            Else
                ' An mFunction with no branch above shows its own name followed by xLang's
                ' not-defined text.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If
            If mRefreshData Then Show_Data()
        End If
        Return True
    End Function

    Private Sub PCFFOR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            mFilter = ""
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The mouse equivalent of Enter; it does nothing unless an action is armed, because
    ''' xDecideWhatToDo checks mGridActive itself.
    ''' </summary>
    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Turns the scroll value into a record without redrawing. The value is divided by 91 and
    ''' rounded to two places for d4positionSet, and the record number reached becomes mPointerP1.
    ''' Example: NewValue 45 gives 45 / 91 = 0.4945, rounded to 0.49. The scroll-bar tooltip then
    ''' shows the fields at that spot: code and name, name, or F_SIN and name, depending on mSeqP.
    ''' The grid is redrawn only by VScroll1_MouseUp.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim xData
        Dim fld As Integer
        Dim xDesc
        Dim xNum = e.NewValue
        Dim xPcto = Round(e.NewValue / 91, 2)
        ' This path opens the table through its own code4init/d4open handles instead of XUSE, and
        ' releases them with code4initUndo at the end.
        cb = code4init()
        db = d4open(cb, fPCFFOR) ' Opening database file already on disk
        Select Case mSeqP
            Case 1
                ' The chosen tag is kept in the form's Tag property and then selected, so
                ' positioning follows the same order as the grid.
                Tag = d4tag(db, "PCFFOR1")
            Case 2
                Tag = d4tag(db, "PCFFOR2")
            Case 3
                Tag = d4tag(db, "PCFFOR3")
        End Select
        d4tagSelect(db, Tag)
        rc = d4positionSet(db, xPcto)
        mPointerP1 = d4recNo(db)
        Select Case mSeqP
            Case 1
                fld = d4field(db, "F_SUPPLIER") : xData = f4str(fld)
                fld = d4field(db, "F_NAME") : xDesc = f4str(fld)
                ToolTip1.SetToolTip(VScroll1, xData & vbCrLf & Trim(xDesc))
            Case 2
                fld = d4field(db, "F_NAME") : xData = f4str(fld)
                ToolTip1.SetToolTip(VScroll1, Trim(xData))
            Case 3
                fld = d4field(db, "F_SIN") : xData = f4str(fld)
                fld = d4field(db, "F_NAME") : xDesc = f4str(fld)
                ToolTip1.SetToolTip(VScroll1, xData & vbCrLf & Trim(xDesc))
        End Select
        rc = code4initUndo(cb)
        mAfterScroll = True
    End Sub

    ''' <summary>
    ''' Redraws from the mPointerP1 chosen while dragging, once the mouse button is released.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    ''' <summary>
    ''' Arms the Docs action, as the menu handlers below arm theirs; the selected row is then run by
    ''' Enter or a double-click.
    ''' </summary>
    Private Sub miArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Opens the search dialog with mCallFrom = "F" and the mFindInd chosen by the caller. It then
    ''' always redraws, so the grid is reread from whatever position and filter the dialog leaves,
    ''' and returns True.
    ''' </summary>
    Function xPesquisa()
        mCallFrom = "F"
        Dim aform As New PCFCLI_Pesquisa
        aform.ShowDialog()
        Show_Data()
        Return True
    End Function

    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub miEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
    End Sub

    Private Sub miFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Invoices"
        mGridActive = True
    End Sub

    Private Sub miPrintFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print"
        mGridActive = True
    End Sub

    Private Sub miTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Transactions"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Opens the labels dialog at once; no row or armed action is needed.
    ''' </summary>
    Private Sub miPrintEti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim aform As New PCFFOR_Labels
        aform.ShowDialog()
    End Sub

    Private Sub miDesct_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Discounts"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Each time the form is activated, including when a modal dialog it opened closes, focus goes
    ''' back to the grid so its keys keep working.
    ''' </summary>
    Private Sub PCFFOR_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid2.Focus()
    End Sub
    Private Sub miDiversos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Miscellaneous"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Tool keys map onto the same armed actions as the letter keys, and a few act at once: page
    ''' moves, searches with mFindInd "Nom", "Cod" or "Vat", substring search through xDescobre, and
    ''' two filter keys.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)
        Select Case e.Tool.Key
            Case "Ficha"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "View"
                mGridActive = True
            Case "Client Orders"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orders"
                mGridActive = True
            Case "Corrente"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Account"
                mGridActive = True
            Case "Invoices"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Invoices"
                mGridActive = True
            Case "Transactions"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Transactions"
                mGridActive = True
            Case "Scanner"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Docs"
                mGridActive = True
            Case "CRM"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Activities"
                mGridActive = True
            Case "PgUp"
                Page_Up()
            Case "PgDn"
                Page_Down()
            Case "Return"
                Me.Dispose()
            Case "Name"
                mFindInd = "Nom"
                xPesquisa()
            Case "Code"
                mFindInd = "Cod"
                xPesquisa()
            Case "Descobre"
                xDescobre()
            Case "Vat"
                mFindInd = "Vat"
                xPesquisa()
            Case "Active"
                ' Active sets the status filter and Clean removes it; neither resets mPointerP1,
                ' so Show_Data starts again from the record last at the top.
                mFilter = "(F_STATUS = 'A')"
                Show_Data()
            Case "Clean"
                mFilter = ""
                Show_Data()
        End Select
    End Sub
    ''' <summary>
    ''' Filters on the first character of F_TYPE equal to the trimmed selected text. Apostrophes are
    ''' removed first so the text cannot close the quoted literal early. Example: selecting A gives
    ''' SUBSTR(F_TYPE, 1, 1) = 'A'.
    ''' </summary>
    Private Sub sType_SelChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles sType.SelChange

        mFilter = "SUBSTR(F_TYPE, 1, 1) = '" & Replace(Trim(sType.EditText), "'", "") & "'"

        Show_Data()
    End Sub


    ''' <summary>
    ''' CheckedChanged fires for the button losing its check as well as the one gaining it, so each
    ''' status handler acts only when its own button becomes checked. rbActivos filters F_STATUS =
    ''' 'A', rbCongelados 'X', and rbTodos clears the filter.
    ''' </summary>
    Private Sub rbActivos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbActivos.CheckedChanged
        If rbActivos.Checked = True Then
            mFilter = "(F_STATUS = 'A')"
            Show_Data()
        End If
    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        If rbTodos.Checked = True Then
            mFilter = ""
            Show_Data()
        End If
    End Sub

    Private Sub rbCongelados_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCongelados.CheckedChanged
        If rbCongelados.Checked = True Then
            mFilter = "(F_STATUS = 'X')"
            Show_Data()
        End If
    End Sub

    ''' <summary>
    ''' Changing the order keeps mPointerP1, so the page restarts at the same record but continues
    ''' in the new order.
    ''' </summary>
    Private Sub rbCod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCod.CheckedChanged
        mSeqP = 1
        Show_Data()
    End Sub

    Private Sub rbName_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbName.CheckedChanged
        mSeqP = 2
        Show_Data()
    End Sub

    Private Sub rbSin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSin.CheckedChanged
        mSeqP = 3
        Show_Data()
    End Sub


    ''' <summary>
    ''' New Supplier, List of Suppliers and Mailing Labels open their dialogs at once; Supplier Data
    ''' and Address Label only arm an action for the selected row.
    ''' </summary>
    Private Sub MainMenu01_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu01.ToolClick
        Select Case e.Tool.Key
            Case "New Supplier"
                Dim aform As New PCFFOR_Novo
                aform.ShowDialog()
            Case "List of Suppliers"
                Dim aform As New PCFMAP_FOR_Lista_Suppliers
                aform.ShowDialog()
            Case "Supplier Data"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Print"
                mGridActive = True
            Case "Mailing Labels"
                Dim aform As New PCFFOR_Labels
                aform.ShowDialog()
            Case "Address Label"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Address"
                mGridActive = True
        End Select
    End Sub
    ''' <summary>
    ''' Removes any filter and redraws, keeping the current order and first record.
    ''' </summary>
    Private Sub btnLimpa_Click(sender As Object, e As EventArgs) Handles btnLimpa.Click
        mFilter = ""
        Show_Data()
    End Sub
    Private Sub mxAdd_Click(sender As Object, e As EventArgs) Handles mxAdd.Click
        Dim aform As New PCFFOR_Novo
        aform.ShowDialog()
    End Sub

    Private Sub mxView_Click(sender As Object, e As EventArgs) Handles mxView.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub mxOrders_Click(sender As Object, e As EventArgs) Handles mxOrders.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
    End Sub

    Private Sub mxTransactions_Click(sender As Object, e As EventArgs) Handles mxTransactions.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Transactions"
        mGridActive = True
    End Sub

    Private Sub mxInvoices_Click(sender As Object, e As EventArgs) Handles mxInvoices.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Invoices"
        mGridActive = True
    End Sub

    Private Sub mxPrint_Click(sender As Object, e As EventArgs) Handles mxPrint.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print"
        mGridActive = True
    End Sub

    Private Sub mxCurrentAcct_Click(sender As Object, e As EventArgs) Handles mxCurrentAcct.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Account"
        mGridActive = True
    End Sub

    Private Sub mxMemorize_Click(sender As Object, e As EventArgs) Handles mxMemorize.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Memorize"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' The mxSeq* items do what rbCod, rbName and rbSin do: set mSeqP to 1, 2 or 3 and redraw.
    ''' </summary>
    Private Sub mxSeqCode_Click(sender As Object, e As EventArgs) Handles mxSeqCode.Click
        mSeqP = 1
        Show_Data()
    End Sub

    Private Sub mxSeqName_Click(sender As Object, e As EventArgs) Handles mxSeqName.Click
        mSeqP = 2
        Show_Data()
    End Sub
    Private Sub xSeqVat_Click(sender As Object, e As EventArgs) Handles xSeqVat.Click
        mSeqP = 3
        Show_Data()
    End Sub
    ''' <summary>
    ''' The search items set mFindInd before xPesquisa opens the dialog: "Cod", "Nom", or "Sin" for
    ''' mxVAT.
    ''' </summary>
    Private Sub mxSearchCode_Click(sender As Object, e As EventArgs) Handles mxSearchCode.Click
        mFindInd = "Cod"
        xPesquisa()
    End Sub

    Private Sub mxSearchName_Click(sender As Object, e As EventArgs) Handles mxSearchName.Click
        mFindInd = "Nom"
        xPesquisa()
    End Sub

    Private Sub mxSubstring_Click(sender As Object, e As EventArgs) Handles mxSubstring.Click
        xDescobre()
    End Sub

    Private Sub mxVAT_Click(sender As Object, e As EventArgs) Handles mxVAT.Click
        mFindInd = "Sin"
        xPesquisa()
    End Sub

    Private Sub mxDiscounts_Click(sender As Object, e As EventArgs) Handles mxDiscounts.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Discounts"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms the Docs action, the same one the Scanner toolbar key arms.
    ''' </summary>
    Private Sub mxEDS_Click(sender As Object, e As EventArgs) Handles mxEDS.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
    End Sub

    Private Sub mxCRM_Click(sender As Object, e As EventArgs) Handles mxCRM.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Activities"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Return disposes the form, Help shows a fixed message and the page keys move one page. Most
    ''' other keys arm an action for Enter or a double-click.
    ''' </summary>
    Private Sub Toolbar1_ToolClick_1(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key
            Case "Return"
                Me.Dispose()
            Case "Help"
                MsgBox("Texto de Ajuda aqui")
            Case "Ficha"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "View"
                mGridActive = True
            Case "Client Orders"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orders"
                mGridActive = True
            Case "Transactions"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Transactions"
                mGridActive = True
            Case "Scanner"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Docs"
                mGridActive = True
            Case "Conta Corrente"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Account"
                mGridActive = True
            Case "CRM"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Activities"
                mGridActive = True
            Case "Invoices"
                Grid2.HighLight = HighLightEnum.WithFocus
                Grid2.FocusRect = FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Invoices"
                mGridActive = True
            Case "Pg Up"
                Page_Up()
            Case "Pg Dn"
                Page_Down()
            Case "Menu"
                ' Show(Point) places the menu at screen coordinates, unlike the form-relative
                ' point used for the / key.
                ContextMenuStrip1.Show(New Point(350, 110))
            Case "Keyboard"
                ' Starts an external program from the RobotNet folder under mProgramsFolder with
                ' normal focus; Shell returns without waiting for it.
                Shell(mProgramsFolder & "\RobotNet\FreeVK.exe", AppWinStyle.NormalFocus)
        End Select
    End Sub

End Class
