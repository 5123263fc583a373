Imports Apollo.ApolloAPI

''' <summary>
''' Header of a client order (PCFECL record mPointer1): shown from the list ("View Header") and
''' from the items screen, changed and saved while the order is open. PCFL11 uses the same screen
''' to create a new header (an order, or a quotation in PCFORC when opened from PCFK80).
''' </summary>
Public Class PCFL22
    Protected mNew As Boolean       ' creating a new header (PCFL11)
    Protected mOrc As Boolean       ' the header is a quotation (PCFORC)

    ''' <summary>Field of the header table for each box: orders E_*, quotations K_*.</summary>
    Protected Function F(ByVal k As String) As String
        ' Maps a field key to a column name in the header table. With mOrc, "NUMBER" gives K_ORCAM
        ' and "CLIENT" falls through to K_CLIENT. Without mOrc, "REF" gives E_ENCNUM and "CLIENT"
        ' gives E_CLIENT.
        If mOrc Then
            Select Case k
                Case "NUMBER" : Return "K_ORCAM"
                Case "DATE" : Return "K_ORC_DT"
                Case "PREV" : Return "K_PEDE_DT"
                Case "PRAZO" : Return "K_VALID"
                Case "TOTAL" : Return "K_TOTLIQ"
                Case Else : Return "K_" & k
            End Select
        End If
        Select Case k
            Case "REF" : Return "E_ENCNUM"
            Case "PREV" : Return "E_PREVISTA"
            Case Else : Return "E_" & k
        End Select
    End Function

    Private Sub PCFL22_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' mOrc is derived only for new headers, and before anything else, because the label
        ' changes and xNewHeader both depend on it. When mNew is False, mOrc keeps whatever value
        ' it already had.
        If mNew Then mOrc = (mModulo = "PCFK80")
        If mOrc Then
            lPrev.Text = "Requested" : lPrazo.Text = "Valid (days)" : lLocal.Visible = False : sLocal.Visible = False
            btnItems.Visible = False
        End If
        If mNew Then
            xNewHeader()
        Else
            xShowHeader()
        End If
    End Sub

    Private Sub xShowHeader()
        XUSE(fPCFECL, "SHARE")
        ' The record is reached by its record number mPointer1, not by a key. The shared mNumber,
        ' mCliCode, mCliName and mStatus fields are set from it for the screens opened afterwards.
        sx_Go(mPointer1)
        mNumber = Trim(sx_GetString("E_NUMBER"))
        mCliCode = sx_GetString("E_CLIENT")
        mCliName = sx_GetString("E_NAME")
        mStatus = sx_GetString("E_STATUS")
        sNumber.Text = mNumber
        sDate.Text = Format(xx_GetDateString("E_DATE"), "d")
        sClient.Text = Trim(mCliCode)
        sName.Text = Trim(mCliName)
        sContact.Text = Trim(sx_GetString("E_CONTACT"))
        sRef.Text = Trim(sx_GetString("E_ENCNUM"))
        sVend.Text = Trim(sx_GetString("E_VEND"))
        sPrev.Text = Format(xx_GetDateString("E_PREVISTA"), "d")
        sPrazo.Text = sx_GetDouble("E_PRAZO")
        sMoeda.Text = Trim(sx_GetString("E_MOEDA"))
        sCambio.Text = sx_GetDouble("E_CAMBIO")
        sLocal.Text = Trim(sx_GetString("E_LOCAL"))
        ' Any status other than "C" is shown as pending.
        sStatus.Text = IIf(mStatus = "C", "C - Closed", "A - Pending")
        sTotal.Text = Format(sx_GetDouble("E_TOTAL"), "##,###,##0.00")
        sx_Close()
        lblTitle.Text = "Order " & mNumber & " - " & Trim(mCliName)
        sNumber.ReadOnly = True : sClient.ReadOnly = True
        ' A closed order makes every TextBox read-only and disables Save, so it can be viewed but
        ' not changed.
        If mStatus = "C" Then
            btnSave.Enabled = False
            For Each c As Control In Me.Controls
                If TypeOf c Is TextBox Then CType(c, TextBox).ReadOnly = True
            Next
        End If
    End Sub

    ''' <summary>Next free number: the highest numeric one in the table plus 1.</summary>
    Private Function xNextNumber() As String
        ' Every record is scanned, and Val turns a non-numeric number into 0. Example: a highest
        ' number of "00000123" gives "00000124", and an empty table gives "00000001".
        XUSE(IIf(mOrc, fPCFORC, fPCFECL), "SHARE")
        sx_SetOrder(sx_TagArea(IIf(mOrc, "PCFORC1", "PCFECL1")))
        Dim mLast As Double = 0
        sx_GoTop()
        Do While sx_Eof() = 0
            mLast = Math.Max(mLast, Val(sx_GetString(F("NUMBER"))))
            sx_Skip(1)
        Loop
        sx_Close()
        Return Format(mLast + 1, "00000000")
    End Function

    Private Sub xNewHeader()
        lblTitle.Text = IIf(mOrc, "New Quotation", "New Order")
        sNumber.Text = xNextNumber()
        sNumber.ReadOnly = True
        sDate.Text = Format(Today, "d")
        ' A quotation defaults to requested today with 30 days' validity. An order defaults to
        ' expected in 8 days with a term of 8.
        sPrev.Text = IIf(mOrc, sDate.Text, Format(Today.AddDays(8), "d"))
        sPrazo.Text = IIf(mOrc, "30", "8")
        sMoeda.Text = "EUR" : sCambio.Text = "1"
        sLocal.Text = IIf(Trim(mArmazemDefeito) = "", "", Trim(mArmazemDefeito))
        sStatus.Text = "A - Pending"
        sTotal.Text = Format(0, "##,###,##0.00")
        btnItems.Visible = False
        ' In a single-line If, both statements after Then are conditional, so xClient runs only
        ' when the client code is filled in.
        If Trim(mCliCode) <> "" AndAlso mFunction <> "Add New" Then sClient.Text = Trim(mCliCode) : xClient()
    End Sub

    ''' <summary>Fills name, contact, salesperson and currency from the client typed.</summary>
    Protected Function xClient() As Boolean
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(Trim(sClient.Text))
        ' Seek can stop at a near key, so the exact C_CLIENT comparison confirms the match. An
        ' empty code always fails.
        Dim mOk As Boolean = sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CLIENT")) = Trim(sClient.Text) AndAlso Trim(sClient.Text) <> ""
        If mOk Then
            sCliName.Text = Trim(sx_GetString("C_NAME"))
            ' A client with status "X" is flagged in the name and makes the result False, which
            ' blocks Save for new headers.
            If sx_GetString("C_STATUS") = "X" Then sCliName.Text = sCliName.Text & " (X - blocked)" : mOk = False
            ' Only empty boxes are filled, so the user's edits are kept. The currency, however, is
            ' replaced whenever the client has one.
            If sName.Text = "" Then sName.Text = Trim(sx_GetString("C_NAME"))
            If sContact.Text = "" Then sContact.Text = Trim(sx_GetString("C_CONTACT"))
            If sVend.Text = "" Then sVend.Text = Trim(sx_GetString("C_VEND"))
            If Trim(sx_GetString("C_MOEDA")) <> "" Then sMoeda.Text = Trim(sx_GetString("C_MOEDA"))
        Else
            sCliName.Text = "Client does not exist"
        End If
        sx_Close()
        Return mOk
    End Function

    Private Sub sClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sClient.Leave
        ' Only new headers look up the client. For existing headers sClient is read-only.
        If mNew And Trim(sClient.Text) <> "" Then xClient()
    End Sub

    Private Function xDate(ByVal t As TextBox, ByRef d As Date) As Boolean
        ' The message, the focus and Return False all belong to the If. CDate runs only on valid
        ' text.
        If Not IsDate(t.Text) Then MsgBox("Invalid date", MsgBoxStyle.Exclamation) : t.Focus() : Return False
        d = CDate(t.Text) : Return True
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim dDate, dPrev As Date
        ' With OrElse, sPrev is checked only after sDate passes.
        If Not xDate(sDate, dDate) OrElse Not xDate(sPrev, dPrev) Then Exit Sub
        If mNew AndAlso Not xClient() Then sClient.Focus() : Exit Sub
        ' A zero, negative or non-numeric exchange rate is saved as 1.
        If Val(sCambio.Text) <= 0 Then sCambio.Text = "1"
        If mNew Then
            ' The number is recomputed at save time, so it reflects records added since the screen
            ' opened. Number, client, status "A", TAXA "C" and ROUND (2 when mDec is 0) are
            ' written only on creation.
            sNumber.Text = xNextNumber()
            XUSE(IIf(mOrc, fPCFORC, fPCFECL), "RW")
            sx_AppendBlank()
            sx_PutString(F("NUMBER"), sNumber.Text)
            sx_PutString(F("CLIENT"), Trim(sClient.Text))
            sx_PutString(F("STATUS"), "A")
            sx_PutString(F("TAXA"), "C")
            sx_PutDouble(F("ROUND"), IIf(mDec = 0, 2, mDec))
        Else
            XUSE(fPCFECL, "RW")
            sx_Go(mPointer1)
        End If
        ' Both paths lock the current record, the new blank one or mPointer1, before writing.
        sx_Rlock(sx_RecNo())
        sx_PutDateString(F("DATE"), dDate)
        sx_PutString(F("NAME"), sName.Text)
        sx_PutString(F("CONTACT"), sContact.Text)
        sx_PutString(F("REF"), sRef.Text)
        sx_PutString(F("VEND"), sVend.Text)
        sx_PutDateString(F("PREV"), dPrev)
        sx_PutDouble(F("PRAZO"), Val(sPrazo.Text))
        sx_PutString(F("MOEDA"), sMoeda.Text)
        sx_PutDouble(F("CAMBIO"), Val(sCambio.Text))
        ' Only orders store the warehouse location.
        If Not mOrc Then sx_PutString("E_LOCAL", sLocal.Text)
        sx_Commit()
        ' mPointer1 now points at the saved record, which for a new one is the appended record.
        mPointer1 = sx_RecNo()
        sx_Unlock(mPointer1)
        sx_Close()
        mNumber = Trim(sNumber.Text)
        mCliCode = Trim(sClient.Text)
        mCliName = sName.Text
        ' Saving an existing order copies the header's dates, currency, rate and reference onto
        ' each of its lines, then calls xCalcEncCli with the number.
        If Not mNew And Not mOrc Then
            ' The dates and currency of the lines follow the header.
            XUSE(fPCFICL, "RW")
            sx_SetOrder(sx_TagArea("PCFICL1"))
            sx_Seek(mNumber)
            ' The loop starts at the seek position and stops at the first line with another
            ' number, so it relies on PCFICL1 keeping an order's lines together.
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mNumber
                sx_Rlock(sx_RecNo())
                sx_PutDateString("I_DATE", dDate)
                sx_PutDateString("I_PREVISTA", dPrev)
                sx_PutString("I_MOEDA", sMoeda.Text)
                sx_PutDouble("I_CAMBIO", Val(sCambio.Text))
                sx_PutString("I_ENCCLI", sRef.Text)
                sx_Commit()
                sx_Unlock(sx_RecNo())
                sx_Skip(1)
            Loop
            sx_Close()
            xCalcEncCli(mNumber)
        End If
        ' A new order goes on to its items.
        If mNew And Not mOrc Then
            ' The header is hidden while the items screen runs modally, and it is disposed only
            ' after that screen closes.
            Me.Hide()
            Dim f As New PCFL23
            f.ShowDialog()
        End If
        Me.Dispose()
    End Sub

    Private Sub btnItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItems.Click
        Me.Hide()
        Dim f As New PCFL23
        f.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
