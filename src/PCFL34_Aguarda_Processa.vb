''' <summary>
''' Orders waiting to be processed: every pending order line with the quantity still to deliver and
''' the product's stock; Print writes them to the temporary table T0000L34W and prints CR_PCFL34.
''' </summary>
Public Class PCFL34_Aguarda_Processa
    Private mData As DataTable

    Private Sub PCFL34_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "RobotNet - Orders Waiting to be Processed"
        btnAction.Text = "Print"
        mData = PCFL_Pendentes.xLoad()
        Grid1.DataSource = mData
        Grid1.Columns("Recno").Visible = False
        lblTitle.Text = "Orders waiting to be processed: " & mData.Rows.Count & " lines"
    End Sub

    Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
        If mData.Rows.Count = 0 Then MsgBox("Nothing to print", MsgBoxStyle.Information) : Exit Sub
        PCFL_Pendentes.xWriteTemp(mData, mTempFolder & "T0000L34W")
        mReport = mPath8 & "CR_PCFL34.rpt"
        mPrtFilter = ""
        mSubRep = ""
        mChangeSeq = False
        mRepName = "Orders waiting to be processed"
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        If Grid1.CurrentRow Is Nothing Then Exit Sub
        ' The order of the line, in its items screen.
        XUSE(fPCFECL, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFECL1"))
        Apollo.ApolloAPI.sx_Seek(CStr(Grid1.CurrentRow.Cells("Order").Value))
        Dim mFound As Boolean = Not Apollo.ApolloAPI.sx_Eof()
        If mFound Then mPointer1 = Apollo.ApolloAPI.sx_RecNo()
        Apollo.ApolloAPI.sx_Close()
        If mFound Then
            Dim f As New PCFL23
            f.ShowDialog()
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
