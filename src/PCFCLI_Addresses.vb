Imports Apollo.ApolloAPI

''' <summary>
''' Delivery addresses (locals) of a client, table PCFALT (PCFALT1 = A_CLIENT + A_LOCAL). From the
''' client list the client is the one at mPointerP2; from the document screens it is mCliCode,
''' whose locals they reload afterwards. A local code is required; "00" is the head office and is
''' not kept here.
''' </summary>
Public Class PCFCLI_Addresses

    ' The form that opened this one: the one opened just before it.
    Private mCaller As Form
    ''' <summary>
    ''' The client code fixed at load; every list, save and delete of locals uses it.
    ''' </summary>
    Private xCli As String

    Private Sub PCFCLI_Addresses_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim n As Integer = Application.OpenForms.Count
        ' With only this form open, mCaller stays Nothing and the TypeOf test below is False.
        If n > 1 Then mCaller = Application.OpenForms(n - 2)
        ' Only when opened from the client list is the client loaded from mPointerP2; otherwise
        ' mCliCode and mCliName are used as already set.
        If TypeOf mCaller Is PCFCLI Then xLoadClientData(mPointerP2)
        xCli = mCliCode
        lHeader.Text = "Addresses of client " & Trim(mCliCode) & " - " & Trim(mCliName)
        ' Two characters is the width the save pads or cuts the local code to.
        sLocal.MaxLength = 2
        xShow()
    End Sub

    Private Sub xShow()
        Dim dt As DataTable = xcTable("LOCAL;NAME;ADDRESS;CITY;POSTAL;COUNTRY")
        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        ' PCFALT1 keeps each client's locals together, so seeking the code and reading until
        ' A_CLIENT changes lists just this client.
        sx_Seek(xCli)
        Do While sx_Eof() = False AndAlso sx_GetString("A_CLIENT") = xCli
            dt.Rows.Add(sx_GetString("A_LOCAL"), Trim(sx_GetString("A_LOC_NM")), Trim(sx_GetString("A_ADDR_1")), Trim(sx_GetString("A_CITY")),
                        Trim(sx_GetString("A_POSTAL")), Trim(sx_GetString("A_COUNTRY")), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid1, dt)
    End Sub

    Private Sub Grid1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SelectionChanged
        Dim r As Integer = xcRec(Grid1)
        If r = 0 Then Exit Sub
        XUSE(fPCFALT, "SHARE")
        sx_Go(r)
        ' The boxes and field names pair by position, so both arrays must keep the same order.
        Dim t() As TextBox = {sLocal, sLocNm, sAddr1, sAddr2, sCity, sPostal, sPtlNm, sCountry}
        Dim f() As String = {"A_LOCAL", "A_LOC_NM", "A_ADDR_1", "A_ADDR_2", "A_CITY", "A_POSTAL", "A_PTL_NM", "A_COUNTRY"}
        For n As Integer = 0 To t.Length - 1
            t(n).Text = Trim(sx_GetString(f(n)))
        Next
        sx_Close()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Only the boxes are cleared; nothing is written until Save.
        For Each t As TextBox In New TextBox() {sLocal, sLocNm, sAddr1, sAddr2, sCity, sPostal, sPtlNm, sCountry}
            t.Text = ""
        Next
        sLocal.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xLoc As String = Trim(sLocal.Text)
        If xLoc = "" Then MsgBox("Local code must be entered", MsgBoxStyle.Exclamation, mSystemName) : sLocal.Focus() : Exit Sub
        If xLoc = "00" Then MsgBox("Local 00 is the head office address of the client card", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        XUSE(fPCFALT, "RW")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        ' The key is the client code plus the local padded or cut to two characters, so local "5"
        ' seeks the client followed by "5 ".
        sx_Seek(xCli & Mid(xLoc & "  ", 1, 2))
        ' A seek can stop on another record or at the end, so a record is appended unless client
        ' and local both match; changing the local code of a selected address adds a new one and
        ' keeps the old.
        If sx_Eof() OrElse sx_GetString("A_CLIENT") <> xCli OrElse Trim(sx_GetString("A_LOCAL")) <> xLoc Then
            sx_AppendBlank()
            sx_PutString("A_CLIENT", xCli)
            sx_PutString("A_LOCAL", xLoc)
        End If
        ' The lock covers the appended or the found record before any field is written.
        sx_Rlock(sx_RecNo())
        sx_PutString("A_LOC_NM", sLocNm.Text) : sx_PutString("A_ADDR_1", sAddr1.Text) : sx_PutString("A_ADDR_2", sAddr2.Text)
        sx_PutString("A_CITY", sCity.Text) : sx_PutString("A_POSTAL", sPostal.Text) : sx_PutString("A_PTL_NM", sPtlNm.Text)
        sx_PutString("A_COUNTRY", sCountry.Text)
        sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()
        xShow()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim r As Integer = xcRec(Grid1)
        If r = 0 Then Exit Sub
        If MsgBox("Delete this address?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFALT, "RW")
        ' The record is locked before the delete, and the delete is committed before unlocking.
        sx_Go(r) : sx_Rlock(r) : sx_Delete() : sx_Commit() : sx_Unlock(r)
        sx_Close()
        xShow()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
