Imports Apollo.ApolloAPI

''' <summary>
''' Supplier card: the supplier at record mPointerP2 of PCFFOR, to view, modify and save (the name
''' is required), with its notes (PCFMEM type "F"). Prev/Next step through the suppliers in the
''' list's order; the buttons open its current account, orders, documents and transactions.
''' </summary>
Public Class PCFFOR_Ficha_Supplier

    ''' <summary>
    ''' xFields and xBoxes pair by position: field n is shown in and saved from box n. Both hold 11
    ''' entries and must keep the same order and length.
    ''' </summary>
    Private ReadOnly xFields() As String = {"F_NAME", "F_CONTACT", "F_SIN", "F_ADDR_1", "F_ADDR_2", "F_CITY", "F_POSTAL", "F_PTL_NM", "F_COUNTRY", "F_PHONE1", "F_CLASS"}

    ''' <summary>
    ''' A new array is built on each call.
    ''' </summary>
    Private Function xBoxes() As TextBox()
        Return New TextBox() {sForNm, sContact, sSin, sAddr1, sAddr2, sCity, sPostal, sPtlNm, sCountry, sPhone, sClass}
    End Function

    Private Sub PCFFOR_Ficha_Supplier_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combos are filled before xShow so xcSetCombo can select the stored codes.
        xcCombo(sType, fPCFTIP, "T_CODE", "T_NAME")
        xcCombo(sRegion, fPCFREG, "R_CODE", "R_NAME")
        xcCombo(sVend, fPCFVEN, "A_CODE", "A_NAME")
        ' The code is only shown. Save writes back to the record at mPointerP2 and never writes
        ' F_SUPPLIER.
        sForCode.ReadOnly = True
        xShow()
    End Sub

    Private Sub xShow()
        XUSE(fPCFFOR, "SHARE")
        sx_Go(mPointerP2)
        ' zFornCode and zFornName are shared values. The code also keys the notes read and saved
        ' below.
        zFornCode = sx_GetString("F_SUPPLIER") : zFornName = sx_GetString("F_NAME")
        sForCode.Text = Trim(zFornCode)
        Dim t() As TextBox = xBoxes()
        For n As Integer = 0 To t.Length - 1
            ' Values are trimmed on display, but btnSave writes the box text as typed.
            t(n).Text = Trim(sx_GetString(xFields(n)))
        Next
        xcSetCombo(sType, sx_GetString("F_TYPE"))
        xcSetCombo(sRegion, sx_GetString("F_REGION"))
        xcSetCombo(sVend, sx_GetString("F_VEND"))
        sPlafond.Text = Format(sx_GetDouble("F_PLAFOND"), "0.00")
        ' Any status other than "X" shows as active, and save writes only "A" or "X".
        sActive.Checked = sx_GetString("F_STATUS") <> "X"
        sx_Close()
        lHeader.Text = "Supplier " & Trim(zFornCode) & " - " & Trim(zFornName)
        xGetNotes("F", zFornCode)
        ' The trimmed original is kept so save rewrites the notes only when they changed.
        sNotes.Text = mNotesText : mOrigNotes = Trim(mNotesText)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The name is checked before the table is opened, so a blank name writes nothing.
        If Trim(sForNm.Text) = "" Then MsgBox("Supplier name must be entered", MsgBoxStyle.Exclamation, mSystemName) : sForNm.Focus() : Exit Sub
        XUSE(fPCFFOR, "RW")
        sx_Go(mPointerP2)
        sx_Rlock(sx_RecNo())
        Dim t() As TextBox = xBoxes()
        For n As Integer = 0 To t.Length - 1
            sx_PutString(xFields(n), t(n).Text)
        Next
        sx_PutString("F_TYPE", xcCode(sType)) : sx_PutString("F_REGION", xcCode(sRegion)) : sx_PutString("F_VEND", xcCode(sVend))
        ' Commas are dropped as thousand separators before Val: "1,250.50" gives 1250.5. Val stops
        ' at the first non-numeric character, so text such as "abc" gives 0.
        sx_PutDouble("F_PLAFOND", Val(Replace(sPlafond.Text, ",", "")))
        sx_PutString("F_STATUS", IIf(sActive.Checked, "A", "X"))
        ' The record is committed before the lock is released and the table closed.
        sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()
        If Trim(sNotes.Text) <> mOrigNotes Then xSaveNotes("F", zFornCode, Trim(sNotes.Text))
        MsgBox("Supplier Card updated", MsgBoxStyle.Information, mSystemName)
        ' Reading the record again shows the values as stored.
        xShow()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim r As Integer = xcStep(fPCFFOR, "PCFFOR", mPointerP2, -1)
        If r > 0 Then mPointerP2 = r : xShow()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim r As Integer = xcStep(fPCFFOR, "PCFFOR", mPointerP2, 1)
        If r > 0 Then mPointerP2 = r : xShow()
    End Sub

    Private Sub btnCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCC.Click
        ' mTipoConta is set to "F" so the current account shows supplier entries even after an
        ' earlier "D".
        mTipoConta = "F"
        Dim f As New PCFFOR_Conta_Corrente : f.ShowDialog()
    End Sub

    Private Sub btnEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnc.Click
        Dim f As New PCFFOR_Encomendas : f.ShowDialog()
    End Sub

    Private Sub btnFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFact.Click
        Dim f As New PCFFOR_Invoices : f.ShowDialog()
    End Sub

    Private Sub btnTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrans.Click
        Dim f As New PCFFOR_Transacções : f.ShowDialog()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFFOR_Ficha_Supplier_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the card like Return, without saving.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
