' Lets the user pick a client, then opens the pcf110 screen for that client. The combo sCliCode
' lists client codes from the fPCFCLI table, and CliControl switches it to a wider list of client
' names. Its width (mWid1 or mWid2) is the only record of which list is showing. xPosCli leaves
' name mode and turns the chosen name back into a code. xGoToNovoDocumento checks that the code
' exists, stores the code and name, and opens pcf110 modally.
Imports Apollo.ApolloAPI
Public Class PCF111
    ''' <summary>
    ''' mWid1 with the mLef1 positions is code mode, and mWid2 with the mLef2 positions is name
    ''' mode. The T value places the combo and the B value places CliControl.
    ''' </summary>
    Dim mTop% = 70
    Dim mWid1% = 100
    Dim mLef1T% = 120
    Dim mLef1B% = 230
    Dim mWid2% = 300
    Dim mLef2T% = 30
    Dim mLef2B% = 340

    Private Sub PCFL21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        sCliCode.Items.Clear()
        xUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Focus()
    End Sub

    Function xPosCli()
        sCliCode.Width = mWid1
        sCliCode.Location = New Point(mLef1T, mTop)
        CliControl.Location = New Point(mLef1B, mTop)

        Dim mToFind$ = sCliCode.Text
        xUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        ' Pads or cuts the typed text to exactly 35 characters, so "SMITH" is sought as SMITH plus
        ' 30 spaces. sx_Found is not checked, so the code comes from whatever record the seek
        ' leaves current.
        sx_Seek(Mid(mToFind & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function


    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' The layout is switched first because the refill below branches on the new width.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            sCliCode.Location = New Point(mLef2T, mTop)
            CliControl.Location = New Point(mLef2B, mTop)
        Else
            xPosCli()
            btnOK.Focus()
        End If

        sCliCode.Items.Clear()
        xUSE(fPCFCLI, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    Private Sub btnOK_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.GotFocus
        ' Moving to OK from name mode turns the name text back into a code before it is used.
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub PCFL21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape disposes the form at once, and every other key goes to xSetKey.
            Me.Dispose()
            Return
        End If
        xSetKey(e.KeyCode)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call xGoToNovoDocumento()
    End Sub

    Private Sub tbCliCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Return
        End If
        If e.KeyCode = Keys.Enter Then
            Call xGoToNovoDocumento()
        End If
    End Sub

    Function xGoToNovoDocumento()
        ' Blank or whitespace-only input stops here with a warning (style 48 shows an exclamation
        ' icon).
        If Trim(sCliCode.Text) = "" Then
            MsgBox("Please enter a Client Code", 48)
            Exit Function
        End If
        mCliCode = sCliCode.Text
        Dim mName
        If Trim(mCliCode) <> "" Then
            xUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            ' Seeks by code in PCFCLI1 order, and the name is read only when sx_Found returns -1.
            sx_Seek(mCliCode)
            If sx_Found() = -1 Then
                mName = sx_GetString("C_NAME")
                sx_Close()
            Else
                sx_Close()
                MsgBox("Client does not exist", 48)
                Exit Function
            End If
        Else
            mMsg = "Client code is mandatory"
            MsgBox(mMsg, 48)
            Exit Function
        End If

        mCliCode = mCliCode
        mCliName = mName
        ' The form is hidden while pcf110 runs, and ShowDialog blocks until that screen closes.
        Me.Hide()

        mPointer1 = 0
        Dim pcf110Frm As New pcf110()
        pcf110Frm.ShowDialog()
        Me.Dispose()   ' hidden while the next screen was open; disposed now, as first written (Mono: a disposed owner breaks that screen's menus)
    End Function

    Function xSetTooltips()

    End Function

    ''' <summary>
    ''' The combo is not refilled here, because its list is loaded only on form load or when
    ''' CliControl toggles.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim form As New PCFCLI_New
        form.ShowDialog()
    End Sub

End Class
