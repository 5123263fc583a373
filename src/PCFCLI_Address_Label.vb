Imports Apollo.ApolloAPI

''' <summary>
''' Address label of one client (mCallFrom "C") or supplier ("F") at record mPointerP2: the
''' address can be corrected on screen before printing the copies asked for, on the label report.
''' </summary>
Public Class PCFCLI_Address_Label

    Private xCode As String

    Private Sub PCFCLI_Address_Label_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Field names are this prefix plus a suffix, so "NAME" reads F_NAME for a supplier and
        ' C_NAME for a client.
        Dim p As String = IIf(mCallFrom = "F", "F_", "C_")
        XUSE(IIf(mCallFrom = "F", fPCFFOR, fPCFCLI), "SHARE")
        sx_Go(mPointerP2)
        xCode = sx_GetString(IIf(mCallFrom = "F", "F_SUPPLIER", "C_CLIENT"))
        lHeader.Text = Trim(xCode) & " - " & Trim(sx_GetString(p & "NAME"))
        Dim x As New List(Of String)
        For Each f As String In New String() {"NAME", "ADDR_1", "ADDR_2", "CITY"}
            x.Add(Trim(sx_GetString(p & f)))
        Next
        ' Postal code and place name share one line; the inner trims drop padding and the outer
        ' one drops the space when either is blank, so "1000" and "Town" give "1000 Town".
        x.Add(Trim(Trim(sx_GetString(p & "POSTAL")) & " " & Trim(sx_GetString(p & "PTL_NM"))))
        x.Add(Trim(sx_GetString(p & "COUNTRY")))
        sx_Close()
        sAddress.Text = Join(x.ToArray(), vbCrLf)
        sCopies.Text = "1"
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Removing CR before splitting on LF breaks the text at CRLF and at bare LF line ends
        ' alike.
        Dim l() As String = Split(Replace(sAddress.Text, vbCr, ""), vbLf)
        ' Exactly six entries are kept, one per label column after CODE: extra lines are dropped
        ' and missing ones stay Nothing.
        ReDim Preserve l(5)
        Dim dt As DataTable = xcTable("CODE;NOME;ADDR1;ADDR2;CITY;POSTAL;COUNTRY")
        ' Blank, non-numeric or zero copies give at least one label; "3" adds three identical
        ' rows.
        For n As Integer = 1 To Math.Max(1, CInt(Val(sCopies.Text)))
            dt.Rows.Add(Trim(xCode), l(0), l(1), l(2), l(3), l(4), l(5), 0)
        Next
        xcPrint(dt, mTempFolder & "T0000LBL", "CR_PCFCLI_Labels7.rpt", "labels de Endereço / Registo")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
