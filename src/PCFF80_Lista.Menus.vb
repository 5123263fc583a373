' Lists supplier orders on a form whose menu items first choose an action and then wait for the
' user to pick a row. Each action handler stores the action name in mFunction, sets mGridActive
' and marks the grid with a green, solid focus so the user can see a row is expected.
' xDecideWhatToDo then reads the record number of the chosen row, restores the normal grid look
' and runs that action. Sort, filter and find handlers change mSeq, mEncFilter or mPointer and
' reload through Show_Data. Navigator handlers set the filter and program code for moving to other
' list screens.
Imports Apollo.ApolloAPI

Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    Private Function xDecideWhatToDo()

        ' Runs only after an action was armed and when the current row is a data row below the
        ' fixed header rows. VB's And evaluates both sides.
        If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then
            ' The last grid column holds the table record number, which sx_Go later uses to
            ' position on the order header.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            ' Undoes the armed look set by the menu handlers, so the grid shows no selection until
            ' another action is chosen.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never

            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            ' Set to True by branches that may change orders, so Show_Data reloads the list at the
            ' end. Docs and Print leave it False.
            Dim mUpdate As Object = False

            ' Comparing the first five characters matches all three print actions: "Print Por",
            ' "Print Spa" and "Print Eng".
            If Mid$(mFunction, 1, 5) = "Print" Then
                XUSE(fPCFENC, "SHARE")
                ' Both Bof and Eof true means the header table has no records. The table is closed
                ' before leaving so it is not left open.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                sx_Go(mPointer1)

                mCliCode = sx_GetString("E_SUPPLIER")
                ' Trimmed because the number is used as a seek key and inside the report filter
                ' string.
                mNumber = Trim(sx_GetString("E_NUMBER"))
                sx_Close()

                xCalcEncFor(mNumber)
                xCriaEncForHeader()

                XUSE(fPCFEIT, "RW")
                ' Index tag PCFEIT5 keeps an order's items together, so after the seek the loop
                ' only walks forward while I_NUMBER still equals the order number.
                sx_SetOrder(sx_TagArea("PCFEIT5"))
                sx_SetDeleted(-1)
                sx_Seek(mNumber)
                Do While sx_Eof() = 0 And sx_GetString("I_NUMBER") = mNumber
                    ' Each item record is locked before its I_MAP field is written.
                    sx_Rlock(sx_RecNo)

                    ' Every item of the order is re-flagged on each print: "F" when mContrib
                    ' equals this one value, otherwise "I".
                    If Trim(mContrib) = "502884347" Then
                        sx_PutString("I_MAP", "F")
                    Else
                        sx_PutString("I_MAP", "I")
                    End If
                    sx_Skip(1)
                Loop
                sx_Close()

                ' Picks the report file under mPath8 and its title from the language suffix of the
                ' action. Any other print name keeps the previous mReport and mRepName.
                If mFunction = "Print Por" Then
                    mReport = mPath8 + "CR_PCFF70.rpt"
                    mRepName = "ENCª A FORNECEDOR"
                ElseIf mFunction = "Print Spa" Then
                    mReport = mPath8 + "CR_PCFF70_Spa.rpt"
                    mRepName = "Request A PROVEEDOR"
                ElseIf mFunction = "Print Eng" Then
                    mReport = mPath8 + "CR_PCFF70_Eng.rpt"
                    mRepName = "SUPPLIER ORDER:"
                End If

                mPrtFilter = ""
                ' Limits the subreport to this order's items. For order number 1234 the filter
                ' becomes {PCFEIT.I_NUMBER}='1234'. mPrtFilter is emptied, so the main report gets
                ' no filter here.
                mSubFilter = "{PCFEIT.I_NUMBER}" + "=" + "'" + mNumber + "'"
                mSubRep = "SubReport1"
                mChangeSeq = False

                ' The value 1 is the OK result of MsgBox. Cancel skips printing, but the item
                ' flags above are already written.
                rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, "RobotNet")
                If rc = 1 Then
                    Dim frm2 As New CRPrint
                    frm2.ShowDialog()
                End If

            ElseIf mFunction = "Change Supplier" Then
                Dim frm2 As New PCFF26_Muda_Supplier
                frm2.ShowDialog()
                mUpdate = True

            ElseIf mFunction = "Recalc" Then
                XUSE(fPCFENC, "SHARE")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                ' Same lookup as the print branch, but only recalculation runs. The message shows
                ' the trimmed order number.
                sx_Go(mPointer1)

                mCliCode = sx_GetString("E_SUPPLIER")
                mNumber = Trim(sx_GetString("E_NUMBER"))
                sx_Close()

                xCalcEncFor(mNumber)

                MsgBox("Encomenda " + mNumber + " recalculada")
                mUpdate = True

            ElseIf mFunction = "Docs" Then
                ' Sets mCallFrom to "E" before the documents list opens.
                mCallFrom = "E"
                Dim frm2 As New PCFSYS_List_Documents
                frm2.ShowDialog()

            ElseIf mFunction = "View Header" Then
                Dim frm2 As New PCFF22_EncHdr_Mod
                frm2.ShowDialog()
                mUpdate = True

            ElseIf mFunction = "View Items" Then
                Dim frm2 As New PCFF23_ListItems
                frm2.ShowDialog()
                mUpdate = True

            ElseIf mFunction = "Delete" Then
                Dim frm2 As New PCFF27_Elimina_Encomenda
                frm2.ShowDialog()
                mUpdate = True

            Else
                ' Any action name without a branch, for example one set by a handler not listed
                ' here, only produces this message.
                MsgBox(mFunction + xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            ' mUpdate is an Object holding a Boolean, so this test uses its Boolean value.
            If mUpdate Then
                Show_Data()
            End If

        End If

    End Function

    ''' <summary>
    ''' Arms "View Header" exactly as miHeader does. Either menu item leads to the same path in
    ''' xDecideWhatToDo.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True
    End Sub

    Public Function set_prompts(ByVal mLang As String)
    End Function

    ''' <summary>
    ''' End terminates the whole application after the message, so closing this form ends the
    ''' program.
    ''' </summary>
    Private Sub PCFF80_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MsgBox("Fecha o RobotNet", MsgBoxStyle.Information)
        End
    End Sub

    Function xSetTooltips()
        Dim mTxt As String
        ' Chr(13)+Chr(10) breaks the tooltip text into separate lines.
        mTxt = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" + Chr(13) + Chr(10) + _
               "ou então carregue na tecla direita do rato para ver esse menu. " + Chr(13) + Chr(10) + _
               "Opcionalmente pode usar uma das teclas correspondentes às opções" + Chr(13) + Chr(10) + _
               "a que já está habituado em versões anteriores do programa: F5, F6, F7" + Chr(13) + Chr(10) + _
               "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        ToolTip1.SetToolTip(Grid1, mTxt)

    End Function

    ''' <summary>
    ''' Expanding a navigator group resets the list position and sets mLast to "F80". It also sets
    ''' that area's filter to "All" and its program code in m_next_prg. Purchases, Supplier Orders,
    ''' Payments and Payables all reset the same mForFilter. Group text that matches no branch
    ''' leaves m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "F80"
        If mGrupo = "Invoicing" Then
            mInvFilter = "All"
            m_next_prg = "PCF180"

        ElseIf mGrupo = "Client Orders" Then
            mEncFilter = "All"
            m_next_prg = "PCFL80"

        ElseIf mGrupo = "Quotations" Then
            mOrcFilter = "All"
            m_next_prg = "PCFK80"

        ElseIf mGrupo = "Received" Then
            mRecFilter = "All"
            m_next_prg = "PCF580"

        ElseIf mGrupo = "Receivables" Then
            mCRFilter = "All"
            m_next_prg = "PCF590"

        ElseIf mGrupo = "Purchases" Then
            mForFilter = "All"
            m_next_prg = "PCF280"

        ElseIf mGrupo = "Supplier Orders" Then
            mForFilter = "All"
            m_next_prg = "PCFF80"

        ElseIf mGrupo = "Payments" Then
            mForFilter = "All"
            m_next_prg = "PCF780"

        ElseIf mGrupo = "Payables" Then
            mForFilter = "All"
            m_next_prg = "PCF770"

        End If
    End Sub

    ''' <summary>
    ''' Node text picks the order filter. Unmatched text keeps the current filter, but the list is
    ''' still reloaded from the top.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        Dim mTexto
        mTexto = oNode.Text
        mPointer = 0
        If mTexto = "All" Then
            mEncFilter = "All"

        ElseIf mTexto = "Pending" Then
            mEncFilter = "Pend"

        ElseIf mTexto = "Completas" Then
            mEncFilter = "Closed"

        End If

        Show_Data()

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

    Private Sub miDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub miMudaNum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMudaNum.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Change Supplier"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Each sort handler stores a sort code in mSeq (2, 1 or 3), clears mPointer and reloads the
    ''' list.
    ''' </summary>
    Private Sub miSeqNum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqNum.Click
        mSeq = 2
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqDatF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 1
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSeqFor.Click
        mSeq = 3
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miPrintPor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintPor.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Por"
        mGridActive = True
    End Sub

    Private Sub miPrintSpa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintSpa.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Spa"
        mGridActive = True
    End Sub

    Private Sub miPrintEng_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintEng.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Eng"
        mGridActive = True
    End Sub

    Private Sub miGera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miGera.Click
        ' Only these two mContrib values may generate orders. Afterwards the list reloads from the
        ' top.
        If Trim(mContrib) = "502884347" Or Trim(mContrib) = "502012595" Then
            Dim frm2 As New PCFF50_Gera_Encomenda
            frm2.ShowDialog()

            mPointer = 0
            Show_Data()
        Else
            MsgBox("Opção disponível apenas para clientes específicos", MsgBoxStyle.Exclamation, mSystemName)

        End If

    End Sub

    Private Sub miAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAdd.Click
        ' Opens the new-order form modally. This handler does not reload the list afterwards.
        Dim frm2 As New PCFF11_Nova_Encomenda
        frm2.ShowDialog()

    End Sub

    Private Sub miRecalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miRecalc.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Recalc"
        mGridActive = True
    End Sub

    Private Sub miArquivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miArquivo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
    End Sub

    Private Sub miFindEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindEnc2.Click, miFindNum.Click
        ' Find handlers record which key to search in mFindInd and set mEncFilter to "All". They
        ' open the search panel with either the text box or the date box.
        mFindInd = "Num"
        mEncFilter = "All"
        NicePanel1.HeaderText = "Encontra Encomenda"
        sChave.Visible = True
        sDate.Visible = False

        NicePanel1.Visible = True
        sChave.Focus()
    End Sub

    Private Sub miFindFor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindCli2.Click, miFindFor.Click
        mFindInd = "For"
        mEncFilter = "All"
        NicePanel1.HeaderText = "Encontra Supplier"
        sChave.Visible = True
        sDate.Visible = False

        NicePanel1.Visible = True
        sChave.Focus()
    End Sub

    Private Sub miFindDatF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindDate2.Click, miFindDate.Click
        mFindInd = "Date"
        mEncFilter = "All"
        NicePanel1.HeaderText = "Encontra Data"
        sChave.Visible = False
        sDate.Visible = True
        ' The date box starts at today's date.
        sDate.Text = Today

        NicePanel1.Visible = True
        sDate.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel1.Visible = False
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Opened in shared mode. Each search key uses its own index tag and mSeq value before
        ' seeking.
        XUSE(fPCFENC, "SHARE")
        If mFindInd = "Num" Then

            sx_SetOrder(sx_TagArea("PCFENC1"))
            mSeq = 1
            sx_Seek(Trim(sChave.Text))
        ElseIf mFindInd = "For" Then
            sx_SetOrder(sx_TagArea("PCFENC3"))
            mSeq = 3
            sx_Seek(Trim(sChave.Text))

        ElseIf mFindInd = "Date" Then
            sx_SetOrder(sx_TagArea("PCFENC2"))
            mSeq = 2
            ' DTOS turns the entered date into the string form used as the key of tag PCFENC2.
            sx_Seek(Trim(DTOS(sDate.Text)))
        End If

        ' Eof after the seek is treated as not found. The table is closed and the panel stays open
        ' for another try.
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("does not exist", "Not Found", "No existe", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The record number that was found goes into mPointer before closing, so Show_Data can
        ' start the list at that order.
        mPointer = sx_RecNo()
        sx_Close()

        NicePanel1.Visible = False
        Show_Data()

    End Sub


End Class
