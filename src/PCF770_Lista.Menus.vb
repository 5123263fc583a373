' Menu handlers that steer the list form through shared fields on RobotNet and the form's own
' mSoPorPagar, rather than acting directly. Action items restyle Grid1's focus cell, record an
' action name and set mGridActive, leaving the work to whatever later reads those fields. Search
' items only pick a search key. Ordering and paid-state items change one setting, reset mPointer
' to 0 and then call Show_Data, so the rebuild reads the new setting.
Imports VB = Microsoft.VisualBasic

Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        ' Highlight only the focused cell with a solid dark-sea-green frame, marking the grid as
        ' active for the chosen action.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        ' This string is the only thing that tells the four action handlers apart, so any reader
        ' of mFunction must match these exact spellings.
        RobotNet.mFunction = "View"
        RobotNet.mGridActive = True
    End Sub
    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        RobotNet.mFunction = "Modify"
        RobotNet.mGridActive = True
    End Sub
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        RobotNet.mFunction = "Delete"
        RobotNet.mGridActive = True
    End Sub
    Private Sub miCCor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCCor.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        RobotNet.mFunction = "CCorr"
        RobotNet.mGridActive = True
    End Sub

    Private Sub miFindEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDoc.Click, miFindEnc2.Click
        ' Choosing a search key also sets mCPFilter back to "All", and the list is not refreshed
        ' here.
        RobotNet.mFindInd = "Num"
        RobotNet.mCPFilter = "All"
    End Sub
    Private Sub miFindFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindFor.Click, miFindCli2.Click
        RobotNet.mFindInd = "For"
        RobotNet.mCPFilter = "All"
    End Sub
    Private Sub miFindDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate2.Click, miFindDate.Click
        RobotNet.mFindInd = "Date"
        RobotNet.mCPFilter = "All"
    End Sub

    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDoc.Click
        ' miSeqDate sets 1, miSeqDoc sets 2 and miSeqFor sets 3; each handler sets the new value
        ' before Show_Data runs.
        RobotNet.mSeq = 2
        ' Setting mPointer to 0 before Show_Data makes the rebuild start from position zero rather
        ' than from the previous pointer.
        RobotNet.mPointer = 0
        Show_Data()
    End Sub
    Private Sub miSeqDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        RobotNet.mSeq = 1
        RobotNet.mPointer = 0
        Show_Data()
    End Sub
    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqFor.Click
        RobotNet.mSeq = 3
        RobotNet.mPointer = 0
        Show_Data()
    End Sub
    Private Sub miFiltLiq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RobotNet.mCPFilter = "Net"
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miFiltAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RobotNet.mCPFilter = "All"
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSoPorPagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSoPorPagar.Click
        ' The three handlers set exactly "Sim", "Não" or "All", so code that reads mSoPorPagar
        ' must keep these spellings, accent included.
        mSoPorPagar = "Sim"
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSoAsPagas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSoAsPagas.Click
        mSoPorPagar = "Não"
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miMostraAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMostraAll.Click
        mSoPorPagar = "All"
        RobotNet.mPointer = 0
        Show_Data()
    End Sub

    Private Sub miRegPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRegPag.Click
        ' ShowDialog blocks until the payment form closes and does not dispose it, hence the
        ' explicit Dispose; Show_Data then reloads the list after the dialog.
        Dim TmpForm As New PCF710_Registo_de_Pagamento
        TmpForm.ShowDialog()
        TmpForm.Dispose()
        Show_Data()
    End Sub

End Class
