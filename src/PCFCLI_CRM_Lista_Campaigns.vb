Imports Apollo.ApolloAPI

''' <summary>
''' CRM campaigns (PCFCAM) with their clients (PCFCAI) and activities (PCFMKT K_CAMPAIGN): New
''' opens the campaign screen, Close marks the selected campaign closed ("C"), Delete removes it
''' with its clients and activities, Print lists the campaigns.
''' </summary>
Public Class PCFCLI_CRM_Lista_Campaigns

    ''' <summary>
    ''' Kept after xShow so Print sends the rows last shown.
    ''' </summary>
    Private dt As DataTable

    Private Sub PCFCLI_CRM_Lista_Campaigns_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lHeader.Text = "Campaigns"
        xShow()
    End Sub

    Private Sub xShow()
        dt = xcTable("CAMPAIGN;NAME;DATE;LIMIT;VEND;ACT_TYPE;CLI_TYPE;REGION;ITEMS:N;STATUS")
        XUSE(fPCFCAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sx_GoTop()
        Do While sx_Eof() = False
            ' ITEMS is read as a number; the row ends with the record number that xcRec hands to
            ' sx_Go.
            dt.Rows.Add(sx_GetString("C_CAMPAIGN"), Trim(sx_GetString("C_CAMP_NM")), xcDate("C_DATE"), xcDate("C_LIMIT"), sx_GetString("C_VEND"),
                        sx_GetString("C_TIPO_ACT"), sx_GetString("C_TIPO_CLI"), sx_GetString("C_REGION"), sx_GetDouble("C_ITEMS"), sx_GetString("C_STATUS"), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid1, dt)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim f As New PCFCLI_CRM_Add_Campaign : f.ShowDialog()
        xShow()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim r As Integer = xcRec(Grid1)
        If r = 0 Then Exit Sub
        XUSE(fPCFCAM, "RW")
        ' Closing only sets C_STATUS "C", without asking; the campaign's clients and activities
        ' stay.
        sx_Go(r) : sx_Rlock(r) : sx_PutString("C_STATUS", "C") : sx_Commit() : sx_Unlock(r) : sx_Close()
        xShow()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim r As Integer = xcRec(Grid1)
        If r = 0 Then Exit Sub
        ' The code is read from the grid before the campaign is deleted, because it is the value
        ' matched in the other tables.
        Dim c As String = Grid1.CurrentRow.Cells("CAMPAIGN").Value & ""
        If MsgBox("Delete campaign " & c & " with its clients and activities?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFCAM, "RW")
        sx_Go(r) : sx_Rlock(r) : sx_Delete() : sx_Commit() : sx_Unlock(r) : sx_Close()
        ' Each pair is a table and the field holding the campaign code: clients in PCFCAI,
        ' activities in PCFMKT.
        For Each x As String() In New String()() {New String() {fPCFCAI, "C_CAMPAIGN"}, New String() {fPCFMKT, "K_CAMPAIGN"}}
            ' A table is skipped only when its file exists under neither extension case, so a
            ' missing table does not stop the rest.
            If Not IO.File.Exists(x(0) & ".DBF") And Not IO.File.Exists(x(0) & ".dbf") Then Continue For
            XUSE(x(0), "RW")
            sx_GoTop()
            Do While sx_Eof() = False
                ' Every record is compared exactly with the grid code, which xShow stores
                ' untrimmed; each match is locked, deleted and committed on its own.
                If sx_GetString(x(1)) = c Then sx_Rlock(sx_RecNo()) : sx_Delete() : sx_Commit() : sx_Unlock(sx_RecNo())
                sx_Skip(1)
            Loop
            sx_Close()
        Next
        xShow()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Printing uses dt without reloading, so it shows the list as of the last xShow.
        xcPrint(dt, mTempFolder & "T0000CAM", "CR_PCFCAM.rpt", "CRM Campaigns")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
