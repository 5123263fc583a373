' Menu and navigator handlers for the receipts list form, which keep their choices in shared
' RobotNet module state (group, filters, sort sequence, list pointer, pending function) and call
' Show_Data to refresh. Expanding a navigator group sets the next program code and resets that
' area's filter. Clicking a node sets the receipt filter, and the sort items set mSeq. The View,
' Modify, Delete, PrintRec and CCorr items only restyle the grid focus and set mFunction and
' mGridActive. The search items set mFindInd, show a modal search form and refresh after it
' closes.
Imports ElteVan.RobotNet
Imports ElteVan.RobotNet2
Imports Infragistics.Win.UltraWinGrid
Imports ElteVan.Fenix

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Group text is compared case-sensitively; an unmatched group still updates mGrupo, mPointer
    ''' and mLast but leaves the filters and m_next_prg as they were.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        RobotNet.mGrupo = oGroup.Text
        RobotNet.mPointer = 0
        RobotNet.mLast = "580"
        If RobotNet.mGrupo = "Invoicing" Then
            RobotNet.mInvFilter = "All"
            RobotNet.m_next_prg = "PCF180"
        ElseIf RobotNet.mGrupo = "Client Orders" Then
            RobotNet.mEncFilter = "All"
            RobotNet.m_next_prg = "PCFL80"
        ElseIf RobotNet.mGrupo = "Quotations" Then
            RobotNet.mOrcFilter = "All"
            RobotNet.m_next_prg = "PCFK80"
        ElseIf RobotNet.mGrupo = "Received" Then
            RobotNet.mRecFilter = "All"
            RobotNet.m_next_prg = "PCF580"
        ElseIf RobotNet.mGrupo = "Receivables" Then
            RobotNet.mCRFilter = "All"
            RobotNet.m_next_prg = "PCF590"
        ElseIf RobotNet.mGrupo = "Purchases" Then
            RobotNet.mForFilter = "All"
            RobotNet.m_next_prg = "PCF280"
        ElseIf RobotNet.mGrupo = "Supplier Orders" Then
            RobotNet.mForFilter = "All"
            RobotNet.m_next_prg = "PCFF80"
        ElseIf RobotNet.mGrupo = "Payments" Then
            RobotNet.mForFilter = "All"
            RobotNet.m_next_prg = "PCF780"
        ElseIf RobotNet.mGrupo = "Payables" Then
            RobotNet.mForFilter = "All"
            RobotNet.m_next_prg = "PCF770"
        End If
    End Sub

    ''' <summary>
    ''' The pointer is reset before filtering so the refreshed list starts at the top.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        RobotNet.mPointer = 0
        ' Node text maps to a short filter code, e.g. "Postdated" gives "Pre". Unmatched text
        ' keeps the old filter but still refreshes.
        Select Case oNode.Text
            Case "All"
                RobotNet.mRecFilter = "All"

            Case "Cheques"
                RobotNet.mRecFilter = "Che"

            Case "Postdated"
                RobotNet.mRecFilter = "Pre"

            Case "Letras"
                RobotNet.mRecFilter = "Let"

            Case "Credit Notes"
                RobotNet.mRecFilter = "Cre"

            Case "Temp Receipts"
                RobotNet.mRecFilter = "RProv"

        End Select
        Show_Data()
    End Sub

    Private Sub PCF580_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated runs each time the form regains focus, so keyboard input returns to the grid.
        Grid1.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel1.Visible = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' mFormat is untyped. Any state other than rbFormat1 checked yields format "2".
        Dim mFormat
        If rbFormat1.Checked = True Then
            mFormat = "1"
        Else
            mFormat = "2"
        End If
        ' RobotNet.mNumber must already hold the receipt to print. The sCopys text is passed
        ' unparsed, and Label7 tells the user whether it counts pages or copies.
        xPrintRec(RobotNet.mNumber, mFormat, sCopys.Text, "Rec")
        NicePanel1.Visible = False
    End Sub

    Private Sub miNotaDev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Opens modally with no refresh afterwards, unlike the search handlers.
        Dim sForm As New ElteVan.PCF582_Nota_Devolução
        sForm.ShowDialog()

    End Sub

    Private Sub rbFormat1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFormat1.CheckedChanged
        ' Format 1 reads the sCopys count as pages, while format 2 reads it as copies.
        Label7.Text = "Number of pages"
    End Sub

    Private Sub rbFormat2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFormat2.CheckedChanged
        Label7.Text = "Number of copies"
    End Sub

    Private Sub miView_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles miView.Click
        ' The solid, coloured focus marks the current row while a grid function is pending. These
        ' handlers set mFunction and mGridActive and don't run the action themselves.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        RobotNet.mFunction = "View"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miModify_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        RobotNet.mFunction = "Modify"
        RobotNet.mGridActive = True
    End Sub

    Private Sub miDel_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        RobotNet.mFunction = "Delete"
        RobotNet.mGridActive = True
    End Sub

    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrint.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        RobotNet.mFunction = "PrintRec"
        RobotNet.mGridActive = True
    End Sub

    Private Sub cbSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqCli.Click
        ' The sort keys are 1 for date, 2 for invoice and 3 for client. Resetting mPointer
        ' restarts the listing from its first row in the new order.
        RobotNet.mSeq = 3
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub cbSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        RobotNet.mSeq = 1
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub cbSeqInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqInv.Click
        RobotNet.mSeq = 2
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miCCorr_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles miCCorr.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        RobotNet.mFunction = "CCorr"
        RobotNet.mGridActive = True

    End Sub

    Private Sub miFindEnc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindEnc2.Click, miFindReceipt.Click
        ' The filter is reset to "All" so an earlier choice such as "Che" doesn't narrow the
        ' result. Show_Data runs once the dialog closes, whether or not a search was made.
        RobotNet.mFindInd = "Num"
        RobotNet.mRecFilter = "All"
        Dim sForm As New PCFL84_Pesquisa
        sForm.ShowDialog()
        Show_Data()
    End Sub

    Private Sub miFindCli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindCli2.Click, miFinfClient.Click
        RobotNet.mFindInd = "Cli"
        RobotNet.mRecFilter = "All"
        Dim sForm As New PCFL85_Pesquisa_Cliente
        sForm.ShowDialog()
        Show_Data()
    End Sub

    Private Sub miFindDatR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindDate2.Click, miFindDate.Click
        ' Date search reuses the number-search form, which is told apart only by mFindInd.
        RobotNet.mFindInd = "Date"
        RobotNet.mRecFilter = "All"
        Dim sForm As New PCFL84_Pesquisa
        sForm.ShowDialog()
        Show_Data()
    End Sub

End Class
