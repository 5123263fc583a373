' Builds and edits the lines of an order. A product list (Grid2) is filled from the product table,
' and a product dragged from it onto the order grid (Grid1) becomes a new order line. Both grids
' keep each row's table record number, so later code can return to that row's record with sx_Go.
' Every table access follows the same order: XUSE opens the table, then the code seeks or goes to
' a record, reads or writes it, and closes it. Shared form fields such as mFunction, mFilter,
' mRecNo and mAlreadyAsked carry state between the event handlers.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports Microsoft.VisualBasic.Interaction
Imports Microsoft.VisualBasic.Strings
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Imports PureComponents.EntrySet


Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts on the current order-grid row according to the mode in mFunction. It only runs when the
    ''' grid is active and the cursor is below the fixed header rows. The row's record number is
    ''' read from the last grid column, so every grid load must keep it there.
    ''' </summary>
    Public Function xDecideWhatToDo()
        If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then
            '++++++++++++++++++++++++++++++++++++++
            mIclRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            '++++++++++++++++++++++++++++++++++++++
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            ' Modify reloads the lines after its dialog closes so that edits appear. View leaves
            ' the grid as it is.
            If mFunction = "Modify Item" Then
                Dim mForm As New PCFL25_Modify : mForm.ShowDialog()
                Get_PcfIcl_Items()
            End If
            If mFunction = "View Item" Then
                Dim mForm As New PCFL25_Modify : mForm.ShowDialog()
            End If
            ' I_NUMBER is read before sx_Delete, because afterwards the record is gone. That order
            ' number is needed to recalculate the order with xCalcEncCli before the grid is
            ' reloaded.
            If mFunction = "Delete Item" Then
                If MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                    XUSE(fPCFICL, "RW")
                    sx_Go(mIclRec)
                    mNumber = sx_GetString("I_NUMBER")
                    sx_Delete()
                    sx_Close()
                    xCalcEncCli(mNumber)
                    Get_PcfIcl_Items()
                End If
            End If
            ' Puts the line's product code on the clipboard. The table is opened in SHARE mode
            ' because it is only read here.
            If mFunction = "Memorize Product Code" Then
                XUSE(fPCFICL, "SHARE")
                sx_Go(mIclRec)
                Dim W_PRODUCT As String = sx_GetString("I_PRODUCT") : sx_Close()
                Clipboard.SetDataObject(W_PRODUCT)
            End If
        End If
    End Function

    ''' <summary>
    ''' Key values 118, 117 and 116 are the Windows key codes for F7, F6 and F5, and each opens a
    ''' lookup form modally. All other keys are ignored.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyValue = 118 Then
            Dim mForm As New PCFPRO_Lista
            mForm.ShowDialog()

        ElseIf e.KeyValue = 117 Then
            Dim mForm As New PCFFOR
            mForm.ShowDialog()

        ElseIf e.KeyValue = 116 Then
            Dim mForm As New PCFCLI
            mForm.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Sets the Portuguese tooltips. The grid's tooltip lists the letter shortcuts for the grid
    ''' menu.
    ''' </summary>
    Public Function xSetTooltips()
        Dim mTit1 As String = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
        "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
        "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
        "disponíveis: V=Visualiza, A= Adiciona, M=Modifica, E=Elimina," & vbCrLf & _
        "O=Copy Orçamento, T=Totais, Z=Memoriza, N=Novo Produto"
        Dim mTit2 As String = "Visualiza a encomenda anterior"
        Dim mTit3 As String = "Visualiza a encomenda seguinte"
        Dim mTit4 As String = "Adiciona um novo item"
        Dim mTit5 As String = "Visualiza o cabeçalho da encomenda"
        Dim mTit6 As String = "Print a encomenda"
        Dim mTit7 As String = "Sai deste ecrã"
        ToolTip1.SetToolTip(Grid1, mTit1) : ToolTip1.SetToolTip(btnPrev, mTit2)
        ToolTip1.SetToolTip(btnNext, mTit3) : ToolTip1.SetToolTip(btnAdd, mTit4)
        ToolTip1.SetToolTip(btnHeader, mTit5) : ToolTip1.SetToolTip(btnPrint, mTit6)
        ToolTip1.SetToolTip(btnReturn, mTit7)
    End Function

    ''' <summary>
    ''' Fills Grid2 with every product whose key field starts with the text typed in sProduct.
    ''' mFilter chooses the index and the matching field: "Fam" uses P_PRODUCT, "Gen" uses P_REF_GEN
    ''' and "Nom" uses P_NAME. An empty entry stops with a prompt before the table is opened.
    ''' </summary>
    Public Function xOpenProd()
        If Trim(sProduct.Text) = "" Then
            MsgBox("Please, indique a Família do Produto", MsgBoxStyle.Exclamation) : sProduct.Focus() : Exit Function
        End If
        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")
        ' If mFilter holds none of the three values, no order is set and the seek runs on whatever
        ' order the table already has.
        Select Case mFilter
            Case "Fam" : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen" : sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom" : sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        ' sx_Eof reports end of file as -1, which means the seek found no record at or after the
        ' key.
        If sx_Eof() = -1 Then
            sx_Close() : MsgBox("does not existm produtos para essa família", MsgBoxStyle.Information) : Exit Function
        End If
        ' Only the first mLen characters are compared. For the entry "AB", mLen is 2, so a
        ' P_PRODUCT of "ABC123" gives "AB" and matches. The walk stops at the first record whose
        ' prefix differs, which relies on the index keeping matches next to each other.
        Dim mLen = Len(Trim(sProduct.Text))
        Select Case mFilter
            Case "Fam" : mControlField = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case "Gen" : mControlField = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case "Nom" : mControlField = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select
        While mControlField = Trim(sProduct.Text) And Not sx_Eof()
            Dim dr1 As DataRow = Nothing : dr1 = DT1.NewRow
            Dim W_PRODUCT = sx_GetString("P_PRODUCT") : Dim W_NAME = sx_GetString("P_NAME") : Dim W_VEN1E = sx_GetDouble("P_VEN1E")

            dr1.Item("Product") = sx_GetString("P_PRODUCT")
            dr1.Item("Name") = sx_GetString("P_NAME")
            ' Stock is the opening stock plus the quantity field. For example, P_STK_INI 10 and
            ' P_STK_QUA -3 show 7.
            dr1.Item("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            dr1.Item("Price1") = sx_GetDouble("P_VEN1E")
            dr1.Item("Price2") = sx_GetDouble("P_VEN2E")
            dr1.Item("Price3") = sx_GetDouble("P_VEN3E")
            dr1.Item("Price4") = sx_GetDouble("P_VEN4E")
            dr1.Item("Price5") = sx_GetDouble("P_VEN5E")
            dr1.Item("Price6") = sx_GetDouble("P_VEN6E")
            ' The record number is stored so a later drag can return to this product with sx_Go.
            dr1.Item("Recno") = sx_RecNo()
            DT1.Rows.Add(dr1) : sx_Skip(1)
            ' mControlField is refreshed only while records remain, so reading past the end of
            ' file is avoided.
            If sx_Eof() <> -1 Then
                Select Case mFilter
                    Case "Fam" : mControlField = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                    Case "Gen" : mControlField = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                    Case "Nom" : mControlField = Mid(sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If
        End While : sx_Close()
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid2.Focus()
        ' The first product is made active and selected, so a drag can start without a click
        ' first.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If
    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.SingleAutoDrag
    End Sub

    ''' <summary>
    ''' DoDragDrop in Windows Forms does not return until the drop has finished, so the mRecNo
    ''' assignment after it runs too late for Grid1_DragDrop. That is why Grid1_DragOver also sets
    ''' mRecNo.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)
        Dim x = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(x).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' Adds the dropped product as a new line of the order that mPointer1 points to. It first reads
    ''' the product's price, cost and VAT, then asks for confirmation, then copies the header fields
    ''' into the line.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        Dim mTotal
        XUSE(fPCFPRO, "SHARE") : sx_Go(mRecNo)
        Dim W_PRODUCT = sx_GetString("P_PRODUCT") : Dim W_NAME = sx_GetString("P_NAME")
        mUnit = sx_GetDouble("P_VEN1E") : mCusto = sx_GetDouble("P_EPMC") : Dim W_IVATP = sx_GetString("P_IVA_TP")
        mTaxaIva = sx_GetDouble("P_IVA") : sx_Close()
        If MsgBox("Adiciona " & Trim(W_PRODUCT) & " " & Trim(W_NAME) & " à Encomenda?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFECL, "SHARE") : sx_Go(mPointer1)
        mNumber = sx_GetString("E_NUMBER")
        mCliCode = sx_GetString("E_CLIENT")
        mCliName = sx_GetString("E_NAME")
        mStatus = sx_GetString("E_STATUS")
        Dim W_TOTAL = sx_GetDouble("E_TOTAL")
        mMoeda = sx_GetString("E_MOEDA")
        mVend = sx_GetDouble("E_VEND")
        Dim W_DATE = xx_GetDateString("E_DATE")
        Dim W_PREVISTA = xx_GetDateString("E_PREVISTA")
        Dim W_PRAZO = sx_GetDouble("E_PRAZO")
        Dim W_ENCNUM = sx_GetString("E_ENCNUM")
        sx_Close()

        ' The credit check runs at most once for each authorised session. After the password form
        ' authorises an excess, mAlreadyAsked skips the check on later drops. The check is also
        ' skipped when warnings are off or the client is "99999999".
        If mAlreadyAsked = False Then
            If mWarnings = "S" And mCliCode <> "99999999" Then
                Dim W_MontaEncs = xBalance(mCliCode)
                mTotal = xEncOpen(mNumber, mCliCode)
                xCalcEncCli(mNumber)
                ' The balance is the sum of the three computed totals, rounded to 2 decimals. If
                ' the password form leaves mAutorizado False, the drop ends without writing
                ' anything.
                mBalTotal = Round(W_MontaEncs + mTotComIva + mTotal, 2)

                If Trim(mContrib) = "502884347" Then
                    If mPlafInt = 0 Then
                        ' For this taxpayer number with no extra plafond, the limit is the plafond
                        ' raised by mPerc percent. A plafond of 1000 gives a limit of 1000 * 1.15
                        ' = 1150, so a balance of 1200 asks for the password.
                        Dim mPerc = 15 : Dim W As Double = (mPerc + 100) / 100
                        mLimite = mPlafond * W
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal : mVal2 = mLimite
                            mMsg = "Exceeded o Credit Limit standard em mais de " & mPerc & "%"
                            mAutorizado = False
                            Dim mForm As New PCFSYS_Pede_Password : mForm.ShowDialog()
                            If mAutorizado = False Then Exit Sub
                            mAlreadyAsked = True
                        End If

                    Else
                        ' When an extra plafond exists, it is added to the standard plafond, and
                        ' no percentage margin applies.
                        mLimite = mPlafond + mPlafInt
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal : mVal2 = mLimite
                            mMsg = "Exceeded o Credit Limit standard mais o Extra Plafond"
                            mAutorizado = False
                            Dim mForm As New PCFSYS_Pede_Password : mForm.ShowDialog()
                            If mAutorizado = False Then Exit Sub
                            mAlreadyAsked = True
                        End If
                    End If

                Else
                    If mPlafInt = 0 Then
                        mLimite = mPlafond
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal : mVal2 = mLimite
                            mMsg = "Exceeded o Credit Limit standard"
                            mAutorizado = False
                            Dim mForm As New PCFSYS_Pede_Password : mForm.ShowDialog()
                            If mAutorizado = False Then Exit Sub
                            mAlreadyAsked = True
                        End If

                    Else
                        mLimite = mPlafond + mPlafInt
                        If mBalTotal > mLimite Then
                            mVal1 = mBalTotal : mVal2 = mLimite
                            mMsg = "Exceeded o Credit Limit standard mais o Extra Plafond"
                            mAutorizado = False
                            Dim mForm As New PCFSYS_Pede_Password : mForm.ShowDialog()
                            If mAutorizado = False Then Exit Sub
                            mAlreadyAsked = True
                        End If
                    End If
                End If
            End If
        End If

        '++++++++++++++++++++++++++++++++++++++++++++++
        Dim mLinha As String = Space(3) : XUse(fPCFICL, "SHARE") : sx_SetOrder(sx_TagArea("PCFICL1"))
        ' Finds the highest usable line number by walking the order's lines in index order. Blank
        ' and "999" lines are skipped, and the last remaining value seen wins.
        sx_Seek(mNumber)
        While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then mLinha = sx_GetString("I_LINHA")
            sx_Skip(1)
        End While : sx_Close()
        If Trim(mLinha) = "" Then
            mLinha = "002"
        Else
            ' Str puts a leading space before positive numbers. Adding 1002 and keeping characters
            ' 3 to 5 gives the three-digit number two steps higher. For "005": Val is 5, 5 + 1002
            ' = 1007, Str gives " 1007", and Mid gives "007". An order without lines starts at
            ' "002".
            mLinha = Str(Val(mLinha) + 1002) : mLinha = Mid(mLinha, 3, 3)
        End If
        '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        If mUnit = 0 Then
            ' The input form is shown before the write, so any value it places in mUnit reaches
            ' I_UNIT.
            Dim mForm As New PCFK26_Inputbox : mForm.ShowDialog()
        End If
        '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        XUSE(fPCFICL, "RW")
        ' The new blank record is locked by its own record number until sx_Commit, then unlocked
        ' and closed. The table is opened as "RW" because it is written.
        sx_AppendBlank() : sx_Rlock(sx_RecNo())
        sx_PutString("I_NUMBER", mNumber)
        sx_PutString("I_CLIENT", mCliCode)
        sx_PutString("I_PRODUCT", W_PRODUCT)
        sx_PutString("I_DESC_1", W_NAME)
        sx_PutString("I_LINHA", mLinha)
        sx_PutDouble("I_PRAZOENT", 0)
        ' A new line always starts with quantity 1, no discounts, exchange rate 1, status "A" and
        ' rounding 2. Dates, term and order reference come from the header.
        sx_PutDouble("I_QUANT", 1)
        sx_PutDouble("I_UNIT", mUnit)
        sx_PutDouble("I_DESCT", 0)
        sx_PutDouble("I_DESCT2", 0)
        sx_PutDouble("I_DESCT3", 0)
        sx_PutDouble("I_DESCT4", 0)
        sx_PutDouble("I_IVA", mTaxaIva)
        sx_PutString("I_IVA_TP", W_IVATP)
        sx_PutDouble("I_CUSTO", mCusto)
        sx_PutString("I_VEND", mVend)
        sx_PutString("I_MOEDA", mMoeda)
        sx_PutDouble("I_CAMBIO", 1)
        sx_PutString("I_TAXA", "C")
        sx_PutInteger("I_ROUND", 2)
        sx_PutDateString("I_DATE", W_DATE)
        sx_PutString("I_STATUS", "A")
        sx_PutDateString("I_PREVISTA", W_PREVISTA)
        sx_PutDouble("I_PRAZO", W_PRAZO)
        sx_PutString("I_ENCNUM", W_ENCNUM)
        sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()
        '+++++++++++++++++++++++++++++++++++++++++
        Get_PcfIcl_Items()
        '+++++++++++++++++++++++++++++++++++++++++
    End Sub

    ''' <summary>
    ''' Allows a copy drop and refreshes mRecNo from Grid2's active row on each drag movement. This
    ''' is how the drop handler gets the right record before DoDragDrop returns.
    ''' </summary>
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        e.Effect = DragDropEffects.Copy
        Dim x = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(x).Cells("Recno").Text
    End Sub

    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' The filter is saved to the shared field before the list is loaded, because xOpenProd
        ' chooses its index from mFilter.
        mFilter = "Fam" : xOpenProd(mFilter)
    End Sub

    Private Sub btnNom_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom" : xOpenProd(mFilter)
    End Sub

    Private Sub btnGen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen" : xOpenProd(mFilter)
    End Sub

    Private Sub miCopyEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopyEnc.Click
        ' mFunction is the same shared mode field that xDecideWhatToDo tests. It is set before the
        ' copy dialog opens.
        mFunction = "Enc"
        Dim mForm As New PCFL28_Copy : mForm.ShowDialog()
    End Sub

    Private Sub miCopyOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopyOrc.Click
        mFunction = "Orç"
        Dim mForm As New PCFL28_Copy : mForm.ShowDialog()
    End Sub

    Private Sub Grid1_AfterRowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange
        ' Skipped while mLoadingGrid is set, so reloading the grid does not open details for each
        ' row as it passes. The last column holds the line's record number.
        If Grid1.Rows.Count > 1 And mLoadingGrid = False Then
            Dim W_Rec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            xShowDetails(W_Rec)
        End If
    End Sub

End Class
