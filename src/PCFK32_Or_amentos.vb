' Shows a selection form for a quotation report and builds the data the report reads. The client
' and salesperson combos switch between a narrow list of codes and a wide list of names; any name
' that was picked is turned back into a code before it is used. On Print, the code and salesperson
' choices become an xBase filter string for PCFORC. xCriaTempFile then rebuilds an indexed temp
' table, and xExtraiDados copies the matching rows into it, also testing the date range and status
' boxes. The report dialog then opens and the form is disposed.
Option Strict Off
Imports Infragistics.Win.UltraWinGrid
Imports System.IO
Imports Infragistics.Win
Imports Apollo.ApolloAPI

Public Class PCFMAP_K32_Orçamentos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mWid1 is the narrow code-list width of a combo and mWid2 the wide name-list width; the code
    ''' compares a combo's Width with these to know which mode it is in.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    ''' <summary>
    ''' mLef and mRig are the X positions of the toggle buttons in narrow and wide mode; mTop1 and
    ''' mTop2 are the Y positions of the client and salesperson rows.
    ''' </summary>
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    ''' <summary>
    ''' Path of the temp table without extension; btnPrint sets it, and xCriaTempFile and
    ''' xExtraiDados both use it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set by Cancel; the extraction loop polls it after each DoEvents so a click during a long run
    ''' stops the copy.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFK32_Orçamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only "e" and "s" change captions; any other language keeps the designer texts.
        set_prompts(mLang)

        ' Both combos start in narrow mode, listing client codes in PCFCLI1 order and salesperson
        ' codes in PCFVEN1 order.
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        While sx_Eof() = 0
            Me.sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            Me.sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' The text is built as day, month, year, so by default the range runs from the first of
        ' the current month to today.
        Me.sDateFrom.Text = "1 /" & Month(Today) & "/" & Year(Today)
        Me.sDateTo.Text = Today

        ' All five status boxes start checked, so no status is excluded unless the user clears a
        ' box.
        SitA.Checked = True
        SitB.Checked = True
        SitC.Checked = True
        SitD.Checked = True
        SitX.Checked = True

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Cursor = Cursors.WaitCursor

        ' A client name may still be showing in the wide combo; xPosCli swaps it for the code
        ' before the filter reads the text.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If

        ' Reloading both combos with codes puts them back in narrow mode whatever state the
        ' toggles left them in.
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        While sx_Eof() = 0
            Me.sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            Me.sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        mPrtFilter = ""
        mRepName = "List of Orçamentos"

        ' Each condition is joined with ".and." only when one is already present. For client
        ' C0001234 and salesperson V01 the result is K_CLIENT = 'C0001234' .and. K_VEND = 'V01'.
        ' Mid cuts the texts to 8 and 4 characters.
        If sCliCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter & " .and. "
            End If
            mPrtFilter = mPrtFilter & "K_CLIENT = " & xQuoted(Mid(sCliCode.Text, 1, 8))
        End If

        If sVendCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter & " .and. "
            End If
            mPrtFilter = mPrtFilter & "K_VEND = " & xQuoted(Mid(sVendCode.Text, 1, 4))
        End If

        w_file = mTempFolder & "T0000K32"

        ' The temp table must be created and indexed before xExtraiDados opens it exclusively and
        ' sets order TmpCdx1.
        Call xCriaTempFile(w_file)
        Call xExtraiDados()

        If lCancel = True Then
            Exit Sub
        End If

        mSelectedSort = ""
        mReport = mPath8 & "CR_PCFK32.rpt"
        mSubRep = ""
        ' Clearing the filter after extraction means the report gets no record filter, only the
        ' rows already in the temp table.
        mPrtFilter = ""
        mChangeSeq = True

        Cursor = Cursors.Default
        If File.Exists(mReport) = False Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If
C:
        Dim X As New CRPrint
        Dim X1 As New CRPrint
        X1.ShowDialog()
        Me.Dispose()

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Only sets the flag and disposes the form; a running extraction sees the flag on its next
        ' loop pass.
        lCancel = True
        Me.Dispose()

    End Sub


    ''' <summary>
    ''' Turns a client name back into a code. It seeks the PCFCLI2 tag with the text padded or cut
    ''' to 35 characters and reads C_CLIENT at the record it lands on.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mSave = sCliCode.Text
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        sx_Seek(Mid(mSave & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function


    ''' <summary>
    ''' Turns a salesperson name back into a code by locating A_NAME equal to the trimmed text. If
    ''' no record matches, the combo is left empty, so no salesperson filter is applied.
    ''' </summary>
    Function xPosVend()
        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        Dim mVendCod
        Dim mVend = Trim(sVendCode.Text)
        XUSE(fPCFVEN, "SHARE")
        If sx_Locate("A_NAME = " & xQuoted(mVend), 0, 0) <> 0 Then
            mVendCod = sx_GetString("A_CODE")
        Else
            mVendCod = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = mVendCod
        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' Picks a delimiter that is not in the text. For ABC it gives 'ABC'. For a text holding an
    ''' apostrophe it uses double quotes and first removes any double quotes from the text.
    ''' </summary>
    Private Function xQuoted(ByVal mText As String) As String
        If InStr(mText, "'") = 0 Then
            Return "'" & mText & "'"
        End If
        Return """" & Replace(mText, """", "") & """"
    End Function

    Function xCriaTempFile(ByRef w_file As String)

        Dim i As Integer
        Dim W_File_cdx As String

        ' Delete if W_File already exists
        File.Delete(w_file & ".DBF")
        W_File_cdx = w_file & ".CDX"
        File.Delete(W_File_cdx)

        'Create the temp dbf file.
        i = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 14)

        ' Define header structure and create temp_file
        Call sx_CreateField("CLIENTE", "C", 8, 0)
        Call sx_CreateField("NOME", "C", 40, 0)
        Call sx_CreateField("NUMERO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        Call sx_CreateField("MES", "C", 7, 0)
        Call sx_CreateField("SIT", "C", 1, 0)
        Call sx_CreateField("VEND", "C", 4, 0)
        Call sx_CreateField("LIQ", "N", 12, 2)
        Call sx_CreateField("IVA", "N", 12, 2)
        Call sx_CreateField("PEDIDO", "D", 8, 0)
        Call sx_CreateField("ML_DATE", "D", 8, 0)
        Call sx_CreateField("ML_HOUR", "C", 8, 0)
        Call sx_CreateField("ML_OPER", "C", 4, 0)
        Call sx_CreateField("ML_ADDR", "C", 40, 0)
        Call sx_CreateExec()

        ' Close and re-open file Exclusively
        sx_Close()

        i = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        i = sx_IndexTag(W_File_cdx _
            , "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")

        sx_Close()


    End Function


    Function xExtraiDados()

        ' ** RUNS PCFORC THROUGH REPORT FILTERING AND LOADS TMP FILE

        Dim i As Integer

        ' mArea is the PCFORC work area; the loop switches between it and the temp area i for each
        ' copied row.
        Dim mArea = XUSE(fPCFORC, "SHARE")
        ' The query applies only the client and salesperson conditions; date range and status are
        ' tested for each row further down.
        sx_Query(mPrtFilter)

        Dim total As Integer = sx_RecCount()

        i = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(mArea)
        sx_GoTop()
        Dim cnt As Integer = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar counts in steps of 50 records: for 1000 records Maximum is 20, and Value rises
        ' by one at record counts 50, 100 and so on.
        UltraProgressBar1.Maximum = total / 50

        While sx_Eof() = 0
            ' DoEvents lets the Cancel click and screen repaints run while the loop is busy.
            Application.DoEvents()

            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Interrupted by the Operator", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            cnt = cnt + 1
            If cnt Mod 50 = 0 Then
                UltraProgressBar1.Value = cnt / 50
                UltraProgressBar1.Refresh()
            End If

            Dim mCli = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            mNumber = sx_GetString("K_ORCAM")
            mStatus = sx_GetString("K_STATUS")
            mVend = sx_GetString("K_VEND")
            mLiq = sx_GetDouble("K_TOTLIQ")
            Dim mIva = sx_GetDouble("K_IVA")
            Dim mTotal = mLiq - mIva
            Dim mDate
            ' A leading blank marks an empty date field. An empty quotation date becomes 1/1/1900
            ' and is then compared with the range, while empty order and mail dates become xNodate
            ' and are not written.
            If Mid(sx_GetString("K_ORC_DT"), 1, 1) = Space(1) Then
                mDate = #1/1/1900#
            Else
                mDate = xx_GetDateString("K_ORC_DT")
            End If
            Dim mPede
            If Mid(sx_GetString("K_PEDE_DT"), 1, 1) = Space(1) Then
                mPede = xNodate
            Else
                mPede = xx_GetDateString("K_PEDE_DT")
            End If
            Dim mMlDate
            If Mid(sx_GetString("K_ML_DATE"), 1, 1) = Space(1) Then
                mMlDate = xNodate
            Else
                mMlDate = xx_GetDateString("K_ML_DATE")
            End If
            Dim mMlHour = sx_GetString("K_ML_HOUR")
            Dim mMlOper = sx_GetString("K_ML_OPER")
            Dim mMlAddr = sx_GetString("K_ML_MAIL")
            ' s stays "s" only if the date is inside the range and the row's status box is
            ' checked; a status outside A, B, C, D and X is never excluded here.
            Dim s = "s"
            If mDate < sDateFrom.Value Or mDate > sDateTo.Value Then
                s = "n"
            End If
            If mStatus = "A" And SitA.Checked = False Then
                s = "n"
            End If
            If mStatus = "B" And SitB.Checked = False Then
                s = "n"
            End If
            If mStatus = "C" And SitC.Checked = False Then
                s = "n"
            End If
            If mStatus = "D" And SitD.Checked = False Then
                s = "n"
            End If
            If mStatus = "X" And SitX.Checked = False Then
                s = "n"
            End If

C1:         If s = "s" Then
                sx_Select(i)
                sx_AppendBlank()

                sx_PutString("CLIENTE", mCli)
                sx_PutString("NOME", mCliName)
                sx_PutString("NUMERO", mNumber)
                If mDate <> xNodate Then
                    sx_PutDateString("DATA", mDate)
                End If
                ' Takes characters 7–10 and 4–5 of the date text, so a value in the form
                ' dd/mm/yyyy gives yyyy/mm.
                Dim mMes = Mid(mDate, 7, 4) & "/" & Mid(mDate, 4, 2)
                sx_PutString("MES", mMes)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutDouble("LIQ", mTotal)
                sx_PutDouble("IVA", mIva)
                If mPede <> xNodate Then
                    sx_PutDateString("PEDIDO", mPede)
                End If
                If mMlDate <> xNodate Then
                    sx_PutDateString("ML_DATE", mMlDate)
                End If
                sx_PutString("ML_HOUR", mMlHour)
                sx_PutString("ML_OPER", mMlOper)
                sx_PutString("ML_ADDR", mMlAddr)

            End If
' Reselecting the source area before Skip is needed because appending left the temp area current.
C2:         sx_Select(mArea)
            sx_Skip(1)


        End While

Closeall:
        sx_CloseAll()
        ' Fills the bar so it shows complete even when the record count is not a multiple of 50.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    Private Sub VendControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendControl.Click

        ' The first click widens the combo and moves the button; the second calls xPosVend to turn
        ' the chosen name into a code and go back to narrow. The list is then refilled with codes
        ' or names to match the new width.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")

        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                Me.sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                Me.sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' Same toggle as the salesperson button, except that turning back to narrow also moves
        ' focus to the salesperson combo.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")

        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            While sx_Eof() = 0
                Me.sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            ' Names are listed in PCFCLI2 order, the same tag xPosCli seeks when it turns a picked
            ' name back into a code.
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            While sx_Eof() = 0
                Me.sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Converts a client name still showing in the wide combo back to a code when the
        ' salesperson combo is entered.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' Converts a salesperson name still showing in the wide combo back to a code before Print
        ' runs.
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    Private Sub PCFL32S_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape closes the form in the same way Cancel does, but without setting the cancel
            ' flag.
            Case Keys.Escape
                Me.Dispose()
                Exit Sub
        End Select
    End Sub


    Public Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Me.Text = "RobotNet - Selection Criteria"
            Me.UltraLabel1.Text = "Quotations"
            Me.btnPrint.Text = "Print"
            Me.btnCancel.Text = "Cancel"
            Me.lCli.Text = "Client"
            Me.lVend.Text = "Salesperson"
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Criterio de Seleccion"
            Me.UltraLabel1.Text = "Ofertas"
            Me.btnPrint.Text = "Print"
            Me.btnCancel.Text = "Cancelar"
            Me.lCli.Text = "Client"
            Me.lVend.Text = "Salesperson"
        End If

    End Function


End Class
