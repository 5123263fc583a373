' Code-behind for an order list form whose grid shows one order per row. A context-menu item arms
' an action by setting mFunction and mGridActive, and a right-click on the grid disarms it.
' xDecideWhatToDo then takes the record number from the selected row, reads the client code and
' order number from the order file, and runs the armed action. Scrolling maps the scrollbar value
' to a position in the order file's index, sets a tooltip and the search keys, and the reload
' waits for mouse release. State is shared through module fields such as mSeq, mFunction,
' mPointer1, mCliCode and mNumber.
#Region " Imports "

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports Infragistics.Win.UltraWinToolbars
Imports Apollo.ApolloAPI
Imports Scripting
Imports CodeBase
Imports Infragistics.Win.UltraWinScrollBar
Imports C1.Win.C1FlexGrid

#End Region

#Region " File    - PCFL80_ListaV6 "

Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

#Region " CLASS-LEVEL DECLARATIONS "

#End Region

#Region " MOUSEUP "

    ''' <summary>
    ''' A right-click while an action is armed cancels it: mGridActive goes false and the grid loses
    ''' the solid, dark sea green focus that MenuItem6/MenuItem7 set.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        '== Only in the Grid

        If mGridActive = True And e.Button = Windows.Forms.MouseButtons.Right Then

            mGridActive = False

            '== Clear Focus ===========================================================================================

            Grid1.FocusRect = 0 '0 = FocusRect.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            '=========================================================================================================

        End If

    End Sub

#End Region

#Region " TOOLBAR1_CLICK "

    ''' <summary>
    ''' Paging and Totals are handled here and each ends with Exit Sub, so only other keys fall
    ''' through to xToolBar1Click with the context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        '== Page Up

        If e.Tool.Key = "Pg Up" Then

            Page_Up()

            Exit Sub

        End If

        '== Page Dn

        If e.Tool.Key = "Pg Dn" Then

            Page_Down()

            Exit Sub

        End If

        '== Totals

        If e.Tool.Key = "Totais" Then

            Dim F As New PCFL86_TotEnc

            F.ShowDialog()

            Exit Sub

        End If

        '== All the others

        xToolBar1Click(Toolbar1, e.Tool.Key, ContextL80, Me)

    End Sub

#End Region

#Region " VSCROLL1_SCROLL "

    Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        Dim xkey As Object
        Dim xTooltip As Object

        Dim nValue As Object = e.NewValue
        ' The scrollbar value becomes a fraction for d4positionSet, rounded to two decimals. For
        ' example, NewValue 46 gives 46 / 91 = 0.505…, which rounds to 0.51.
        Dim xValue = Round(e.NewValue / 91, 2)

        ' A new CodeBase session and file handle are opened on every Scroll event and released by
        ' code4initUndo below, so all field reads must happen before that call.
        cb = code4init()
        db = d4open(cb, fPCFECL)

        ' mSeq 1 and 3 both use tag PCFECL2 and mSeq 2 uses PCFECL1. Any other value leaves Me.Tag
        ' as it was before the call.
        Select Case mSeq
            Case 1
                Me.Tag = d4tag(db, "PCFECL2")
            Case 2
                Me.Tag = d4tag(db, "PCFECL1")
            Case 3
                Me.Tag = d4tag(db, "PCFECL2")
        End Select

        d4tagSelect(db, Me.Tag)

        rc = d4positionSet(db, xValue)

        ' The record number at the new position is kept in mPointer.
        mPointer = d4recNo(db)
        ' With the "VD" filter the key is the fixed "99999999" and no tooltip is set.
        If mInvFilter = "VD" Then
            xkey = "99999999"
        Else
            Select Case mSeq
                Case 1
                    xkey = f4str(d4field(db, "E_DATE"))
                    ' Only the tooltip text is formatted as DD/MM/CCYY; xkey keeps the raw field
                    ' string that is later stored in mSearchDate.
                    date4format(xkey, xTooltip, "DD/MM/CCYY")
                    ToolTip1.SetToolTip(VScroll1, xTooltip)
                Case 2
                    xkey = f4str(d4field(db, "E_NUMBER"))
                    ToolTip1.SetToolTip(VScroll1, xkey)
                Case 3
                    xkey = f4str(d4field(db, "E_CLIENT"))
                    Dim xname As Object = f4str(d4field(db, "E_NAME"))
                    ToolTip1.SetToolTip(VScroll1, xkey & Chr(13) & Chr(10) & Trim(xname))
            End Select
        End If

        rc = code4initUndo(cb)

        ' Only the date (1) and client (3) orders store a search key; mSeq 2 changes only the
        ' tooltip and mPointer.
        If mSeq = 1 Then mSearchDate = xkey
        If mSeq = 3 Then mSearchClient = xkey

        mAfterScroll = True

    End Sub

#End Region

#Region " VSCROLL1_MOUSEUP "

    ''' <summary>
    ''' The list is reloaded only on mouse release, so dragging the thumb changes just the tooltip
    ''' and search keys, and one Show_Data call covers a whole drag.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp

        Show_Data()

    End Sub

#End Region

#Region " XDECIDEWHATTODO "

    ''' <summary>
    ''' Runs the action armed in mFunction against the selected row. Nothing happens unless an
    ''' action is armed and the row is below the fixed header rows.
    ''' </summary>
    Private Function xDecideWhatToDo()

        '== Only if data Available

        If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then

            Dim xReload As Object

            ' The last grid column holds the order's record number, which sx_Go uses below.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            '== Clear Focus ===========================================================================================

            Grid1.FocusRect = 0 '0 = FocusRect.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            '=========================================================================================================

            xUse(fPCFECL, "SHARE")

            ' Both BOF and EOF true means the table has no records; the file is closed before the
            ' warning.
            If sx_Bof And sx_Eof Then

                '== Empty file

                sx_Close()

                MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function

            End If

            ' Client code and trimmed order number are read, then the file is closed before any
            ' dialog opens, so dialogs get them only through mCliCode and mNumber.
            sx_Go(mPointer1)

            Dim xCode As Object
            xCode = sx_GetString("E_CLIENT")
            mCliCode = xCode
            mNumber = Trim(sx_GetString("E_NUMBER"))

            sx_Close()
            xReload = False

            '== Print Enc

            If mFunction = "Print Enc" Then

                ' Totals are recomputed first, then the report fields read by CRPrint are set: the
                ' header is filtered on E_NUMBER and the subreport lines on I_NUMBER.
                xCalcEncCli(mNumber)

                mReport = mPath8 & "CR_PCFL70.rpt"
                mPrtFilter = "{pcfecl.E_NUMBER}='" & mNumber & "'"
                mSubFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = "SubReport1"
                mChangeSeq = False
                mRepName = "Order"

                rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, mSystemName)
                ' A result of 1 is OK; Cancel skips printing.
                If rc = 1 Then

                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                    Dim F2 As New CRPrint

                    F2.ShowDialog()

                    Me.Cursor = System.Windows.Forms.Cursors.Default

                End If

                Exit Function

            End If

            '== Print Word

            If mFunction = "Print Word" Then

                xCalcEncCli(mNumber)
                ' mFunction is overwritten with "ECL" before the Word dialog opens, so the armed
                ' action is not kept after this branch.
                mFunction = "ECL"

                Dim F3 As New PCFPRT_Print_Word

                F3.ShowDialog()

                Exit Function

            End If

            '== Print labels

            If mFunction = "Print Labels" Then

                ' Unlike Print Enc, the label reports ask for no confirmation, filter only the
                ' lines, and clear mSubRep.
                xCalcEncCli(mNumber)
                mReport = mPath8 & "CR_PCFL72.rpt"
                mPrtFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "labels"

                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                Dim F2 As New CRPrint

                F2.ShowDialog()

                Me.Cursor = System.Windows.Forms.Cursors.Default

                Exit Function

            End If

            '== Print List Labels

            If mFunction = "Print List Labels" Then

                xCalcEncCli(mNumber)
                mReport = mPath8 & "CR_PCFL71.rpt"
                mPrtFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "List of labels"

                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                Dim F2 As New CRPrint

                F2.ShowDialog()

                Me.Cursor = System.Windows.Forms.Cursors.Default

                Exit Function

            End If

            '== Print Position

            If mFunction = "Print Position" Then

                ' Print Position does not call xCalcEncCli, so the report uses the stored totals.
                mReport = mPath8 & "CR_PCFL35.rpt"
                mPrtFilter = "{pcfecl.E_NUMBER}='" & mNumber & "'"
                mSubFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = "SubReport1"
                mChangeSeq = False
                mRepName = "Posição de Encomenda"

                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                Dim F2 As New CRPrint

                F2.ShowDialog()

                Me.Cursor = System.Windows.Forms.Cursors.Default

                Exit Function

            End If

            '== Change Client

            If mFunction = "Change Client" Then

                ' Dialogs that may change the order set xReload so the list is refreshed. Notes,
                ' Docs, Pending and Account leave it false.
                Dim F As New PCFL26_Muda_Cliente

                F.ShowDialog()

                xReload = True

                '== Notes

            ElseIf mFunction = "Notes" Then

                Dim F As New PCFL27_Notas

                F.ShowDialog()

                xReload = False

                '== View Header

            ElseIf mFunction = "View Header" Then

                Dim F As New PCFL22

                F.ShowDialog()

                xReload = True

                '== View Items

            ElseIf mFunction = "View Items" Then

                Dim F As New PCFL23

                F.ShowDialog()

                xReload = True

                '== Documents

            ElseIf mFunction = "Docs" Then

                mCallFrom = "L"

                Dim F As New PCFSYS_List_Documents

                F.ShowDialog()

                '== Shipping

            ElseIf mFunction = "Envio" Then

                '== Pending Orders from customer

            ElseIf mFunction = "Pending" Then

                ' The client record is found through tag PCFCLI1 by mCliCode, and its record
                ' number is passed in mPointerP2. The result of sx_Seek is not checked.
                xUse(fPCFCLI, "SHARE")
                sx_SetOrder(sx_TagArea("PCFCLI1"))
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                mCallFrom = "L"

                Dim F As New PCFCLI_Encomendas

                F.ShowDialog()

                '== Account

            ElseIf mFunction = "Account" Then

                ' The cash-sales client code, the operator limit flag "S" and mTab5 "AD" each
                ' block the account view before the client file is opened.
                If xCode = "99999999" Then

                    MsgBox("Cliente de Cash Sales não tem Conta Corrente", MsgBoxStyle.Exclamation, mSystemName)

                    Exit Function

                End If

                If opOperLim = "S" Or mTab5 = "AD" Then

                    MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName)

                    Exit Function

                End If

                xUse(fPCFCLI, "SHARE")
                sx_SetOrder(sx_TagArea("PCFCLI1"))
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                Dim F As New PCFCLI_Current_Account

                F.ShowDialog()

                '== Delete

            ElseIf mFunction = "Delete" Then

                MsgBox(xLang("Elimina a Encomenda ", "Delete Order ", "Borrar Request ", "???") & mPointer1)

                xReload = True

                '== All the others

            Else

                ' Any unrecognised mFunction value only shows a "not defined" message and does not
                ' reload.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))

            End If

            '== Reload the Data

            If xReload Then Show_Data()

        End If

    End Function

#End Region

#Region " MENUITEM6_CLICK "

    ''' <summary>
    ''' This only arms the action: the focused cell gets the highlighted look and mGridActive is
    ''' set, but nothing runs until xDecideWhatToDo.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        '== View Header

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True

    End Sub

#End Region

#Region " MENUITEM7_CLICK "

    ''' <summary>
    ''' Same arming as MenuItem6, with "View Items".
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        '== View Items

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True

    End Sub

#End Region

#Region " MIFINDENC_CLICK "

    ''' <summary>
    ''' The order-number and date searches share PCFL84_Pesquisa and are told apart by mFindInd.
    ''' mEncFilter is reset to "All", and the list reloads whatever the dialog returns.
    ''' </summary>
    Private Sub miFindEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindEnc.Click, miFindEnc2.Click

        '== Ask what to do

        mFindInd = "Enc"
        mEncFilter = "All"

        Dim F As New PCFL84_Pesquisa

        F.ShowDialog()

        '== Reload the Data

        Show_Data()

    End Sub

#End Region

#Region " MIFINDCLI_CLICK "

    ''' <summary>
    ''' Same pattern as miFindEnc_Click but with the client search dialog and mFindInd "Cli".
    ''' </summary>
    Private Sub miFindCli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindCli.Click, miFindCli2.Click

        '== Ask what to do

        mFindInd = "Cli"
        mEncFilter = "All"

        Dim F As New PCFL85_Pesquisa_Cliente

        F.ShowDialog()

        '== Reload the Data

        Show_Data()


    End Sub

#End Region

#Region " MIFINDDATE_CLICK "

    ''' <summary>
    ''' Uses the same dialog as the order search, with mFindInd set to "Date".
    ''' </summary>
    Private Sub miFindDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click

        '== Ask what to do

        mFindInd = "Date"
        mEncFilter = "All"

        Dim F As New PCFL84_Pesquisa

        F.ShowDialog()

        '== Reload the Data

        Show_Data()

    End Sub

#End Region

#Region " GRID1_KEYDOWN "

    ''' <summary>
    ''' The paging keys behave like the toolbar buttons. Up and Down wrap only within the visible
    ''' rows: Up on TopRow moves to BottomRow, and Down on BottomRow moves to row 0 rather than
    ''' TopRow.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then

            Page_Up()

            Exit Sub

        End If

        If e.KeyCode = Keys.PageDown Then

            Page_Down()

            Exit Sub

        End If

        '== Up

        If e.KeyCode = Keys.Up Then

            If Grid1.Row = Grid1.TopRow Then

                Grid1.Row = Grid1.BottomRow

                Exit Sub

            End If

        End If

        '== Down

        If e.KeyCode = Keys.Down Then

            If Grid1.Row = Grid1.BottomRow Then

                Grid1.Row = 0

                Exit Sub

            End If

        End If

    End Sub

#End Region

End Class
#End Region
