Imports Apollo.ApolloAPI

''' <summary>
''' Instructions for the client at record mPointerP2 (deliveries, documents, handling), kept in
''' PCFMEM under type "I" and the client code, and printed with the client's address and contact
''' on CR_PCF282.rpt.
''' </summary>
Public Class PCF282_Print_Cli_Instructions

    Private Sub PCF282_Print_Cli_Instructions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcCliFromPointer()
        lHeader.Text = "Client " & Trim(zCliCode) & " - " & Trim(zCliName)
        xGetNotes("I", zCliCode)
        sNotes.Text = mNotesText
        ' The text is kept trimmed so xSave compares like with like. An edit that only changes
        ' leading or trailing spaces is not written.
        mOrigNotes = Trim(mNotesText)
    End Sub

    Private Sub xSave()
        ' Updating mOrigNotes after the write stops a later Save or Print from writing the same
        ' text again.
        If Trim(sNotes.Text) <> mOrigNotes Then xSaveNotes("I", zCliCode, Trim(sNotes.Text)) : mOrigNotes = Trim(sNotes.Text)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        xSave()
        MsgBox("Instructions saved", MsgBoxStyle.Information, mSystemName)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Saving first makes the stored instructions match what is printed.
        xSave()
        Dim dt As DataTable = xcTable("CLIENT;NAME;ADDRESS;CITY;CONTACT;PHONE;LINE_NO:N;TEXT")
        XUSE(fPCFCLI, "SHARE")
        sx_Go(mPointerP2)
        ' The two address lines are joined into one, and the postal code goes before the city.
        ' These six values are repeated on every printed row.
        Dim v() As String = {Trim(sx_GetString("C_CLIENT")), Trim(sx_GetString("C_NAME")), Trim(sx_GetString("C_ADDR_1")) & " " & Trim(sx_GetString("C_ADDR_2")),
                             Trim(sx_GetString("C_POSTAL")) & " " & Trim(sx_GetString("C_CITY")), Trim(sx_GetString("C_CONTACT")), Trim(sx_GetString("C_PHONE1"))}
        sx_Close()
        Dim n As Integer = 0
        ' Removing CR before splitting on LF handles both CRLF and bare LF endings. Each line,
        ' blank ones included, becomes one row numbered from 1; for example, "a" CRLF "b" gives
        ' rows 1 "a" and 2 "b".
        For Each l As String In Split(Replace(sNotes.Text, vbCr, ""), vbLf)
            n += 1
            dt.Rows.Add(v(0), v(1), v(2), v(3), v(4), v(5), n, l, mPointerP2)
        Next
        xcPrint(dt, mTempFolder & "T0000282", "CR_PCF282.rpt", "Client Instructions")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
