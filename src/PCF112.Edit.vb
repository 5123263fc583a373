' Lets the user edit one document header record from table fPCFFCT, copy its shared fields onto
' the document's movement lines in fPCFMOV, step to the previous or next document, print it, and
' pick delivery addresses. Every handler follows the same pattern: XUSE opens a table and makes it
' current, sx_ calls act on that area, and the area is closed before returning. Form-level state
' ties the handlers together: mPointer1 holds the current header record number, while mNumber,
' mCliCode, mType and mStatus identify the document. Navigation updates mPointer1 before reloading
' document and client data.
Imports System.IO
Imports Microsoft.Win32.Registry
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Office.Interop
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports Apollo.ApolloAPI


Partial Public Class PCF112
    Inherits System.Windows.Forms.Form


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Anything other than Yes leaves the record untouched.
        If MsgBox("Are you sure you want to save the changes?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        ' mMsg collects every validation failure, one line each, so the user sees all the problems
        ' in a single box.
        mMsg = ""

        If Trim(sMethod.EditText) = "" Then mMsg = mMsg & "A Payment Method must be selected" & vbCrLf

        ' Only document type "$" requires a client name and gets the currency check.
        If mDocTp = "$" Then
            If Len(Trim(sName.Text)) = 0 Then mMsg = mMsg & "Please enter a Client Name" & vbCrLf

            ' Example: with currency GBP and a rate of 1.25, the rate is rewritten to 1 before
            ' saving, so F_CAMBIO stores 1.
            If sMoeda.Text = "GBP" And sCambio.Text <> 1 Then sCambio.Text = 1
        End If

        If Trim(mMsg) <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub

        Else
            ' Opens the header table read-write and moves to mPointer1. The record is locked
            ' before any write, then committed, unlocked and closed in that order.
            XUSE(fPCFFCT, "RW")
            sx_Go(mPointer1)
            sx_Rlock(sx_RecNo())
            sx_PutString("F_CONTACT", sContact.Text)
            sx_PutString("F_REF", sRef.Text)
            sx_PutDouble("F_DAYS_PP", sPrazo.Text)
            sx_PutString("F_METHOD", sMethod.EditText)
            sx_PutDateString("F_INV_DT", sDate.Text)
            sx_PutString("F_NAME", sName.Text)
            sx_PutString("F_ADDR_1", sAddr1.Text)
            sx_PutString("F_ADDR_2", sAddr2.Text)
            sx_PutString("F_CITY", sCity.Text)
            sx_PutString("F_POSTAL", sPostal.Text)
            sx_PutString("F_PTL_NM", sPtlNm.Text)
            sx_PutString("F_COUNTRY", sCountry.Text)
            sx_PutString("F_MOEDA", sMoeda.EditText)
            sx_PutDouble("F_CAMBIO", sCambio.Text)
            ' F_TAXA and F_ROUND always get "C" and 2, whatever the form shows.
            sx_PutString("F_TAXA", "C")
            sx_PutDouble("F_ROUND", 2)
            sx_PutDouble("F_PRAZO", sPrazo.Text)
            sx_PutString("F_VEND", sVend.EditText)
            sx_PutString("F_GROUP", sGroup.Text)
            sx_PutString("F_CLASS", sClass.EditText)
            sx_PutString("F_DEPT", sDept.EditText)
            sx_PutString("F_REGION", sRegion.Text)
            sx_PutString("F_COMM_1", sObs1.Text)
            sx_PutString("F_COMM_2", sObs2.Text)
            sx_PutString("F_COMM_3", sObs3.Text)

            ' The first sStocks option maps to "S" and any other option to "N". mStk is also
            ' written to every movement line and compared with mStocksOriginal afterwards.
            If sStocks.CheckedIndex = 0 Then
                mStk = "S"
            Else
                mStk = "N"
            End If

            sx_PutString("F_STOCK_TP", mStk)

            ' Type "P" always stores down type "1" with the entered amount, even when it is zero.
            ' Other types store "2" only for a nonzero amount; otherwise they store a blank type,
            ' 0 and a 30-space text.
            If sx_GetString("F_TYPE") = "P" Then
                sx_PutString("F_DOWN_TP", "1")
                sx_PutDouble("F_DOWN", sDown.Text)
                sx_PutString("F_DOWN_X", sDownX.Text)
            Else
                If sDown.Text <> 0 Then
                    sx_PutString("F_DOWN_TP", "2")
                    sx_PutDouble("F_DOWN", sDown.Text)
                    sx_PutString("F_DOWN_X", sDownX.Text)
                Else
                    sx_PutString("F_DOWN_TP", Space(1))
                    sx_PutDouble("F_DOWN", 0)
                    sx_PutString("F_DOWN_X", Space(30))
                End If
            End If

            sx_PutString("F_TRANSP", sTransp.Text)
            sx_PutString("F_CARG", sLocCarg.Text)
            sx_PutDateString("F_CARG_DT", sCargDt.Text)
            sx_PutString("F_CARG_HR", sCargHr.Text)
            sx_PutString("F_DCARG", sLocDecarg.Text)
            sx_PutDateString("F_DCARG_DT", sCargDt.Text)

            sx_PutString("F_LOCAL", sEntregaLocal.Text)
            sx_PutString("F_LADDR_1", sEntregaAddr1.Text)
            sx_PutString("F_LADDR_2", sEntregaAddr2.Text)
            sx_PutString("F_LCITY", sEntregaCity.Text)
            sx_PutString("F_LPOSTAL", sEntregaPostal.Text)
            sx_PutString("F_LPTL_NM", sEntregaPtlNm.Text)
            sx_PutString("F_LCOUNTRY", sEntregaCountry.Text)
            ' A checked box stores "N" in F_C_REC; an unchecked box stores a single space.
            If cbContasReceber.Checked = True Then
                sx_PutString("F_C_REC", "N")
            Else
                sx_PutString("F_C_REC", Space(1))
            End If

            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

            ' Index PCFMOV2 is sought on "2" plus the document number. The loop runs while type
            ' and number still match, so only this document's lines are touched. Each line is
            ' locked, updated, committed and unlocked on its own.
            XUSE(fPCFMOV, "RW")
            sx_SetOrder(sx_TagArea("PCFMOV2"))
            sx_Seek("2" & mNumber)
            Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And Not sx_Eof()
                sx_Rlock(sx_RecNo())
                sx_PutDateString("A_DATE", sDate.Text)
                sx_PutString("A_STOCK_TP", mStk)
                sx_PutString("A_MOEDA", sMoeda.EditText)
                sx_PutDouble("A_CAMBIO", sCambio.Text)
                sx_PutString("A_VEND", sVend.EditText)
                sx_PutString("A_GROUP", sGroup.Text)
                sx_PutString("A_CLASS", sClass.EditText)
                sx_PutString("A_DEPT", sDept.EditText)
                sx_PutString("A_REGION", sRegion.Text)
                sx_Commit()
                sx_Unlock(sx_RecNo())
                sx_Skip(1)
            Loop
            ' Closes every open area, including the movement table.
            sx_CloseAll()

            ' Recalculation runs only when the stock type differs from the value loaded with the
            ' document.
            If mStk <> mStocksOriginal Then
                xRecalcula()
            End If

            ' Notes are written only when their trimmed text changed, keyed by "F" and the
            ' document number.
            If mOrigNotes <> Trim(sNotes.Text) Then
                xSaveNotes("F", mNumber, Trim(sNotes.Text))
            End If

        End If


    End Sub

    ''' <summary>
    ''' Reads the document's movement lines through index PCFMOV1, keyed on "2", client code, number
    ''' and document type, and gathers their product codes into Mat5. Mat5 is filled from index 1
    ''' upward, and slot 0 is never used. Always returns 0.
    ''' </summary>
    Function xRecalcula()

        Dim mCount As Integer
        Dim mArea

        Dim Mat5() As String
        mCount = 0

        mArea = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek("2" & mCliCode & mNumber & mType)
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = mCliCode And sx_GetString("A_NUMBER") = mNumber And sx_GetString("A_DOC_TP") = mType And Not sx_Eof
            ' Len is used as a condition, so any non-blank product code counts as true.
            If Len(Trim(sx_GetString("A_PRODUCT"))) Then
                ' A product is skipped only when mEcoProd is non-blank and matches it. Example:
                ' with mEcoProd "ECO", a line with product "ECO" is left out; with mEcoProd blank,
                ' every product is kept.
                If Not (Len(Trim(mEcoProd)) <> 0 And Trim(sx_GetString("A_PRODUCT")) = Trim(mEcoProd)) Then
                    mCount = mCount + 1
                    ' ReDim Preserve grows the array by one slot per kept product, keeping earlier
                    ' entries.
                    ReDim Preserve Mat5(mCount)
                    Mat5(mCount) = sx_GetString("A_PRODUCT")
                End If
            End If
            sx_Skip(1)
        Loop

        sx_Close()

        ' Walks the collected entries from last to first, selecting area mArea on each pass. With
        ' no products collected, the loop does not run.
        Do While mCount > 0
            If Len(Trim(Mat5(mCount))) Then
            End If
            sx_Select(mArea)
            mCount = mCount - 1
        Loop

        Return 0


    End Function


    ''' <summary>
    ''' Has no Handles clause. Closed ("C") and pending ("B") documents are refused with a message;
    ''' other statuses pass through with no further action.
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If mStatus = "C" Then
            MsgBox("Document is Closed. Cannot be edited.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If mStatus = "B" Then
            MsgBox("Document Pending (Not Received). Cannot be edited.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' mSeq picks the browse order: 1 uses PCFFCT3, 2 uses PCFFCT1, 3 uses PCFFCT2. Any other value
    ''' keeps the order XUSE left. Steps one record back from mPointer1 in that order.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        sx_Go(mPointer1)
        sx_Skip(-1)
        ' At the start of the file, mPointer1 is left unchanged, so the same document stays on
        ' screen.
        If sx_Bof Then
            sx_Close()
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            Exit Sub
        Else
            mPointer1 = sx_RecNo()
        End If
        sx_Close()

        ' Runs only after mPointer1 holds the new record and the header table is closed.
        xLoadDocumentData()
        xLoadClientData()

        xDefineDocName(mType)

        ' mDocName comes from xDefineDocName just above. Example: type name "Invoice", client
        ' "C01", name "ClientName", number 123 gives "Invoice C01-ClientName (123)".
        NicePanel2.HeaderText = mDocName & " " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")"


    End Sub

    ''' <summary>
    ''' Mirrors btnPrev_Click but steps forward and stops with a message at end of file.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof Then
            sx_Close()
            MsgBox("End of File", MsgBoxStyle.Information)
            Exit Sub
        Else
            mPointer1 = sx_RecNo()
        End If
        sx_Close()

        xLoadDocumentData()
        xLoadClientData()

        xDefineDocName(mType)

        NicePanel2.HeaderText = mDocName & " " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")"


    End Sub

    ''' <summary>
    ''' The item screen opens modally, so this form stays hidden until that screen closes.
    ''' </summary>
    Private Sub btnItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItems.Click
        Me.Hide()

        Dim oForm As New PCF120
        oForm.ShowDialog()
        Me.Dispose()   ' hidden while the next screen was open; disposed now, as first written (Mono: a disposed owner breaks that screen's menus)
    End Sub

    ''' <summary>
    ''' Has no Handles clause; it only closes the form.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

    Private Function xProtect()

    End Function

    ''' <summary>
    ''' Focuses the tab control, then the first field on the selected tab: date on tab 0, location
    ''' on tab 1, first remark on tab 3. Tab 2 gets no field focus.
    ''' </summary>
    Private Function xOpenEdit()

        UltraTabControl1.Focus()

        If UltraTabControl1.SelectedTab.Index = 0 Then
            sDate.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 1 Then
            sLocal.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 2 Then
        ElseIf UltraTabControl1.SelectedTab.Index = 3 Then
            sObs1.Focus()
        End If

    End Function
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Printing is refused while the document is open ("A").
        If mStatus = "A" Then
            MsgBox("Document Open - cannot print.", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' The report layout name comes from field R_FORM_FCT of the first record in fPCFCNF2 and
        ' is left in mReport for xPrintDoc.
        XUSE(fPCFCNF2, "SHARE")
        sx_GoTop()
        mReport = Trim(sx_GetString("R_FORM_FCT"))

        sx_Close()

        xPrintDoc("1", "1", False, False)


    End Sub
    ''' <summary>
    ''' Key 27 is Escape and closes the form. For keys typed in child controls to reach this
    ''' handler, the form's KeyPreview must be on.
    ''' </summary>
    Private Sub PCFL22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = 27 Then
            Me.Dispose()
        ElseIf e.KeyCode = 13 Or e.KeyCode = 40 Then 'Enter or Down Arrow
            ' Simulating Tab lets Enter and Down Arrow move focus forward, and Shift+Tab lets Up
            ' Arrow move it back.
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = 38 Then 'Up Arrow
            SendKeys.Send("+{TAB}")

        End If
    End Sub

    Function xSetTooltips()

    End Function


    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout

        ' Sets fixed widths and right-aligns the two numeric columns, Quant and Value.
        Grid2.DisplayLayout.Bands(0).Columns("Product").Width = 74
        Grid2.DisplayLayout.Bands(0).Columns("Name").Width = 270
        Grid2.DisplayLayout.Bands(0).Columns("Quant").Width = 90
        Grid2.DisplayLayout.Bands(0).Columns("Value").Width = 93

        Grid2.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid2.DisplayLayout.Bands(0).Columns("Value").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

    End Sub

    Private Sub btnCliObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliObs.Click

        Dim oForm As New PCFCLI_Ficha
        oForm.ShowDialog()

    End Sub

    Private Sub Grid2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.Click

        Dim mTest As Double
        mTest = Grid2.Rows.Count

    End Sub

    ''' <summary>
    ''' Looks up the selected delivery location by client code plus location code in fPCFALT. When
    ''' nothing is found the delivery fields keep their current values.
    ''' </summary>
    Private Sub sLocal_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles sLocal.ClickEvent

        Dim mLocal = sLocal.EditText

        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode & mLocal)
        If Not sx_Eof Then

            sEntregaLocal.Text = sx_GetString("A_LOCAL")
            sEntregaAddr1.Text = sx_GetString("A_ADDR_1")
            sEntregaAddr2.Text = sx_GetString("A_ADDR_2")
            sEntregaCity.Text = sx_GetString("A_CITY")
            sEntregaPostal.Text = sx_GetString("A_POSTAL")
            sEntregaPtlNm.Text = sx_GetString("A_PTL_NM")
            sEntregaCountry.Text = sx_GetString("A_COUNTRY")

        End If
        sx_Close()
    End Sub

    Private Sub btnLocais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocais.Click

        ' The location list is reloaded after the dialog closes, so locations added or changed
        ' there show up.
        Dim oForm As New PCFCLI_Addresses
        oForm.ShowDialog()

        xLoadLocais()
    End Sub

    ''' <summary>
    ''' Location "00" stands for the client's main address, so the main address fields are copied
    ''' into the delivery fields.
    ''' </summary>
    Private Sub btnSede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSede.Click
        sLocal.EditText = "00"
        sEntregaLocal.Text = "00"
        sEntregaAddr1.Text = sAddr1.Text
        sEntregaAddr2.Text = sAddr2.Text
        sEntregaCity.Text = sCity.Text
        sEntregaPostal.Text = sPostal.Text
        sEntregaPtlNm.Text = sPtlNm.Text
        sEntregaCountry.Text = sCountry.Text
    End Sub

    ''' <summary>
    ''' Writes the on-screen contact details back to the client record found by code on PCFCLI1.
    ''' sx_Found returns -1, VB's True, on a match. Phone slots 2 to 4 hold fax, lowercased email
    ''' and mobile.
    ''' </summary>
    Private Sub btnSaveCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCli.Click
        XUSE(fPCFCLI, "RW")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Found = -1 Then
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            sx_PutString("C_PHONE1", sPhone.Text)
            sx_PutString("C_PHONE2", sFax.Text)
            sx_PutString("C_PHONE3", sEmail.Text.ToLower)
            sx_PutString("C_PHONE4", sMovel.Text)
            sx_Commit()
        End If
        sx_Close()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the payment method combo in table order. MaxVisible equals the record count, so every
    ''' row shows without scrolling. mCount tracks the row AddRow just created, starting at 0.
    ''' </summary>
    Function xLoadMethods()

        Dim mCount, mDimension

        XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Method"
        sMethod.MaxVisible = sx_RecCount
        sx_GoTop()
        mCount = 0
        Do While Not sx_Eof
            sMethod.AddRow()
            sMethod.set_ItemText(mCount, 0, sx_GetString("C_CODE"))
            sMethod.set_ItemText(mCount, 1, sx_GetString("C_NAME"))
            mCount = mCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

    End Function

    ''' <summary>
    ''' Same fill pattern for salespeople, using the A_CODE and A_NAME fields.
    ''' </summary>
    Function xLoadVends()

        Dim mCount, mDimension

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        mDimension = sx_RecCount
        sVend.MaxVisible = mDimension
        sx_GoTop()
        mCount = 0
        Do While Not sx_Eof
            sVend.AddRow()
            sVend.set_ItemText(mCount, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(mCount, 1, sx_GetString("A_NAME"))
            mCount = mCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

    End Function

    ''' <summary>
    ''' Same fill pattern for currencies. Only one header caption is given, though column 1 also
    ''' receives the currency name.
    ''' </summary>
    Function xLoadMoedas()

        Dim mCount, mDimension

        XUSE(fPCFCMB, "SHARE")
        mDimension = sx_RecCount

        sMoeda.AllHeaderCaptions = "Currency"
        sMoeda.MaxVisible = mDimension

        Dim mCmbArray(mDimension) As String

        sx_GoTop()
        mCount = 0
        Do While Not sx_Eof
            sMoeda.AddRow()
            sMoeda.set_ItemText(mCount, 0, sx_GetString("C_MOEDA"))
            sMoeda.set_ItemText(mCount, 1, sx_GetString("C_NAME"))
            mCount = mCount + 1
            sx_Skip(1)
        Loop

        sx_Close()

    End Function

    ''' <summary>
    ''' Same fill pattern for departments, using the A_CODE and A_NAME fields.
    ''' </summary>
    Function xLoadDepts()

        Dim mCount, mDimension

        XUSE(fPCFDPT, "SHARE")
        sx_GoTop()

        sDept.AllHeaderCaptions = "Cod;Department"
        mDimension = sx_RecCount
        sDept.MaxVisible = mDimension
        sx_GoTop()
        mCount = 0
        Do While Not sx_Eof
            sDept.AddRow()
            sDept.set_ItemText(mCount, 0, sx_GetString("A_CODE"))
            sDept.set_ItemText(mCount, 1, sx_GetString("A_NAME"))
            mCount = mCount + 1
            sx_Skip(1)
        Loop

        sx_Close()

    End Function

End Class
