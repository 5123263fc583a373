Imports Apollo.ApolloAPI

''' <summary>
''' Moves the document selected in the list (record mPointer1) to another client: a client order
''' (PCFL80: PCFECL header and its PCFICL lines) or a quotation (PCFK80: PCFORC and PCFITE).
''' </summary>
Public Class PCFL26_Muda_Cliente
    ''' <summary>
    ''' True when the form was opened from the quotation module (PCFK80); every later step uses it
    ''' to choose between the quotation files, tags and field names and the order ones.
    ''' </summary>
    Private mOrc As Boolean

    Private Sub PCFL26_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mOrc = (mModulo = "PCFK80")
        XUSE(IIf(mOrc, fPCFORC, fPCFECL), "SHARE")
        sx_Go(mPointer1)
        ' Header fields share one prefix per kind of document, K_ for quotations and E_ for
        ' orders, so one set of reads and writes serves both; only the document number field has a
        ' different name.
        Dim p As String = IIf(mOrc, "K_", "E_")
        mNumber = Trim(sx_GetString(IIf(mOrc, "K_ORCAM", "E_NUMBER")))
        mCliCode = sx_GetString(p & "CLIENT")
        sOldCli.Text = Trim(mCliCode) & " - " & Trim(sx_GetString(p & "NAME"))
        mStatus = sx_GetString(p & "STATUS")
        sx_Close()
        lblTitle.Text = IIf(mOrc, "Quotation ", "Order ") & mNumber
        ' A closed order (status "C") cannot be moved, so OK is disabled. The status of a
        ' quotation is read but never checked.
        If Not mOrc And mStatus = "C" Then btnOK.Enabled = False : sNewName.Text = "Order closed"
    End Sub

    ''' <summary>Shows the name of the client typed; False when there is no such client.</summary>
    Private Function xShowClient() As Boolean
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(Trim(sNewCli.Text))
        ' The seek alone is not relied on: the client code at the record found must also equal the
        ' typed code, both trimmed, before the name is shown and True is returned.
        Dim mOk As Boolean = sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CLIENT")) = Trim(sNewCli.Text)
        sNewName.Text = IIf(mOk, Trim(sx_GetString("C_NAME")), "Client does not exist")
        sx_Close()
        Return mOk
    End Function

    Private Sub sNewCli_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sNewCli.Leave
        If Trim(sNewCli.Text) <> "" Then xShowClient()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The lookup is repeated on OK, so nothing is written unless the typed client exists;
        ' focus then goes back to the code box.
        If Not xShowClient() Then sNewCli.Focus() : Exit Sub
        Dim mNew As String = Trim(sNewCli.Text)
        If mNew = Trim(mCliCode) Then MsgBox("Same client", MsgBoxStyle.Exclamation) : Exit Sub
        If MsgBox("Change " & lblTitle.Text & " to client " & mNew & " " & sNewName.Text & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mNew)
        Dim xName As String = sx_GetString("C_NAME"), xContact As String = sx_GetString("C_CONTACT")
        Dim xPhone As String = sx_GetString("C_PHONE1"), xMail As String = sx_GetString("C_EMAIL1"), xVend As String = sx_GetString("C_VEND")
        sx_Close()
        ' Header
        Dim p As String = IIf(mOrc, "K_", "E_")
        XUSE(IIf(mOrc, fPCFORC, fPCFECL), "RW")
        sx_Go(mPointer1)
        sx_Rlock(mPointer1)
        sx_PutString(p & "CLIENT", mNew)
        sx_PutString(p & "NAME", xName)
        sx_PutString(p & "CONTACT", xContact)
        ' Phone and email are written only for quotations. The salesperson is replaced only when
        ' the new client has one, so a blank C_VEND keeps the current value.
        If mOrc Then sx_PutString("K_PHONE", xPhone) : sx_PutString("K_EMAIL", xMail)
        If Trim(xVend) <> "" Then sx_PutString(p & "VEND", xVend)
        sx_Commit()
        sx_Unlock(mPointer1)
        sx_Close()
        ' Lines
        XUSE(IIf(mOrc, fPCFITE, fPCFICL), "RW")
        sx_SetOrder(sx_TagArea(IIf(mOrc, "PCFITE1", "PCFICL1")))
        Dim fNum As String = IIf(mOrc, "I_ORCAM", "I_NUMBER")
        ' The number index places all lines of the document together, and the loop stops at the
        ' first record with another number. Only this document's lines change, each one locked,
        ' committed and unlocked on its own.
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString(fNum)) = mNumber
            sx_Rlock(sx_RecNo())
            sx_PutString("I_CLIENT", mNew)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        ' The shared client code and name are updated, so code that reads them after this form
        ' closes sees the new client.
        mCliCode = mNew
        mCliName = xName
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
