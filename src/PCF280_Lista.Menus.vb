' Menu, navigator and toolbar handlers for a purchase document list built on Grid1. Most action
' items do not act at once. They store an action name in mFunction, set mGridActive and give the
' grid a green focus style so the user can pick a row. xDecideWhatToDo then reads that row,
' reopens the record through the pointer kept in the grid, checks permissions and opens the
' matching dialog. Creation, filter, search and sort items instead set shared variables (mDocTp,
' mStockTp, mForFilter, mFindInd, mSeq, mPointer) before a dialog or a Show_Data redraw reads
' them.
Imports System.IO
Imports System.Data.OleDb
Imports System.Math
Imports Apollo.ApolloAPI
Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Carries out the action armed in mFunction on the current grid row. It returns at once unless
    ''' a menu item has set mGridActive and the cursor is on a data row. Values are passed to the
    ''' dialogs it opens only through shared variables, which is why they are filled before any
    ''' dialog is created.
    ''' </summary>
    Private Function xDecideWhatToDo()


        ' Rows below Grid1.Rows.Fixed are header rows. With one fixed row, Row 0 is the header and
        ' goes straight to SaiDaqui, leaving the armed green style in place.
        If mGridActive And Grid1.Row >= Grid1.Rows.Fixed Then

            ' The last grid column holds the record pointer that sx_Go uses below. Columns 2 and 5
            ' hold the supplier code and name.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            mForCode = Grid1.GetData(Grid1.Row, 2)
            mForName = Grid1.GetData(Grid1.Row, 5)
        Else
            GoTo SaiDaqui
        End If


        ' Puts the grid back to its neutral look, undoing the green focus style that the arming
        ' handlers set.
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        Grid1.ShowCursor = False

        ' Becomes True only in branches whose dialog or action may change the data, so that the
        ' list is redrawn afterwards.
        Dim mRefresh As Object = False
        XUSE(fPCFENT, "SHARE")
        ' Both Bof and Eof are true only when the file has no records. The file is closed before
        ' the message, and the function exits without a refresh.
        If sx_Bof() And sx_Eof() Then
            sx_Close()
            MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
            Exit Function
        End If

        ' Moves to the row's record and overwrites mForCode, read from the grid, with F_CLIENT.
        ' The fields are read before sx_Close, so the dialogs below see these values while the
        ' file is closed.
        sx_Go(mPointer1)
        mForCode = sx_GetString("F_CLIENT")
        mNumber = sx_GetString("F_NUMBER")
        mDocTp = sx_GetString("F_TYPE")
        mConta = sx_GetString("F_CONTA")
        mVend = sx_GetString("F_VEND")


        sx_Close()

        ' The dispatch compares exact strings. Each value must match, character for character, the
        ' one set by the menu handlers, or the call ends in the "not defined" branch.
        If mFunction = "Print Doc" Then
            ' For this particular mContrib value, only a master operator (opMaster "S") or the
            ' document's own seller (mVend = mOper) may go on. Everyone else is sent to SaiDaqui.
            If mContrib = "509991777" Then
                If Not (opMaster = "S" Or mVend = mOper) Then
                    mMsg = "Não pode imprimir este documento"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                    GoTo SaiDaqui
                End If
            End If

            ' An opRent of "N" blocks printing for every user, master or not, and this check runs
            ' after the seller rule.
            If opRent = "N" Then
                mMsg = "O seu nível de autorização não lhe imprimir este documento"
                MsgBox(mMsg, MsgBoxStyle.Critical)
                GoTo SaiDaqui
            End If
            ' Format "9" is stored in mFormatoInvoice before printing. Printing leaves mRefresh
            ' False, so the list is not redrawn.
            mFormatoInvoice = "9"
            xPrintDoc(mFormatoInvoice, 1, False, False)

        ElseIf mFunction = "Change Num" Then
            ' Only master operators may renumber. The list is refreshed after the dialog so the
            ' new number shows.
            If opMaster = "S" Then
                Dim fPCF230 As New PCF230_Muda_Número
                fPCF230.ShowDialog()
                mRefresh = True
            Else
                mMsg = "O seu nível de autorização não lhe permite alterar o document numbers"
                MsgBox(mMsg, MsgBoxStyle.Critical)
            End If
        ElseIf mFunction = "Convert" Then
            ' Conversion is allowed only for type "G" documents. For any other type, or for a
            ' non-master user, only a message is shown and no refresh follows.
            If mDocTp = "G" Then
                If opMaster = "S" Then
                    Dim fPCF240 As New PCF240_Converte_Guia_em_Invoice
                    fPCF240.ShowDialog()
                    mRefresh = True
                Else
                    mMsg = "O seu nível de autorização não lhe permite converter Guias em Invoices"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                End If
            Else
                MsgBox("Documento seleccionado tem de ser Shipping Document", MsgBoxStyle.Critical)
            End If

        ElseIf mFunction = "View Header" Then
            ' Viewing the header follows the same seller rule as printing, but it has no opRent
            ' check.
            If mContrib = "509991777" Then
                If Not (opMaster = "S" Or mVend = mOper) Then
                    mMsg = "Não pode visualizar este documento"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                    GoTo SaiDaqui
                End If
            End If
            Dim fPCF212 As New PCF212_FctHdr_Mod
            fPCF212.ShowDialog()
            mRefresh = True
        ElseIf mFunction = "View Items" Then


            ' Viewing the items uses the same seller restriction as viewing the header.
            If mContrib = "509991777" Then
                If Not (opMaster = "S" Or mVend = mOper) Then
                    mMsg = "Não pode visualizar este documento"
                    MsgBox(mMsg, MsgBoxStyle.Critical)
                    GoTo SaiDaqui
                End If
            End If
            Dim fPCF220 As New PCF220_ListItens
            fPCF220.ShowDialog()
            mRefresh = True
        ElseIf mFunction = "Delete" Then
            ' Deletion is limited to master operators. The refresh removes the deleted row from
            ' the grid.
            If opMaster = "S" Then
                Dim fPCF225 As New PCF225_Delete
                fPCF225.ShowDialog()
                mRefresh = True
            Else
                mMsg = "O seu nível de autorização não lhe permite eliminar documentos"
                MsgBox(mMsg, MsgBoxStyle.Critical)
            End If
        ElseIf mFunction = "Recalc" Then
            ' xCalcDocForn recalculates document mNumber and leaves its totals in mTotLiq and
            ' mTotIva, which the message adds together. For example, 1234.5 + 283.94 shows as
            ' "1,518.44 €" when the culture uses comma grouping. Costs are distributed only after
            ' the message is closed.
            xCalcDocForn(mNumber)
            MsgBox("Documento Recalculado" & vbCrLf & "Total with Tax:" _
                   & Format(mTotLiq + mTotIva, "###,###,##0.00") & " €", MsgBoxStyle.Information)
            xDistribuiCustos()
            mRefresh = True
        ElseIf mFunction = "Docs" Then
            ' mCallFrom is set to "N" before the document list dialog opens. This branch never
            ' sets mRefresh.
            mCallFrom = "N"
            Dim fList_Docs As New PCFSYS_List_Documents
            fList_Docs.ShowDialog()

        Else
            ' xLang picks one of the given texts by language, so an unknown action name is
            ' reported in the user's language.
            MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
        End If

        ' Only branches that set mRefresh reach a redraw. Every GoTo SaiDaqui and the empty-file
        ' exit skip it.
        If mRefresh Then Show_Data()
SaiDaqui:

    End Function

    ''' <summary>
    ''' Arms "View Header". Nothing runs here. The action happens later, when xDecideWhatToDo finds
    ''' mGridActive set.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Arms "View Items" in the same way as the header item.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' After the message, End stops the whole application at once instead of only closing this
    ''' form, so later form events and cleanup do not run.
    ''' </summary>
    Private Sub PCFF80_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        MsgBox("Fecha o RobotNet", MsgBoxStyle.Information)
        End

    End Sub

    ''' <summary>
    ''' Attaches a help tooltip to the grid listing the key shortcuts and the right-click menu.
    ''' </summary>
    Public Function xSetTooltips()
        Dim ToolTipText = ("Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf & "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc.")
        ToolTip1.SetToolTip(Grid1, ToolTipText)
    End Function

    ''' <summary>
    ''' Expanding a navigator group resets mPointer and the filter of the matching area to "All",
    ''' and names the next list in m_next_prg. Both order groups reset mEncFilter. A group text not
    ''' listed here leaves m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0

        mLast = "280"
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
            mEncFilter = "All"
            m_next_prg = "PCFF80"
        ElseIf mGrupo = "Payments" Then
            mPGFilter = "All"
            m_next_prg = "PCF780"
        ElseIf mGrupo = "Payables" Then
            mCPFilter = "All"
            m_next_prg = "PCF770"
        End If

    End Sub

    ''' <summary>
    ''' Turns a navigator node title into an mForFilter code, for example "Invoices" becomes "Inv".
    ''' Unmatched titles keep the current filter, yet mPointer is still reset and the grid redrawn.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim mTitulo As Object
        mTitulo = oNode.Text
        mPointer = 0
        If mTitulo = "All" Then
            mForFilter = "All"
        ElseIf mTitulo = "Invoices" Then
            mForFilter = "Inv"
        ElseIf mTitulo = "Shipping Documents" Then
            mForFilter = "GR"
        ElseIf mTitulo = "N/Crédito" Then
            mForFilter = "NC"
        ElseIf mTitulo = "N/Débito" Then
            mForFilter = "ND"
        End If

        Show_Data()

    End Sub

    ''' <summary>
    ''' Each new-document item sets a type and stock flag pair and clears mPointer1 before the
    ''' new-document dialog reads them. This one uses "F" with "S". The grid is redrawn whatever the
    ''' dialog did.
    ''' </summary>
    Private Sub InvoiceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceToolStripMenuItem1.Click
        mDocTp = "F"
        mStockTp = "S"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub

    Private Sub GuiaDeRemessaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeRemessaToolStripMenuItem1.Click
        mDocTp = "G"
        mStockTp = "S"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Type "C" with stock flag "S". The price adjustment item below uses the same type "C" but
    ''' flag "N", so mStockTp alone tells them apart.
    ''' </summary>
    Private Sub DevoluçãoDeMaterialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DevoluçãoDeMaterialToolStripMenuItem.Click
        mDocTp = "C"
        mStockTp = "S"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub

    Private Sub AcertoDePreçosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcertoDePreçosToolStripMenuItem.Click
        mDocTp = "C"
        mStockTp = "N"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub
    ''' <summary>
    ''' Type "D" with stock flag "S".
    ''' </summary>
    Private Sub NotaDeDébitoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotaDeDébitoToolStripMenuItem1.Click
        mDocTp = "D"
        mStockTp = "S"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub
    ''' <summary>
    ''' Type "G" with stock flag "N". The two other "G" items use "S".
    ''' </summary>
    Private Sub RequestDeDevolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RequestDeDevolToolStripMenuItem.Click
        mDocTp = "G"
        mStockTp = "N"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Gives the same "G" and "S" pair as GuiaDeRemessaToolStripMenuItem1, so both items start the
    ''' dialog in the same state.
    ''' </summary>
    Private Sub GuiaDeEntradaDeMaterialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuiaDeEntradaDeMaterialToolStripMenuItem.Click
        mDocTp = "G"
        mStockTp = "S"
        mPointer1 = 0

        Dim fPCF211 As New PCF211_Novo_Documento
        fPCF211.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Arms "View Header" in the same way as MenuItem6.
    ''' </summary>
    Private Sub CabeçalhoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CabeçalhoToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True

    End Sub

    Private Sub DetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True


    End Sub

    ''' <summary>
    ''' Arms "Print Doc". The permission and opRent checks take place in xDecideWhatToDo, not here.
    ''' </summary>
    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Doc"
        mGridActive = True

    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True

    End Sub

    Private Sub MudaNúmeroDeDoocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MudaNúmeroDeDoocumentoToolStripMenuItem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Change Num"
        mGridActive = True

    End Sub

    Private Sub ComverteGuiaEmInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComverteGuiaEmInvoiceToolStripMenuItem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Convert"
        mGridActive = True

    End Sub


    ''' <summary>
    ''' Opens the purchase totals dialog without picking a row, then redraws.
    ''' </summary>
    Private Sub TotalDeComprasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalDeComprasToolStripMenuItem.Click
        Dim fPCF281 As New PCF281_Total_Compras
        fPCF281.ShowDialog()
        Show_Data()

    End Sub

    Private Sub RecalculaDocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecalculaDocumentoToolStripMenuItem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Recalc"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Search by number sets mFindInd and resets the type filter to "All", so the redraw after the
    ''' search covers every document type.
    ''' </summary>
    Private Sub NúmeroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NúmeroToolStripMenuItem.Click
        mFindInd = "Num"

        mForFilter = "All"
        Dim fPCFL84_Pesquisa As New PCFL84_Pesquisa
        fPCFL84_Pesquisa.ShowDialog()
        Show_Data()

    End Sub

    ''' <summary>
    ''' The supplier search uses a different dialog from the number and date searches, which share
    ''' PCFL84_Pesquisa.
    ''' </summary>
    Private Sub SupplierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierToolStripMenuItem.Click
        mFindInd = "For"
        mForFilter = "All"
        Dim fPCFL85_Pesquisa As New PCFL85_Pesquisa_Cliente
        fPCFL85_Pesquisa.ShowDialog()
        Show_Data()

    End Sub

    Private Sub DataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem.Click
        mFindInd = "Date"
        mForFilter = "All"
        Dim fPCFL84_Pesquisa As New PCFL84_Pesquisa
        fPCFL84_Pesquisa.ShowDialog()
        Show_Data()

    End Sub

    ''' <summary>
    ''' mSeq picks the sort order: 2 for number, 3 for supplier and 1 for date. mPointer is reset to
    ''' 0 so the redrawn list starts from its beginning.
    ''' </summary>
    Private Sub NúmeroToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NúmeroToolStripMenuItem1.Click
        mSeq = 2
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub SupplierToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierToolStripMenuItem1.Click
        mSeq = 3
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub DataToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem1.Click
        mSeq = 1
        mPointer = 0
        Show_Data()

    End Sub

    ''' <summary>
    ''' Arms "Docs". That branch opens the document list for the chosen row without a refresh
    ''' afterwards.
    ''' </summary>
    Private Sub ArquivoElectrónicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArquivoElectrónicoToolStripMenuItem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True

    End Sub

End Class
