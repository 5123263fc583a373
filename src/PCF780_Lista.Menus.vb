' Handles the menu commands of a payments list form whose rows are shown in Grid1. Most menu
' handlers only arm a command: they highlight the grid, store the command name in mFunction and
' set mGridActive. xDecideWhatToDo later reads the selected row's record number from the grid's
' last column and acts on it. Printing gathers the payment, supplier and bank data into a
' one-record temporary DBF built by xCriaTempFile, then opens the report dialog. View, Modify and
' Delete open their dialogs, and the current account command finds the supplier record first.
' Navigator, search and sort handlers change shared filter and sequence fields and reload the list
' through Show_Data.
Imports Apollo.ApolloAPI

Partial Public Class PCF780_Lista
    Inherits System.Windows.Forms.Form

    Private Function xDecideWhatToDo()

        ' Acts only when a menu command has armed the grid and the current row is a data row; rows
        ' below Grid1.Rows.Fixed are headers, so Row 0 with one fixed row does nothing.
        If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then


            ' The last grid column holds the record number that sx_Go uses later to position on
            ' the payment; column 1 holds the account type kept in mTipoConta.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mTipoConta = Grid1.GetData(Grid1.Row, 1)

            ' Undoes the highlight style the menu handlers set, so the grid looks idle again once
            ' the command has been taken.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            ' Only Modify and Delete set this flag, so only they reload the grid at the end.
            Dim xUpdTable As Object = False
            ' Comparing the first five characters matches both "Print1" and "Print2".
            If Mid(mFunction, 1, 5) = "Print" Then

                '  ----- Estruturas
                Dim xFor As Object = XUSE(fPCFFOR, "SHARE")
                ' Each table is ordered on its first tag so the seeks below can find a supplier by
                ' account and a bank by its code.
                sx_SetOrder(sx_TagArea("PCFFOR1"))

                Dim xBan As Object = XUSE(fPCFBAN, "SHARE")
                sx_SetOrder(sx_TagArea("PCFBAN1"))

                ' The payment table is opened last, so it is the current area for the empty check
                ' and sx_Go below.
                XUSE(fPCFPAG, "SHARE")
                '  ----- Fim Estruturas
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                sx_Go(mPointer1)

                ' mType and mBank are kept in fields as well as written to the temp record.
                mType = Trim(sx_GetString("R_TYPE"))

                Dim xConta As Object = Trim(sx_GetString("R_ACCOUNT"))
                ' The entry date is read as a string so it can be written back unchanged with
                ' sx_PutDateString.
                Dim xEntry As Object = xx_GetDateString("R_ENTRY_DT")
                Dim xDocum As Object = Trim(sx_GetString("R_DOCUM"))

                mBank = Trim(sx_GetString("R_BANK"))

                Dim xRef As Object = Trim(sx_GetString("R_REF"))


                Dim xVal As Object
                Dim mvaln As Double = sx_GetDouble("R_VALUE")
                ' The amount is stored twice: as a number in VALOR and as formatted text in
                ' XVALOR. mExtenso holds toWords of the same value.
                xVal = Format$(mvaln, "***,***,**0.00")
                mExtenso = toWords(mvaln)

                '  ----- Dados detalhe
                sx_Select(xFor)
                sx_Seek(xConta)
                Dim xNome As Object = Trim(sx_GetString("F_NAME"))
                Dim xAdr1 As Object = Trim(sx_GetString("F_ADDR_1"))
                Dim xAdr2 As Object = Trim(sx_GetString("F_ADDR_2"))
                Dim xCity As Object = Trim(sx_GetString("F_CITY"))
                Dim xPost As Object = Trim(sx_GetString("F_POSTAL"))
                Dim xPTNM As Object = Trim(sx_GetString("F_PTL_NM"))
                Dim xPais As Object = Trim(sx_GetString("F_COUNTRY"))

                sx_Select(xBan)
                sx_Seek(mBank)
                Dim xNameB As Object = Trim(sx_GetString("B_NAME"))
                '  ----- Fim Dados detalhe

                mCliCode = xConta
                ' All three tables are closed before the temp file is created, so no area stays
                ' open on the exits below.
                sx_CloseAll()

                ' A payment without a document number stops here, before any temp file or report
                ' is touched.
                If xDocum = "" Then
                    MsgBox("Sem document number - não pode imprimir", MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                ' The temp name is fixed. xCriaTempFile deletes and recreates it, so each print
                ' starts from an empty file and ends with exactly one row.
                w_file = mTempFolder + "T0000771"
                xCriaTempFile(w_file)

                Dim xRet6 As Object
                xRet6 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

                ' Field names written here must match those defined in xCriaTempFile. LOCAL is
                ' never filled, so it stays blank.
                sx_AppendBlank()
                sx_PutString("TIPO", mType)
                sx_PutString("CONTA", xConta)
                sx_PutDateString("ENTRY_DT", xEntry)
                sx_PutString("DOCUM", xDocum)
                sx_PutString("BANCO", mBank)
                sx_PutString("BANKNM", xNameB)
                sx_PutString("REF", xRef)
                sx_PutString("EXTENSO", mExtenso)
                sx_PutDouble("VALOR", mvaln)
                sx_PutString("XVALOR", xVal)
                sx_PutString("NOME", xNome)
                sx_PutString("ADDR1", xAdr1)
                sx_PutString("ADDR2", xAdr2)
                sx_PutString("CITY", xCity)
                sx_PutString("POSTAL", xPost)
                sx_PutString("PTL_NM", xPTNM)
                sx_PutString("PAIS", xPais)
                ' The row is committed before closing so the report finds it on disk.
                sx_Commit()

                sx_Close()

                ' Clears sub-report, filter and sort settings so values from an earlier report are
                ' not reused by this print.
                mSubFilter = ""
                mSubRep = ""
                mSubRep2 = ""
                mChangeSeq = False
                mSelectedSort = ""
                mRepName = "Pagamento a Supplier"

                ' Print1 uses the CR_PCF770 layouts and Print2 uses the CR_PCF771 ones. In each
                ' case one specific mContrib value picks the alternative "a" layout.
                If mFunction = "Print1" Then
                    If mContrib = "502021535" Then
                        MsgBox("Formato Peltanix")
                        mReport = mPath8 & "CR_PCF770A.rpt"    ' formato diferente do normal
                    Else
                        MsgBox("Formato Geral")
                        mReport = mPath8 & "CR_PCF770.rpt"
                    End If
                Else
                    If mContrib = "502012595" Then
                        mReport = mPath8 & "CR_PCF771a.rpt"
                    Else
                        mReport = mPath8 & "CR_PCF771.rpt"
                    End If
                End If

                ' Shown modally after mReport and mRepName are set.
                Dim CRParam As New CRPrint
                CRParam.ShowDialog()

            ElseIf mFunction = "Modify" Then
                Dim FrmMod As New PCF782_Mod_Pagamento
                FrmMod.ShowDialog()
                xUpdTable = True

            ElseIf mFunction = "Delete" Then
                Dim FrmDel As New PCF783_Delete_Pagamento
                FrmDel.ShowDialog()
                xUpdTable = True

            ElseIf mFunction = "View" Then
                Dim FrmVie As New PCF781_View_Pagamento
                FrmVie.ShowDialog()

            ElseIf mFunction = "CCorr" Then
                ' The account is read from the payment record and that table is closed before the
                ' supplier table is opened.
                XUSE(fPCFPAG, "SHARE")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                sx_Go(mPointer1)
                Dim xConta As Object = Trim(sx_GetString("R_ACCOUNT"))
                sx_Close()

                ' abre o ficheiro de fornecedores
                XUSE(fPCFFOR, "RW")
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                sx_Seek(xConta)
                ' After sx_Seek, Eof means the supplier account was not found.
                If sx_Eof() Then
                    MsgBox("Erro: não encontra fornecedor " & xConta, MsgBoxStyle.Critical)
                    sx_Close()
                    Exit Function
                End If
                ' The supplier's record number and mSeqP = 1 are set before PCFFOR_Conta_Corrente
                ' opens.
                mPointerP2 = sx_RecNo()
                sx_Close()

                mSeqP = 1

                Dim CCorForn As New PCFFOR_Conta_Corrente
                CCorForn.ShowDialog()

            Else
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))

            End If


            ' Reloads the list after dialogs that may have changed or removed the payment.
            If xUpdTable Then Call Show_Data()

        End If

    End Function
    ''' <summary>
    ''' The body is empty, so calling it changes nothing.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)

    End Function

    Public Function xSetTooltips()

        ' Portuguese help text shown when hovering over the grid.
        Dim xTooltip As Object = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbNewLine & "ou então carregue na tecla direita do rato para ver esse menu. " & vbNewLine & "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbNewLine & "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbNewLine & "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        ToolTip1.SetToolTip(Grid1, xTooltip)

    End Function
    ''' <summary>
    ''' Records the expanded group's text, resets mPointer, sets mLast to "780", sets the matching
    ''' list filter to "All" and sets m_next_prg to that group's program code. The four
    ''' supplier-side groups all share mForFilter. A group not listed leaves m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "780"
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

    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        ' Maps the node text to a payment filter code: All, F, L or D. Unknown text keeps the old
        ' filter but still resets mPointer and reloads the list.
        Dim w_select As Object = oNode.Text
        mPointer = 0
        If w_select = "All" Then
            mPGFilter = "All"
        ElseIf w_select = "Suppliers" Then
            mPGFilter = "F"
        ElseIf w_select = "Letras" Then
            mPGFilter = "L"
        ElseIf w_select = "Miscellaneous" Then
            mPGFilter = "D"
        End If
        Show_Data()
    End Sub

    ''' <summary>
    ''' Shows a message and takes no other action; the two add handlers below do the same.
    ''' </summary>
    Private Sub miAddChq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Registo de Pagamento Cheque Not Implemented Yet", MsgBoxStyle.Critical)
        Exit Sub

    End Sub
    Private Sub miAddLet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Registo de Pagamento Letra Not Implemented Yet", MsgBoxStyle.Critical)
        Exit Sub
    End Sub
    Private Sub miAddVisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Registo de Pagamento Visa Not Implemented Yet", MsgBoxStyle.Critical)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Only arms the command; xDecideWhatToDo carries it out on the selected row. The handlers
    ''' below for Modify, Delete, current account, Print2 and Print1 follow the same pattern.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "View"
        mGridActive = True

    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Modify"
        mGridActive = True

    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Delete"
        mGridActive = True

    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        ' Shows only a message; printing goes through MenuItem2 and MenuItem3, which arm "Print2"
        ' and "Print1".
        MsgBox("Print Pagamento a Supplier Not Implemented Yet", MsgBoxStyle.Critical)
        Exit Sub
    End Sub

    Private Sub miCCor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCCor.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "CCorr"
        mGridActive = True
    End Sub

    Private Sub miFindEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindDoc.Click, miFindEnc2.Click
        '  ----- documento
        mFindInd = "Num"
        ' The filter is reset to "All" so search results are not narrowed by an earlier navigator
        ' choice.
        mPGFilter = "All"
        Dim FrmFin As New PCFL84_Pesquisa
        FrmFin.ShowDialog()

        Call Show_Data()

    End Sub
    Private Sub miFindFor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindFor.Click, miFindCli2.Click
        '  ----- cliente
        mFindInd = "For"
        mPGFilter = "All"
        Dim FrmFin As New PCFL85_Pesquisa_Cliente
        FrmFin.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub miFindDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click
        '  ----- data
        mFindInd = "Date"
        mPGFilter = "All"
        Dim FrmFin As New PCFL84_Pesquisa
        FrmFin.ShowDialog()

        Call Show_Data()
    End Sub

    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDoc.Click
        ' mSeq selects the list order: 1 date, 2 document, 3 supplier. mPointer is reset so the
        ' reload starts from the top.
        mSeq = 2
        mPointer = 0
        Call Show_Data()

    End Sub

    Private Sub miSeqDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 1
        mPointer = 0
        Call Show_Data()

    End Sub

    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqFor.Click
        '  --- fornecedor
        mSeq = 3
        mPointer = 0
        Call Show_Data()


    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print2"
        mGridActive = True

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print1"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Rebuilds the print temp table from scratch: it deletes any old .DBF and .CDX, defines the
    ''' fields, then reopens the table exclusively to add an index tag on TIPO.
    ''' System.IO.File.Delete does not throw when the file is simply absent.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)

        'delete file if it already exists
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_fileC As String = w_file & ".CDX"
        System.IO.File.Delete(w_fileC)

        '  ---- create temporary file
        Dim recCount As Integer
        ' Equals the number of sx_CreateField calls below (18).
        recCount = 18
        Dim xRet3 As Object = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, recCount)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CONTA", "C", 8, 0)
        sx_CreateField("ENTRY_DT", "D", 8, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("BANCO", "C", 8, 0)
        sx_CreateField("BANKNM", "C", 40, 0)
        sx_CreateField("REF", "C", 225, 0)
        sx_CreateField("EXTENSO", "C", 150, 0)
        ' Numeric field with width 18 and 2 decimals, holding the unformatted amount.
        sx_CreateField("VALOR", "N", 18, 2)
        sx_CreateField("XVALOR", "C", 20, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("ADDR1", "C", 40, 0)
        sx_CreateField("ADDR2", "C", 40, 0)
        sx_CreateField("CITY", "C", 40, 0)
        sx_CreateField("POSTAL", "C", 12, 0)
        sx_CreateField("PTL_NM", "C", 30, 0)
        sx_CreateField("PAIS", "C", 30, 0)
        sx_CreateField("LOCAL", "C", 30, 0)
        ' Writes the defined structure; it must come after all the sx_CreateField calls.
        sx_CreateExec()
        sx_Close()

        Dim xRet4 As Object = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The index needs the table to be open, which is why it is reopened after sx_CreateExec
        ' and closed again.
        Dim xRet5 As Object = sx_IndexTag(w_fileC, "TmpCdx1", "TIPO")
        sx_Close()
    End Function


End Class
