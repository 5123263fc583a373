' Shows the line items of one supplier document in Grid1 and lets the user step between documents,
' delete a line, copy a product code or open serial-number entry. Get_PcfMov_Items reads the
' header at record mPointer1 from fPCFENT, fills the VAT combo, then reads the matching fPCFMOV
' lines into the grid, putting each line's record number in the last column. The handlers read
' that number back to act on the chosen line. Each table is opened with XUSE, positioned, read and
' closed with sx_Close before the next one is opened.
Imports Apollo.ApolloAPI
Imports System.Windows.Forms.MessageBox
Imports PureComponents.NicePanel
Imports PureComponents.EntrySet
Imports PureComponents.NavigatorV4
Imports Microsoft.Office.Interop
Imports C1.Win.C1FlexGrid
Imports Apollo.Provider
Imports AxPOWERLISTLib
Imports Infragistics.Win.Misc
Imports AxPOWERCOMBOLib

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form


#Region " Controls "

#End Region


    ''' <summary>
    ''' Set after the first load so that the four VAT combo rows are created only once; later
    ''' reloads (next, previous, after a delete) only overwrite their text.
    ''' </summary>
    Private mVatRowsAdded As Boolean

    ''' <summary>
    ''' Copies the header fields into form state and rebuilds the grid from the document's lines.
    ''' Editing is then enabled or disabled by comparing the invoice date with the closing date in
    ''' fPCFCNF. A zero mPointer1 means no document is chosen, and the form is left as it was.
    ''' </summary>
    Private Sub Get_PcfMov_Items()

        'uses fPCFENT

        If mPointer1 = 0 Then Exit Sub

        XUSE(fPCFENT, "SHARE")

        ' sx_Go moves by record number, so the header read here does not depend on the active
        ' index order.
        sx_Go(mPointer1)
        mNumber = sx_GetString("F_NUMBER")
        mForCode = sx_GetString("F_CLIENT")
        mForName = sx_GetString("F_NAME")
        mStatus = sx_GetString("F_STATUS")
        mType = sx_GetString("F_TYPE")
        mStockTp = sx_GetString("F_STOCK_TP")
        mInvDt = xx_GetDateString("F_INV_DT")
        Dim mTotLiq = sx_GetDouble("F_TOTLIQ")
        mMoeda = sx_GetString("F_MOEDA")
        mRound = sx_GetInteger("F_ROUND")
        mCambio = sx_GetDouble("F_CAMBIO")
        mVend = sx_GetString("F_VEND")
        sx_Close()

        '======================================================
        '09-01-2006
        '======================================================

        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4


        Dim i As Object
        'Load the combo with the VAT tax
        Dim nt(3) As String
        ' For "POR" the top rate is 21 when the invoice date is on or after mIva6Changed and
        ' before mIva7Changed, and 23 otherwise; that top rate is also the default shown. "SPA"
        ' and "MAD" default to the third entry. Any other country gets four zeros.
        If mUserCountry = "POR" Then
            If DateValue(mInvDt) >= mIva6Changed And DateValue(mInvDt) < mIva7Changed Then
                nt(0) = CStr(0)
                nt(1) = CStr(6)
                nt(2) = CStr(13)
                nt(3) = CStr(21) ' cerca de 2 anos com iva a 21%

            Else
                nt(0) = CStr(0)
                nt(1) = CStr(6)
                nt(2) = CStr(13)
                nt(3) = CStr(23)

            End If

            sTaxaIva.EditText = nt(3)

        ElseIf mUserCountry = "SPA" Then
            nt(0) = CStr(0)
            nt(1) = CStr(7)
            nt(2) = CStr(16)
            nt(3) = CStr(20)
            sTaxaIva.EditText = nt(2)

        ElseIf mUserCountry = "MAD" Then
            nt(0) = CStr(0)
            nt(1) = CStr(5)
            nt(2) = CStr(13)
            nt(3) = CStr(0)
            sTaxaIva.EditText = nt(2)

        Else
            nt(0) = CStr(0)
            nt(1) = CStr(0)
            nt(2) = CStr(0)
            nt(3) = CStr(0)
            sTaxaIva.EditText = nt(0)

        End If

        ' Rows are added only on the first load; afterwards the same four rows are rewritten, so
        ' the combo keeps exactly four entries across reloads.
        For i = 0 To 3
            If Not mVatRowsAdded Then sTaxaIva.AddRow()
            sTaxaIva.ItemText(i, 0) = nt(i)
        Next
        mVatRowsAdded = True

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++

        mLoadingGrid = True

        ' The caption uses mDocName after xDefineDocName(mType) has run, so the call must come
        ' before it.
        xDefineDocName(mType)
        NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mForName)

        ' Header Row is included in Rows, thus this value never goes to 0
        Grid1.Rows.Count = 1

        ' The grid is read-only and unhighlighted while loading; highlighting is turned on further
        ' down only if rows were added.
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False

        Grid1.ContextMenu = Context220

        Dim mLinValor As Object
        Dim mDesct, mDesct2, mDesct3 As Object
        Dim mDesct4, mDescStr As Object
        Dim X As String
        Dim mCounter As Integer

        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        ' The loop re-checks type "1", supplier and number on every record, so reading stops at
        ' the first line of another document or at end of file.
        sx_Seek("1" & mForCode & mNumber)

        Do While sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
            ' Line value is quantity times unit price before discounts; for example, 3 × 12.50
            ' gives 37.50. The discounts are only shown as text.
            mLinValor = sx_GetDouble("A_QUANT") * sx_GetDouble("A_UNIT")
            mDesct = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")

            mDescStr = ""
            ' Non-zero discounts are joined with "+". Example: 10 and 5 give "10.0+5.0". A zero
            ' first discount with a second of 5 gives "5.0".
            If mDesct <> 0 Then mDescStr = Trim(Format(mDesct, "#0.0"))
            If mDesct2 <> 0 Then mDescStr = mDescStr & IIf(mDescStr = "", "", "+") & Trim(Format(mDesct2, "#0.0"))
            If mDesct3 <> 0 Then mDescStr = mDescStr & IIf(mDescStr = "", "", "+") & Trim(Format(mDesct3, "#0.0"))
            If mDesct4 <> 0 Then mDescStr = mDescStr & IIf(mDescStr = "", "", "+") & Trim(Format(mDesct4, "#0.0"))

            ' The leading tab leaves the fixed first column empty. The record number must stay in
            ' the last column, because the load and xDecideWhatToDo read it from Cols.Count - 1.
            X = vbTab
            X = X & sx_GetString("A_LINHA") & vbTab
            X = X & sx_GetString("A_PRODUCT") & vbTab
            X = X & sx_GetString("A_DESC_1") & vbTab
            X = X & Format(sx_GetDouble("A_QUANT"), "###,##0") & vbTab

            ' With mDec = 5 a unit price of 1.23456 shows as 1.23456; otherwise it shows as 1.23.
            If mDec = 5 Then
                X = X & Format(sx_GetDouble("A_UNIT"), "###,##0.00000") & vbTab
            Else
                X = X & Format(sx_GetDouble("A_UNIT"), "##,###,##0.00") & vbTab
            End If

            X = X & mDescStr & vbTab
            X = X & Format(mLinValor, "###,##0.00") & vbTab
            X = X & sx_RecNo()

            Grid1.AddItem(X)

            sx_Skip(1)
            mCounter = mCounter + 1
        Loop
        sx_Close()

        X = ""
        Grid1.Refresh()
        mLoadingGrid = False

        ' Document totals are recalculated once the grid has been loaded.
        XcalcDocForn(mNumber)

        ' The closing date comes from R_FOR_CLO in the first record of fPCFCNF.
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()
        Dim mClosed As Object
        mClosed = CDate(xx_GetDateString("R_FOR_CLO"))
        sx_Close()

        ' Documents dated before the closing date become read-only: the add button, the context
        ' menu entries 0, 2 and 3, and drag-and-drop are turned off.
        If mInvDt < mClosed Then
            btnAdd.Enabled = False
            Context220.MenuItems(0).Enabled = False '' add item     Since EntrySet does not respect Events here (being the Edit Obj is still true, but it is disabled), Must avoid those actions here
            Context220.MenuItems(2).Enabled = False '' edit item
            Context220.MenuItems(3).Enabled = False '' delete item
            Grid1.AllowDrop = False

        Else
            btnAdd.Enabled = True
            Context220.MenuItems(0).Enabled = True
            Context220.MenuItems(2).Enabled = True
            Context220.MenuItems(3).Enabled = True
            Grid1.AllowDrop = True
        End If

        ' Row 0 is the header, so a count above 1 means at least one item line exists and the grid
        ' gets focus styling.
        If Grid1.Rows.Count > 1 Then
            Grid1.SelectionMode = SelectionModeEnum.Row
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Focus()
            SendKeys.Send("{TAB}")
            Grid1.GetData(1, Grid1.Cols.Count - 1)

        End If

        ' Selecting column 3 and then column 2 leaves the selection on the product code of the top
        ' visible row.
        Grid1.Row = Grid1.TopRow
        Grid1.Select(Grid1.Row, 3)
        Grid1.Select(Grid1.Row, 2)

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        xDecideWhatToDo()

    End Sub

#Region " Navigation "

    ''' <summary>
    ''' When mDocTp is "F", "C" or "D", or a run such as "FC", the supplier invoice is posted. An
    ''' empty mDocTp posts it too, because InStr returns 1 for an empty search string.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ''' Correção das Taxas em função dos descontos no Cabeçalho ''''
        XcalcDocForn(mNumber)
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If InStr("FCD", mDocTp) > 0 Then
            xLançaInvoiceSupplier(mForCode, mNumber)
        End If
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Moves to the next header in the order set by mSeq: 1 uses PCFENT3, 2 uses PCFENT6, 3 uses
    ''' PCFENT2. Any other value keeps whatever order XUSE left active. At end of file it shows a
    ''' message and keeps the current document.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFENT, "SHARE")

        Select Case mSeq
            Case 1 ' Number
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2 ' Name
                sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3 ' Date
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select

        ' sx_Go positions by record number and sx_Skip then steps in the active index order, so
        ' "next" follows number, name or date.
        sx_Go(mPointer1)
        sx_Skip(1)

        If sx_Eof() <> 0 Then
            MsgBox("End of File", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If

        Dim mReg As Object = sx_RecNo()

        mPointer1 = sx_RecNo()

        ' The table is closed before Get_PcfMov_Items, which reopens fPCFENT itself.
        sx_Close()
        Get_PcfMov_Items()
        xLoadPending()

    End Sub

    ''' <summary>
    ''' Same as btnNext but steps backwards; at the beginning of the file the current document stays
    ''' loaded.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFENT, "SHARE")

        Select Case mSeq
            Case 1 ' Number
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2 ' Name
                sx_SetOrder(sx_TagArea("PCFENT6"))
            Case 3 ' Date
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select

        sx_Go(mPointer1)
        sx_Skip(-1)

        If sx_Bof() <> 0 Then
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If

        Dim mReg As Object = sx_RecNo()

        mPointer1 = sx_RecNo()

        sx_Close()
        Get_PcfMov_Items()
        xLoadPending()

    End Sub

#End Region

    ''' <summary>
    ''' Disposes this form first and then shows the header form modally.
    ''' </summary>
    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click

        Me.Dispose()
        Dim Orders As New PCF212_FctHdr_Mod
        Orders.ShowDialog()
    End Sub

    Private Sub PCFL23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' BACK
        If e.KeyCode = Keys.Escape Then Me.Dispose()

    End Sub

#Region "Work With Items In the Grid"


    ''' <summary>
    ''' Acts on the selected line according to mFunction: "Serials", "Delete Item" or "Memorize
    ''' Product Code". It exits when the grid is inactive or the header row is selected, and returns
    ''' no value.
    ''' </summary>
    Function xDecideWhatToDo()
        ' this function uses fPCFMOV mMovRec (current pos 1stqt mNumber)

        If mGridActive = False Or Grid1.Row < Grid1.Rows.Fixed Then Exit Function

        ' The hidden last column holds the fPCFMOV record number of the selected line.
        mMovRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = False
        Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

        ' ------------------------------------------------------
        ' ------------ Se o utilizador quer inserir numeros de serie
        ' ------------------------------------------------------

        If mFunction = "Serials" Then
            Dim Seials As New PCF123_Serial_Numbers
            Seials.ShowDialog()
        End If

        If mFunction = "Delete Item" Then
            If MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then

                ' The fields needed for the later stock and order updates are read before
                ' sx_Delete, because the record is gone afterwards.
                XUSE(fPCFMOV, "RW")
                sx_Go(mMovRec)
                mNumber = sx_GetString("A_NUMBER")
                mType = sx_GetString("A_DOC_TP") ' send to procedure calc encomenda fornecedor, update PRO must have THAT DOC TYPE associated
                Dim mArtigo, mLoc, mMovDate, mCabo As Object
                mArtigo = Trim(sx_GetString("A_PRODUCT"))
                mLoc = sx_GetString("A_LOC")
                mQuant = sx_GetDouble("A_QUANT")
                mMovDate = xx_GetDateString("A_DATE")
                mCabo = sx_GetString("A_CABO")
                mEncNum = sx_GetString("A_ENCNUM")
                mEncLin = sx_GetString("A_ENCLIN")
                sx_Delete()
                sx_Close()

                ' Reverses the line's stock movement using the document type, quantity, location
                ' and date read above.
                xUpdatePro("Del", mArtigo, mType, mQuant, mLoc, mMovDate, 0, "")

                If mCabo = "S" Then ' Stock do Cabo, Tirar da localização
                    MsgBox("Update Stocks no PCFBOB e no PCFCOR Not Implemented Yet")
                End If

                '-----------------------------------------------------------------------------------
                ' 21-05-2003
                ' Retornar feamento da Encomenda
                '-----------------------------------------------------------------------------------
                XUSE(fPCFEIT, "RW")
                ' Finds the order line by order number, order line and product, and lowers its
                ' delivered quantity by the deleted quantity. For example, with 10 ordered and 10
                ' delivered, deleting a line of 4 leaves 6 delivered and status "A".
                sx_SetOrder(sx_TagArea("PCFEIT5"))
                sx_Seek(mEncNum + mEncLin + mArtigo)
                If sx_Eof() = 0 Then
                    Dim mDELIVE As Object
                    mDELIVE = sx_GetDouble("I_Delivered")
                    sx_PutDouble("I_Delivered", mDELIVE - mQuant)
                    ' 13-01-09
                    If sx_GetDouble("I_Delivered") >= sx_GetDouble("I_QUANT") Then
                        sx_PutString("I_STATUS", "C")
                    Else
                        sx_PutString("I_STATUS", "A")
                    End If
                    sx_Commit()
                End If
                sx_Close()

                'deve recalcular os valores da Encomenda cliente
                If Trim(mEncNum) <> "" Then xCalcEncFor(mEncNum)

                ' Totals and cost distribution are recomputed before the grid and pending list are
                ' reloaded, so the list reflects the deletion.
                XcalcDocForn(mNumber)
                xDistribuiCustos()

                Get_PcfMov_Items()
                Call xLoadPending()

            End If

        End If

        ' ------------------------------------------------------
        ' ------------ Se o utilizador extraze um codigo de path para a Memoria
        ' ------------------------------------------------------

        If mFunction = "Memorize Product Code" Then
            XUSE(fPCFMOV, "SHARE")
            sx_Go(mMovRec)
            Dim mString As String
            mString = sx_GetString("A_PRODUCT")
            sx_Close()

            ' Copies the untrimmed product code of the selected line to the clipboard.
            Clipboard.SetDataObject(mString)
        End If

    End Function


#End Region

End Class
