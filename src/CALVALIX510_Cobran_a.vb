' Lets a user settle a client's outstanding invoices and credit notes against one payment: a
' cheque, a post-dated cheque, a bill, cash or a credit note. Load fills the bank and currency
' pickers and two grids. Grid2 lists the client's status-B documents from PCFFCT. Grid1 lists
' those marked with F_RECONC "*", together with the amount allocated to each in F_SUS. Dragging
' from Grid2 to Grid1, the modify and delete menu items and the amount fields all work on those
' two fields and reload both grids, which recomputes the control amount. Closing validates the
' entry and calls xApplyRec to post everything and clear the marks, while cancelling only clears
' the marks.
Imports Apollo.ApolloAPI

Public Class CALVALIX510_Cobrança
    ''' <summary>
    ''' Backs Grid2 with one row per outstanding invoice or credit note, rebuilt from PCFFCT by
    ''' xLoadInvoices every time the marks change.
    ''' </summary>
    Dim DT1 As New DataTable("Invoices")
    ''' <summary>
    ''' mRecNo is the PCFFCT record number of the row being dragged. mRecRec is the PCFREC record
    ''' number of the receipt last appended by xApplyRec. mRecibo is the receipt number that
    ''' btnFecha_Click prints.
    ''' </summary>
    Dim mRecNo As Double, mRecRec As Double, mRecibo As String = ""
    ''' <summary>
    ''' Stays False until Load finishes. xLoadReconciliados, which the amount-field Change events
    ''' also call, checks it and skips the control-amount calculation until then.
    ''' </summary>
    Dim mFormLoaded As Boolean = False
    ''' <summary>
    ''' F_SUS of the document being modified, kept from xDecideWhatToDo to btnOK_Click to bound the
    ''' new value.
    ''' </summary>
    Dim mValorActual As Double

    Private Sub CALVALIX510_Cobrança_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any error jumps to the end of the handler, so the rest of the setup, including setting
        ' mFormLoaded, does not run.
        On Error GoTo Err_Renamed
        sCliCode.Text = mCliCode
        sCliName.Text = mCliName

        ' The client is looked up by code only to keep its record number in mPointerP2, which
        ' btnGeneric_Click later passes to xLoadClientData.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Found() Then
            mPointerP2 = sx_RecNo()
            sx_Close()
        Else
            ' An unknown client stops the load here, so the grids stay empty and mFormLoaded stays
            ' False.
            sx_Close()
            MsgBox("Erro")
            Return
        End If

        ' Starts in cheque mode (index 0), which btnFecha_Click maps to type R.
        sTipoCob.CheckedIndex = 0

        sDate.Text = Today
        ' The amount fields start at zero, as the numeric edits show them (the control amount is computed from them).
        sValor.Text = 0 : sDesct.Text = 0

        'Banks
        XUSE(fPCFBAN, "SHARE")
        sBank.AllHeaderCaptions = "Cod;Bank"
        ' Adds one row per bank record in table order, with the code in column 0 and the name in
        ' column 1. xApplyRec stores sBank.EditText as R_BANK and C_BANK.
        sBank.MaxVisible = sx_RecCount()
        sx_GoTop()
        i = 0
        Do While Not sx_Eof()
            sBank.AddRow()
            sBank.set_ItemText(i, 0, sx_GetString("B_CODE"))
            sBank.set_ItemText(i, 1, sx_GetString("B_NAME"))
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        '-------- Moeda
        sMoeda.AllHeaderCaptions = "Currency"
        sMoeda.MaxVisible = 3
        ' Moeda(3) has four slots, but only indexes 0 to 2 are filled and listed.
        Dim Moeda(3) As String
        Moeda(0) = "GBP"
        Moeda(1) = "EUR"
        Moeda(2) = "USD"

        For i = 0 To 2
            sMoeda.AddRow()
            sMoeda.set_ItemText(i, 0, Moeda(i))
        Next i
        ' GBP is the default; sMoeda_SelChange treats it as the base currency with rate 1 and
        ' fetches a rate for the others.
        sMoeda.EditText = Moeda(0)
        ' Setting EditText raises no SelChange, so the rate of GBP is set here, as pcf110 does.
        sCambio.Text = 1

        Dim c As System.Data.DataColumn
        ' These column names are the ones xLoadInvoices fills; Recno is the one the drag handlers
        ' read back.
        c = New DataColumn("St", GetType(String))
        c.MaxLength = 1
        DT1.Columns.Add(c)

        c = New DataColumn("Invoice", GetType(String))
        c.MaxLength = 8
        DT1.Columns.Add(c)

        c = New DataColumn("Tp", GetType(String))
        c.MaxLength = 10
        DT1.Columns.Add(c)

        c = New DataColumn("Amount", GetType(Double))
        DT1.Columns.Add(c)

        c = New DataColumn("Due", GetType(Double))
        DT1.Columns.Add(c)

        c = New DataColumn("Reconc", GetType(Double))
        DT1.Columns.Add(c)

        c = New DataColumn("Date", GetType(Date))
        DT1.Columns.Add(c)

        c = New DataColumn("Recno", GetType(Int32))
        DT1.Columns.Add(c)

        Grid2.DisplayLayout.Bands(0).Columns("St").Width = 20
        Grid2.DisplayLayout.Bands(0).Columns("Invoice").Width = 80
        Grid2.DisplayLayout.Bands(0).Columns("Tp").Width = 30
        Grid2.DisplayLayout.Bands(0).Columns("Amount").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Due").Width = 80
        Grid2.DisplayLayout.Bands(0).Columns("Reconc").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Date").Width = 100

        ' Leaves only Grid1's fixed header row; xLoadReconciliados resets to this same count
        ' before adding rows.
        Grid1.Rows.Count = 1

        ' Grid1 is read-only and shows no cursor until miModify or miDelete switch its highlight
        ' on.
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Grid2.Focus()
        Me.Cursor = Cursors.Default

        Grid1.AllowDrop = True
        sDate.Text = Today
        ' The deposit or due date defaults to 30 days after today. For a post-dated cheque,
        ' btnFecha_Click requires it to be later than sDate.
        sDeposito.Text = DateAdd(DateInterval.Day, 30, Today)
        sTipoDeposito.CheckedIndex = 0

        NicePanel4.Visible = False

        ' Both loads run before mFormLoaded is set, so sControl is first computed on the next
        ' amount change or reload.
        xLoadInvoices()
        xLoadReconciliados()
        mFormLoaded = True

Err_Renamed:
    End Sub

    ''' <summary>
    ''' Counts the marked documents first; closing with none marked is refused.
    ''' </summary>
    Private Sub btnFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFecha.Click
        'Close / apply reconciliation
        Dim mRecord As Object = 0

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        ' PCFFCT5 is seeked with "B" plus the trimmed client code. The loop stops at the first
        ' record of another client or status, so only this client's status-B documents are read,
        ' the same pattern every load below uses.
        sx_Seek("B" & Trim(mCliCode))
        Do While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()
            If sx_GetString("F_RECONC") = "*" Then
                mRecord = mRecord + 1
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        If mRecord = 0 Then
            MsgBox("Nothing done. Cannot close reconciliation.", MsgBoxStyle.Critical)
            Return
        End If

        Dim mControl As Object
        'Verificar Control
        If sControl.Text <> 0 Then
            mControl = Val(sValor.Text) + Val(sDesct.Text) - CDbl(sControl.Text)
            MsgBox("Control Amount must come to zero. Payment should be " & Format(mControl, "###,##0.00"), MsgBoxStyle.Exclamation)
            Return
        End If

        'Verificar Discount
        If IsNumeric(sDesct.Text) AndAlso IsNumeric(sValor.Text) AndAlso CDbl(sDesct.Text) > CDbl(sValor.Text) Then
            mMsg = "Discount amount cannot be greater than Payment amount."
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Return
        End If


        mMsg = ""
        'Controlar a área dos Cheques
        If sTipoCob.CheckedIndex = 0 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Bank Code must be entered. Add it to Banks table." & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg = mMsg & "Cheque number or Payment number must be entered." & vbCrLf
            End If
            If Val(sValor.Text) <= 0 Then
                mMsg = mMsg & "Value must be greater than zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 1 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Bank Code must be entered. Add it to Banks table." & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg = mMsg & "Cheque number or Payment number must be entered." & vbCrLf
            End If
            If CDate(sDate.Text) >= CDate(sDeposito.Text) Then
                mMsg = mMsg & "Deposit date must be equal or greater than date the received" & vbCrLf
            End If
            If Val(sValor.Text) <= 0 Then
                mMsg = mMsg & "Value must be greater than zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 3 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Bank Code must be entered. Add it to Banks table." & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg = mMsg & "Cheque number or Payment number must be entered." & vbCrLf
            End If
            If Val(sValor.Text) <= 0 Then
                mMsg = mMsg & "Value must be greater than zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 4 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Bank Code must be entered. Add it to Banks table." & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg = mMsg & "Credit Note number must be entered." & vbCrLf
            End If
            If Val(sValor.Text) <= 0 Then
                mMsg = mMsg & "Value must be greater than zero" & vbCrLf
            End If
        End If

        'Avisos
        If mMsg <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            Return
        End If

        'Procedimendo de Fecho
        If sTipoCob.CheckedIndex = 0 Then
            xApplyRec("R")
        ElseIf sTipoCob.CheckedIndex = 1 Then
            xApplyRec("P")
        ElseIf sTipoCob.CheckedIndex = 2 Then
            xApplyRec("L")
        ElseIf sTipoCob.CheckedIndex = 3 Then
            xApplyRec("R")
        ElseIf sTipoCob.CheckedIndex = 4 Then
            xApplyRec("C")
        End If


        ' xApplyRec has already cleared every mark, so these reloads show the remaining balances
        ' before the form is disposed.
        xLoadReconciliados()
        xLoadInvoices()
        mMsg = "Reconciliation completed!" & vbCrLf & "Do you want to print the Receipt now?"
        If vbYes = MsgBox(mMsg, MsgBoxStyle.YesNo, "RobotNet") Then
            ' mRecibo holds the receipt number that xApplyRec wrote.
            xPrintRec(mRecibo, Nothing, 1, "Rec")
        End If

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Clears F_RECONC and F_SUS on all of this client's status-B documents, so nothing picked on
    ''' this form survives cancelling.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Abandonar reconciliação
        XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" & Trim(mCliCode))
        Do While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()
            sx_PutString("F_RECONC", Space(1))
            sx_PutDouble("F_SUS", 0)
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_Close()


        Me.Dispose()
    End Sub

    ''' <summary>
    ''' mPointerP2 is saved before the client card dialog and restored after it, so this form keeps
    ''' the value it had before the dialog.
    ''' </summary>
    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim RecNo As Object
        RecNo = mPointerP2

        Dim c As New PCFCLI_Ficha
        c.ShowDialog()

        mPointerP2 = RecNo

    End Sub

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' SingleAutoDrag lets one selected row be dragged, which raises SelectionDrag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Dim index As Object

        ' DoDragDrop returns only when the drop is over, so Grid1_DragDrop has already run by the
        ' next line. The record number it used came from Grid1_DragOver, which reads the same
        ' active row.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        index = Grid2.ActiveRow.Index

        mRecNo = Grid2.Rows(index).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' Marks the dragged document into the reconciliation and allocates to it its outstanding
    ''' amount, capped at the control amount still left.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        'Efectuar a Escrita da Reconciliação

        If Val(sValor.Text) = 0 Then
            MsgBox("Please enter the Payment amount first.", MsgBoxStyle.Critical)
            Return
        End If

        If sControl.Text <= 0 Then
            MsgBox("Control Amount reached zero.", MsgBoxStyle.Critical)
            Return
        End If

        Dim tipo As String, numero As String, Due As Object
        XUSE(fPCFFCT, "RW")
        sx_Go(mRecNo)
        numero = sx_GetString("F_NUMBER")
        tipo = sx_GetString("F_TYPE")
        ' Example: F_TOTLIQ 1000 and F_RECVD 400 give 600 due. With 250 left in sControl, the
        ' document gets F_SUS 250 and sControl drops to zero after the reload.
        Due = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")
        If Due > sControl.Text Then
            Due = sControl.Text
        End If
        ' A document that is already marked is refused, so it cannot be allocated twice.
        If sx_GetString("F_RECONC") = "*" Then
            sx_Close()
            MsgBox("This document has already been used.", MsgBoxStyle.Information)
            Return
        End If


        sx_PutString("F_RECONC", "*")
        sx_PutDouble("F_SUS", Due)
        sx_Commit()
        sx_Close()
        xLoadInvoices()
        xLoadReconciliados()
    End Sub

    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        Dim index As Object
        ' Accepts the drop as a copy and keeps mRecNo in step with Grid2's active row throughout
        ' the drag.
        e.Effect = DragDropEffects.Copy

        index = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(index).Cells("Recno").Text

    End Sub
    ''' <summary>
    ''' Adapts the labels and fields to the payment mode. Index 2 (bill) does not touch
    ''' sBank.Enabled, so it keeps whatever the previous mode set.
    ''' </summary>
    Private Sub sTipoCob_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sTipoCob.ValueChanged
        If sTipoCob.CheckedIndex() = 0 Then 'Cheque
            Label2.Text = "Cheque number"
            sBank.Enabled = True
            Label6.Text = "Cheque Date"
            Label7.Text = "Cheque Amount"
            Label8.Visible = False
            sDeposito.Visible = False
            sTipoDeposito.Visible = True
        ElseIf sTipoCob.CheckedIndex() = 1 Then 'Predatado
            Label2.Text = "Cheque number"
            sBank.Enabled = True
            Label6.Text = "Payment Date"
            Label7.Text = "Cheque Amount"
            Label8.Text = "Deposit in"
            Label8.Visible = True
            sDeposito.Visible = True
            sTipoDeposito.Visible = False
        ElseIf sTipoCob.CheckedIndex() = 2 Then 'Letra
            Label2.Text = "Bill number" : Label6.Text = "Issue date" : Label7.Text = "Bill Amount" : Label8.Text = "Due date"
            Label8.Visible = True : sDeposito.Visible = True : sTipoDeposito.Visible = False
        ElseIf sTipoCob.CheckedIndex() = 3 Then 'C_CASH
            Label2.Text = "Payment Number"
            sBank.Enabled = True
            Label6.Text = "Payment date"
            Label7.Text = "Amount Paid"
            Label8.Visible = False
            sDeposito.Visible = False
            sTipoDeposito.Visible = False
        ElseIf sTipoCob.CheckedIndex() = 4 Then 'Credito
            Label2.Text = "Credito Note number"
            sBank.Enabled = False
            Label6.Text = "Received on"
            Label7.Text = "Credit Amount"
            Label8.Visible = False
            sDeposito.Visible = False
            sTipoDeposito.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds DT1 from the client's status-B documents of type F or C and puts the sum of their
    ''' unreconciled remainders in Grid2's footer.
    ''' </summary>
    Function xLoadInvoices()
        Dim somaTotLiq As Object
        somaTotLiq = 0

        'Limpar a Tabela
        DT1.Clear()

        'Preenchimento da Tabela
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" & Trim(mCliCode))
        ' When the seek lands past the last record there is nothing to list; DT1 is already empty
        ' and the footer keeps its old text.
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("No invoices outstanding for this client.", MsgBoxStyle.Information)
            Exit Function
        End If
        Do While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()
            If sx_GetString("F_TYPE") = "F" Or sx_GetString("F_TYPE") = "C" Then
                Dim row As DataRow
                row = DT1.NewRow

                row("St") = sx_GetString("F_RECONC")
                row("Invoice") = sx_GetString("F_NUMBER")
                row("Tp") = sx_GetString("F_TYPE")
                ' Amount is what is still owed, Due subtracts the current allocation, and Reconc
                ' is that allocation. For example, F_TOTLIQ 1000, F_RECVD 400 and F_SUS 250 give
                ' 600, 350 and 250.
                row("Amount") = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")
                row("Due") = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD") - sx_GetDouble("F_SUS")
                row("Reconc") = sx_GetDouble("F_SUS")
                row("Date") = xx_GetDateString("F_INV_DT")
                ' This record number is what the drag handlers pass on to Grid1_DragDrop through
                ' mRecNo.
                row("Recno") = sx_RecNo()

                DT1.Rows.Add(row)

                somaTotLiq = somaTotLiq + (sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD") - sx_GetDouble("F_SUS"))
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        Grid2.DataSource = DT1


        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Blue

        Grid2.Focus()

        ' Makes the first row active, since the drag handlers read Grid2.ActiveRow.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

        NicePanel3.FooterText = "Amount Due " & Format(somaTotLiq, "#,###,##0.00")

    End Function

    ''' <summary>
    ''' Lists every marked document in Grid1 with its allocation, showing credit notes as negative.
    ''' It puts the total in the footer and, once the form is loaded, recomputes the control amount.
    ''' </summary>
    Function xLoadReconciliados()
        'Preencher o Grid c/ Partes já reconciliadas
        Dim linha As String, Tipo As Object, Valor As Object, SomaReconc As Object, ST As Object
        SomaReconc = 0
        ST = 0

        Grid1.Rows.Count = 1

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" & Trim(mCliCode))
        Do While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()

            If sx_GetString("F_RECONC") = "*" Then
                If sx_GetString("F_TYPE") = "F" Then
                    Tipo = "Invoice"
                    Valor = sx_GetDouble("F_SUS")
                ElseIf sx_GetString("F_TYPE") = "C" Then
                    Tipo = "Credit"
                    ' Credit notes reduce the reconciled total: an invoice allocation of 300 and a
                    ' credit of 50 add up to 250.
                    Valor = sx_GetDouble("F_SUS") * -1
                Else
                    Tipo = sx_GetString("F_TYPE")
                    Valor = sx_GetDouble("F_SUS")
                End If

                ' The row text is tab-separated and starts with a tab, leaving the first column
                ' empty. The last column holds the record number that xDecideWhatToDo reads back.
                linha = vbTab
                linha = linha & sx_GetString("F_NUMBER") & vbTab
                linha = linha & Tipo & vbTab
                linha = linha & Valor & vbTab
                linha = linha & sx_RecNo()
                Grid1.AddItem(linha)

                SomaReconc = SomaReconc + Valor
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        NicePanel2.FooterText = "Value Reconciled " & Format(SomaReconc, "#,###,##0.00")

        If mFormLoaded Then
            Dim vpp As String = sValor.Text, vdesc As Object
            vdesc = sDesct.Text

            ' Control is payment minus discount minus reconciled. For example, a payment of 500, a
            ' discount of 20 and 250 reconciled leave 230; btnFecha_Click needs this at zero.
            ST = Val(vpp) - Val(vdesc) - SomaReconc
            sControl.Text = Format(ST, "#,###,##0.00")
        End If

    End Function

    ''' <summary>
    ''' Every change to the payment or the discount recomputes the control amount by reloading
    ''' Grid1.
    ''' </summary>
    Private Sub sValor_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sValor.Change
        xLoadReconciliados()
    End Sub

    Private Sub sDesct_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDesct.Change
        xLoadReconciliados()
    End Sub

    ''' <summary>
    ''' Takes the next number from the first PCFCNF record, using the bill counter in mode 2 and the
    ''' payment counter otherwise. It writes the number back and puts it in sCheque.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        'Gerar número automático
        Dim mLet As Object, mNumInt As Object, mNumFinal As Object
        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        If sTipoCob.CheckedIndex = 2 Then
            mLet = sx_GetString("R_LETNUM")
            ' Keeps the 3-character prefix and raises the 5-digit counter by one. "ABC00041" gives
            ' 41; 100001 + 41 = 100042, and Mid from position 2 keeps "00042", so the result is
            ' "ABC00042".
            mNumInt = CInt(Mid(mLet, 4, 5))
            mNumFinal = Mid(mLet, 1, 3) & Mid(100001 + mNumInt, 2, 5)
            sx_PutString("R_LETNUM", mNumFinal)
        Else
            mLet = sx_GetString("R_PAGNUM")
            mNumInt = CInt(Mid(mLet, 4, 5))
            mNumFinal = Mid(mLet, 1, 3) & Mid(100001 + mNumInt, 2, 5)
            sx_PutString("R_PAGNUM", mNumFinal)
        End If
        sx_Close()
        sCheque.Text = mNumFinal
        ' Disabled after one use, so the form draws a single number.
        btnCalc.Enabled = False
    End Sub

    Function xSetTooltips()

    End Function

    ''' <summary>
    ''' Arms Grid1 for a modify: highlight and focus are switched on, and a double click then picks
    ''' the row through xDecideWhatToDo.
    ''' </summary>
    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Focus()
        mFunction = "Modify"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Same arming as miModify, but the double click then removes the row's allocation.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Focus()
        mFunction = "Delete"
        mGridActive = True
    End Sub
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        xDecideWhatToDo()

    End Sub
    Private Function xDecideWhatToDo()
        ' Acts only after a menu item has armed the grid and only on a data row below the fixed
        ' header. mGridActive is reset, so each arming serves one double click.
        If mGridActive And Grid1.Row >= Grid1.Rows.Fixed Then
            ' The last column holds the PCFFCT record number written by xLoadReconciliados.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            mGridActive = False

            If mFunction = "Modify" Then
                XUSE(fPCFFCT, "SHARE")
                ' Bof and Eof both being true means the table has no records.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    mMsg = "File empty - nothing to be changed"
                    MsgBox(mMsg, MsgBoxStyle.Exclamation)
                Else
                    sx_Go(mPointer1)

                    ' The current allocation is kept in mValorActual and shown in NicePanel4's
                    ' header; btnOK_Click writes the replacement.
                    mValorActual = sx_GetDouble("F_SUS")

                    Dim xtexto
                    xtexto = Format(mValorActual, "###,##0.00")

                    sx_Close()

                    NicePanel4.Visible = True
                    NicePanel4.HeaderText = xtexto & " changes to:"

                    sNewValue.Text = mValorActual
                    sNewValue.Focus()
                End If
            ElseIf mFunction = "Delete" Then
                'Eliminar a reconciliação
                XUSE(fPCFFCT, "RW")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    mMsg = "File empty - nothing to delete"
                    MsgBox(mMsg, MsgBoxStyle.Exclamation)
                Else
                    sx_Go(mPointer1)
                    ' Unmarks the document and zeroes its allocation, which returns that amount to
                    ' the control amount on reload.
                    sx_PutString("F_RECONC", Space(1))
                    sx_PutDouble("F_SUS", 0)
                    sx_Commit()
                    sx_Close()
                    xLoadInvoices()
                    xLoadReconciliados()
                End If
            End If

        End If
    End Function

    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        NicePanel4.Visible = False
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Actualizar o valor reconciliado

        If sNewValue.Text <= 0 Then
            MsgBox("New value must be greater than zero", MsgBoxStyle.Exclamation)
            Return
        End If

        If sNewValue.Text > sControl.Text + mValorActual Then
            MsgBox("New value greater than maximum allowed:" & Format(sControl.Text + mValorActual, "###,##0.00"), MsgBoxStyle.Exclamation)
            Return
        End If

        XUSE(fPCFFCT, "RW")
        sx_Go(mPointer1)
        sx_PutDouble("F_SUS", sNewValue.Text)
        sx_Close()

        NicePanel4.Visible = False

        xLoadInvoices()
        xLoadReconciliados()

    End Sub

    ''' <summary>
    ''' Posts the reconciliation for type mType (R, P, L or C). It sets the receipt number and
    ''' writes the receipt record, adds a bank record for R, P and L, and updates each marked
    ''' document and its annotations. It then writes one archive record per document while clearing
    ''' the marks, adds the document list to the receipt, and finally makes bill or current-account
    ''' entries by type. Each step opens its tables and closes them all before the next one starts.
    ''' </summary>
    Function xApplyRec(ByVal mType) As Object
        Dim iREC As Object, iFFCT As Object, iMOV As Object, iRPG As Object
        Dim mDocs As Object, mNumero, mEmissaoDt As Object, mCapital As Object, mTaxa As String
        Dim mMoedaF, mCambioF As Object, mINCID00, mINCID05, mINCID06 As Object
        Dim mINCID12, mINCID13, mINCID14, mINCID15, mINCID16, mINCID17, mINCID18, mINCID19, mINCID20 As Object
        Dim mINCID21, mINCID23 As Object
        Dim LimpaCurAcct As Object

        ' With manual numbering (mReciboAutomatico "N"), the number is read from the receipt
        ' record at mRecRec, the one appended by the previous call on this form. A blank number
        ' there makes the code draw a new one.
        If mReciboAutomatico = "N" Then
            'Definir o número do recibo
            iREC = XUSE(fPCFREC, "RW")
            sx_SetOrder(sx_TagArea("PCFREC4"))
            sx_Go(mRecRec)
            sx_Rlock(sx_RecNo())
            mRecibo = sx_GetString("R_RECNUM")
            If Len(Trim(mRecibo)) = 0 Then
                Dim triiing As Object, mOutrosRecibos As Object

                triiing = "Y"
                ' Draws numbers from the PCFCNF counter until one is not found in PCFREC under
                ' PCFREC4. Every number tried is written back, so a taken number is skipped from
                ' then on.
                Do While triiing = "Y"
                    XUSE(fPCFCNF, "RW")
                    mOutrosRecibos = Val(Mid(sx_GetString("R_RECNUM"), 4, 5))
                    ' Str gives positive numbers a leading space, so Mid starts at position 3. A
                    ' counter of "ABC00041" gives " 100042", then "00042", and so "ABC00042".
                    mRecibo = Mid(sx_GetString("R_RECNUM"), 1, 3) & Mid(Str(100001 + mOutrosRecibos), 3, 5)

                    sx_Rlock(sx_RecNo())
                    sx_PutString("R_RECNUM", mRecibo)
                    sx_Commit()
                    sx_Close()
                    sx_Select(iREC)
                    sx_Seek(mRecibo)
                    If sx_Found() = 0 Then
                        triiing = "N"
                    Else
                        mMsg = "Trying Receit Number " & mRecibo
                        MsgBox(mMsg)
                    End If
                Loop
            End If

            sx_CloseAll()
        Else
            ' With automatic numbering the receipt starts with a blank number, and mRecibo is
            ' later taken from each document's F_RECNUM.
            mRecibo = Space(8)
        End If

        XUSE(fPCFREC, "RW")
        ' Appends the receipt record itself; its record number is kept in mRecRec for the R_REF
        ' update further down.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("R_RECNUM", mRecibo)
        sx_PutString("R_CLIENT", mCliCode)
        sx_PutString("R_DOCUM", sCheque.Text)
        sx_PutString("R_TYPE", mType)
        sx_PutDateString("R_ENTRY_DT", sDate.Text)

        ' With no deposit date, the due date is the entry date.
        If sDeposito.Text = mNodate Then
            sx_PutDateString("R_VENC_DT", sDate.Text)
        Else
            sx_PutDateString("R_VENC_DT", sDeposito.Text)
        End If

        sx_PutString("R_MODO", sMoeda.EditText)
        sx_PutDouble("R_CAMBIO", sCambio.Text)
        sx_PutDouble("R_VALUE", sValor.Text)
        sx_PutDouble("R_DESC", sDesct.Text)
        sx_PutDouble("R_IVA", 0)
        sx_PutString("R_BANK", sBank.EditText)
        ' Deposit option 0 stores D; any other option stores T.
        If sTipoDeposito.CheckedIndex = 0 Then
            sx_PutString("R_TRANSF", "D")
        Else
            sx_PutString("R_TRANSF", "T")
        End If

        sx_PutString("R_DESCR", sCheque.Text)
        ' sObs is split into three 30-character comments: characters 1-30, 31-60 and 61-90.
        ' Anything beyond character 90 is not stored here.
        sx_PutString("R_COMM_1", Mid(sObs.Text, 1, 30))
        sx_PutString("R_COMM_2", Mid(sObs.Text, 31, 30))
        sx_PutString("R_COMM_3", Mid(sObs.Text, 61, 30))
        sx_PutString("R_VEND", mVend)
        sx_PutString("R_UOPER", mOper)
        sx_PutString("R_UTERM", mTermId)
        sx_PutDateString("R_UDATE", Now.ToShortDateString)
        sx_PutString("R_UTIME", Now.ToShortTimeString)
        sx_PutString("R_UPROG", "W/510")
        mRecRec = sx_RecNo()
        sx_Commit()
        sx_CloseAll()

        'Criar o cheque
        If InStr("RPL", mType) > 0 Then
            XUSE(fPCFCBA, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("C_BANK", sBank.EditText)
            sx_PutDateString("C_ENTRY_DT", sDate.Text)
            If mType = "R" Then 'cheque
                sx_PutString("C_TYPE", "D")
            ElseIf mType = "P" Then 'predatado
                sx_PutString("C_TYPE", "P")
            ElseIf mType = "L" Then   'Letra / Draft
                sx_PutString("C_TYPE", "L")
            End If
            sx_PutString("C_CHEQUE", sCheque.Text)
            sx_PutString("C_PAYEE", mCliCode)
            sx_PutString("C_DESCR", sDesct.Text)
            sx_PutDouble("C_AMOUNT", sValor.Text)

            If sDeposito.Text = mNodate Then
                sx_PutDateString("C_PAY_DT", sDate.Text)
            Else
                sx_PutDateString("C_PAY_DT", sDeposito.Text)
            End If
            sx_PutDateString("C_STAT_DT", Now)
            sx_PutString("C_OPER", mOper)
            sx_Commit()
            sx_CloseAll()
        End If

        'Actualizar os Documentos
        iFFCT = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        iMOV = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))

        sx_Select(iFFCT)
        sx_Seek(mCliCode)
        mDocs = ""

        ' Walks every document of the client under PCFFCT2; only marked invoices and credit notes
        ' with status B are posted.
        Do While (Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode)) And Not sx_Eof()

            'Processar entendimento
            If InStr("FC", sx_GetString("F_TYPE")) > 0 And sx_GetString("F_STATUS") = "B" And sx_GetString("F_RECONC") = "*" Then
                mNumero = sx_GetString("F_NUMBER")
                ' mDocs collects the document numbers as a comma-separated list, which is later
                ' stored in R_REF and C_REF.
                If Len(Trim(mDocs)) = 0 Then
                    mDocs = mNumero
                Else
                    mDocs = mDocs & "," & mNumero
                End If

                mMoeda = sx_GetString("F_MOEDA")
                mTaxa = sx_GetString("F_TAXA")
                mRound = sx_GetDouble("F_ROUND")
                mCambio = sx_GetDouble("F_CAMBIO")
                mEmissaoDt = xx_GetDateString("F_INV_DT")
                mTotLiq = sx_GetDouble("F_TOTLIQ")

                ' The allocation is added to what was already received and rounded to the
                ' document's own F_ROUND places. F_RECVD 100 plus F_SUS 49.996 with F_ROUND 2
                ' gives 150.
                Dim mtotrecpag As Double = sx_GetDouble("F_RECVD") + sx_GetDouble("F_SUS")
                sx_Rlock(sx_RecNo())
                sx_PutDouble("F_RECVD", Round(mtotrecpag, mRound))

                'Se os Documentos estiverem confirmados - Existirem
                'Actualizar Estado
                'Preencher Valores Recebidos
                'Preencher Cheque*
                'Preencher Tipo Recebimento
                'Preencher Data de Pagamento
                'Preencher Data Equivalente

                sx_PutString("F_DOCUM", sCheque.Text)
                If mType = "L" Then
                    sx_PutString("F_LET_IND", mType)
                End If
                sx_PutDateString("F_RECVD_DT", sDate.Text)
                sx_PutString("F_RECVD_DX", DTOS(sDate.Text))

                ' Documents accumulate receipt numbers separated by commas, so an existing "R1"
                ' becomes "R1,R2".
                If mReciboAutomatico = "N" Then
                    If Len(Trim(sx_GetString("F_RECNUM"))) = 0 Then
                        sx_PutString("F_RECNUM", mRecibo)
                    Else
                        sx_PutString("F_RECNUM", Trim(sx_GetString("F_RECNUM")) & "," & mRecibo)
                    End If
                Else
                    ' With automatic numbering, the document's own F_RECNUM is the receipt number;
                    ' after the loop, mRecibo holds the one from the last document posted.
                    mRecibo = sx_GetString("F_RECNUM")
                End If

                If sx_GetString("F_TYPE") = "C" Then
                    ' A credit note that is fully used goes to status C; otherwise it is set back
                    ' to B. Its annotation records in PCFMOV (type "2" plus the document number)
                    ' get the same status.
                    If Round(sx_GetDouble("F_RECVD"), mRound) >= Round(mTotLiq, mRound) Then
                        sx_PutString("F_STATUS", "C")
                        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
                        'Actualizar Anotações
                        sx_Select(iMOV)
                        sx_Seek("2" & mNumero)
                        Do While (sx_GetString("A_TYPE") = "2") And (sx_GetString("A_NUMBER") = mNumero) And Not sx_Eof()
                            sx_Rlock(sx_RecNo())
                            sx_PutString("A_STATUS", "C")
                            sx_Skip(1)
                        Loop

                    Else
                        sx_PutString("F_STATUS", "B")
                        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
                        sx_Select(iMOV)
                        sx_Seek("2" & mNumero)
                        Do While (sx_GetString("A_TYPE") = "2") And (sx_GetString("A_NUMBER") = mNumero) And Not sx_Eof()
                            sx_Rlock(sx_RecNo())
                            sx_PutString("A_STATUS", "B")
                            sx_Skip(1)
                        Loop
                    End If
                Else

                    ' An invoice is closed with status C only when the rounded amount received
                    ' reaches the rounded total; otherwise it stays at B.
                    If Round(sx_GetDouble("F_RECVD"), mRound) >= Round(mTotLiq, mRound) Then
                        sx_PutString("F_STATUS", "C")
                        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)

                        'Actualizar Anotações

                        sx_Select(iMOV)
                        sx_Seek("2" & mNumero)

                        Do While (sx_GetString("A_TYPE") = "2") And (sx_GetString("A_NUMBER") = mNumero) And Not (sx_Eof())
                            sx_Rlock(sx_RecNo())
                            sx_PutString("A_STATUS", "C")
                            sx_Skip(1)
                        Loop
                    End If
                End If
            End If


            ' PCFFCT is reselected before each skip because the annotation loop may have left
            ' PCFMOV selected.
            sx_Commit()
            sx_Select(iFFCT)
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_CloseAll()

        'Arquivar a reconciliação
        iFFCT = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        iRPG = XUSE(fPCFRPG, "RW")
        sx_Select(iFFCT)
        sx_Seek(mCliCode)

        ' Second pass: each marked document gets one PCFRPG record in group C, with the allocation
        ' as R_AMOUNT and its F_INCID fields copied. Its mark is then cleared.
        Do While (Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode)) And Not sx_Eof()
            If sx_GetString("F_RECONC") = "*" Then
                mDocTp = sx_GetString("F_TYPE")
                mNumero = sx_GetString("F_NUMBER")
                mEmissaoDt = xx_GetDateString("F_INV_DT")
                mCapital = sx_GetDouble("F_SUS")
                mMoedaF = sx_GetString("F_MOEDA")
                mCambioF = sx_GetDouble("F_CAMBIO")
                mTotLiq = sx_GetDouble("F_TOTLIQ")

                mINCID00 = sx_GetDouble("F_INCID00")
                mINCID05 = sx_GetDouble("F_INCID05")
                mINCID06 = sx_GetDouble("F_INCID06")
                mINCID12 = sx_GetDouble("F_INCID12")
                mINCID13 = sx_GetDouble("F_INCID13")
                mINCID14 = sx_GetDouble("F_INCID14")
                mINCID15 = sx_GetDouble("F_INCID15")
                mINCID16 = sx_GetDouble("F_INCID16")
                mINCID17 = sx_GetDouble("F_INCID17")
                mINCID18 = sx_GetDouble("F_INCID18")
                mINCID19 = sx_GetDouble("F_INCID19")
                mINCID20 = sx_GetDouble("F_INCID20")
                mINCID21 = sx_GetDouble("F_INCID21")
                mINCID23 = sx_GetDouble("F_INCID23")

                sx_Select(iRPG)
                sx_AppendBlank()
                sx_PutString("R_GRUPO", "C")
                sx_PutString("R_TYPE", mType)
                sx_PutString("R_CLIENT", mCliCode)
                sx_PutString("R_DOCUM", mNumero)
                sx_PutString("R_DOC_TP", mDocTp)
                sx_PutDateString("R_DOC_DT", mEmissaoDt)
                sx_PutString("R_RECNUM", mRecibo)
                sx_PutDateString("R_DATE", sDate.Text)
                sx_PutDouble("R_AMOUNT", mCapital)
                sx_PutDouble("R_TOTLIQ", mTotLiq)
                sx_PutString("R_MOEDA", mMoeda)
                sx_PutDouble("R_CAMBIO", mCambio)
                sx_PutString("R_MOEDA_F", mMoedaF)
                sx_PutDouble("R_CAMBIO_F", mCambioF)
                sx_PutDouble("R_INCID23", mINCID23)
                sx_PutDouble("R_INCID21", mINCID21)
                sx_PutDouble("R_INCID20", mINCID20)
                sx_PutDouble("R_INCID19", mINCID19)
                sx_PutDouble("R_INCID18", mINCID18)
                sx_PutDouble("R_INCID17", mINCID17)
                sx_PutDouble("R_INCID16", mINCID16)
                sx_PutDouble("R_INCID15", mINCID15)
                sx_PutDouble("R_INCID14", mINCID14)
                sx_PutDouble("R_INCID13", mINCID13)
                sx_PutDouble("R_INCID12", mINCID12)
                sx_PutDouble("R_INCID06", mINCID06)
                sx_PutDouble("R_INCID05", mINCID05)
                sx_PutDouble("R_INCID00", mINCID00)
                sx_Commit()

                sx_Select(iFFCT)
                sx_Rlock(sx_RecNo())
                sx_PutString("F_RECONC", " ")
                sx_PutString("F_SUS", 0)
                sx_Commit()
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()

        'Actualizar o Recibo com a Reconciliação
        iREC = XUSE(fPCFREC, "RW")
        ' Appends mDocs to the receipt's R_REF, after any earlier list and a comma.
        sx_Go(mRecRec)
        sx_Rlock(sx_RecNo())
        If Len(Trim(sx_GetString("R_REF"))) = 0 Then
            sx_PutString("R_REF", mDocs)
        Else
            sx_PutString("R_REF", Trim(sx_GetString("R_REF")) & "," & Trim(mDocs))
        End If
        sx_Commit()
        sx_CloseAll()

        ' A bill also creates a bill record, a current-account entry and a bill book entry, each
        ' using sCheque as the document number.
        If mType = "L" Then
            'começar Letra ecorrente
            'Inclui UserField UF_Letras (De Letras Sacadas Não Pagas)
            XUSE(fPCFLET, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("L_CLIENT", mCliCode)
            sx_PutString("L_DOCUM", sCheque.Text)
            sx_PutString("L_TYPE", mType)
            sx_PutDateString("L_ENTRY_DT", sDate.Text)
            sx_PutDateString("L_VENC_DT", sDeposito.Text)
            sx_PutDouble("L_VALUE", sValor.Text)
            sx_PutString("L_MODO", "GBP")
            sx_PutString("L_MODO", sMoeda.EditText)
            sx_PutDouble("L_CAMBIO", sCambio.Text)

            sx_Commit()
            sx_CloseAll()

            'Inclui UserField UF_Letras (De Current Account)
            XUSE(fPCFCUR, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("C_CLIENT", mCliCode)
            sx_PutString("C_DOCUM", sCheque.Text)
            sx_PutString("C_TYPE", mType)
            sx_PutDateString("C_ENTRY_DT", sDate.Text)
            sx_PutDouble("C_VALUE", sValor.Text)
            sx_PutString("C_MODO", sMoeda.EditText)
            sx_PutDouble("C_CAMBIO", sCambio.Text)
            If Len(Trim(LimpaCurAcct)) = 0 Then
                sx_PutString("C_REF", mDocs)
            Else
                sx_PutString("C_REF", Trim(LimpaCurAcct) & "," & Trim(mDocs))
            End If

            sx_Commit()
            sx_CloseAll()

            'Acrescentar o Livro de Letras
            XUSE(fPCFLCL, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("L_CLIENT", mCliCode)
            sx_PutString("L_NUMBER", sCheque.Text)
            sx_PutDateString("L_ENTRY_DT", sDate.Text)
            sx_PutDateString("L_VENC_DT", sDeposito.Text)
            sx_PutString("L_REF", sObs.Text)
            sx_PutDouble("L_VALUE", sValor.Text)
            sx_PutString("L_MODO", sMoeda.EditText)
            sx_PutDouble("L_CAMBIO", sCambio.Text)
            ' The bill book entry starts with status A and is marked as selected with "*".
            sx_PutString("L_STATUS", "A")
            sx_PutString("L_SEL", "*")
            sx_PutDouble("L_IS_RATE", 5)

            sx_Commit()
            sx_CloseAll()

        ElseIf mType = "C" Then
            MsgBox("Payment by Credit Note - not posted to Current Account", MsgBoxStyle.Information)
        Else
            ' Cheque, post-dated and cash payments post one current-account entry for the payment
            ' value, with the document list as the reference.
            XUSE(fPCFCUR, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("C_CLIENT", mCliCode)
            sx_PutString("C_DOCUM", sCheque.Text)
            sx_PutString("C_TYPE", mType)
            sx_PutDateString("C_ENTRY_DT", sDate.Text)
            sx_PutDouble("C_VALUE", sValor.Text)
            sx_PutString("C_MODO", sMoeda.EditText)
            sx_PutDouble("C_CAMBIO", sCambio.Text)
            If Len(Trim(LimpaCurAcct)) = 0 Then
                sx_PutString("C_REF", mDocs)
            Else
                sx_PutString("C_REF", Trim(LimpaCurAcct) & "," & Trim(mDocs))
            End If
            sx_Commit()
            sx_CloseAll()
        End If
    End Function

    ''' <summary>
    ''' Clears the mark and allocation on every document of the client, whatever its status, through
    ''' PCFFCT2, then reloads both grids.
    ''' </summary>
    Private Sub miLimpaTudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLimpaTudo.Click

        'remover todas as reconciliações do Cliente
        Dim iFFCT As Object, iRPG As Object
        iFFCT = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        iRPG = XUSE(fPCFRPG, "RW")

        sx_Select(iFFCT)
        sx_Seek(mCliCode)
        Do While Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode)
            sx_Rlock(sx_RecNo())
            sx_PutString("F_RECONC", " ")
            sx_PutString("F_SUS", 0)
            sx_Commit()
            sx_Skip(1)
        Loop
        sx_CloseAll()

        xLoadReconciliados()
        xLoadInvoices()

    End Sub

    Private Sub btnGeneric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeneric.Click
        ' Users with mTab5 set to "AD" cannot open the client summary.
        If mTab5 = "AD" Then
            MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName)
            Return
        End If

        ' mPointerP2 is the client's PCFCLI record number found at load; these calls run in this
        ' order before the dialog is shown.
        xLoadClientData(mPointerP2)
        xCalcLetras()
        xReceivables()
        xInvoiced()
        xComprasUltAno()
        xGuiasPending()
        xPendingOrders()
        xCalcTotais()

        Dim f As New PCFCLI_Generic_Info
        f.ShowDialog()

    End Sub

    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScan.Click
        'Cheque Scanning
        mCallFrom = "C"
        Dim f As New PCFSYS_List_Documents
        f.ShowDialog()

    End Sub


    Private Sub sMoeda_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange

        ' GBP needs no rate: the field is hidden and set to 1. Any other currency shows the field
        ' and fetches a rate.
        If sMoeda.EditText = "GBP" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            sCambio.Text = 1
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
            getExchangeRate()
        End If

    End Sub

    Private Sub btnBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanks.Click
        Dim F As New PCFTAB_Bancos
        F.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fetches the GBP rate for the selected currency as comma-separated text and uses the second
    ''' field. A network or parse error leaves the rate as it is (On Error below).
    ''' </summary>
    Function getExchangeRate() As String
        ' With no rate service reachable the rate stays as typed in sCambio.
        On Error GoTo xNoRate
        ' The request asks for the pair of GBP with the selected code, and the whole response is
        ' read into one string.
        Dim moeda As Object = sMoeda.EditText
        Dim link As Object = "http://download.finance.yahoo.com/d/quotes.csv?s=GBP" & moeda & "=X&f=sl1d1t1c1ohgv&e=.csv"

        ' Create a request for the URL.   
        Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(link)
        ' If required by the server, set the credentials.  
        request.Credentials = System.Net.CredentialCache.DefaultCredentials
        ' Get the response.  
        Dim response As System.Net.WebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.  
        Dim dataStream As System.IO.Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.  
        Dim reader As New System.IO.StreamReader(dataStream)
        ' Read the content.  
        Dim responseFromServer As String = reader.ReadToEnd()

        ' Clean up the streams.  
        reader.Close()
        response.Close()

        Dim simbolo As Object, resultado As String()
        Dim mValor As Double

        resultado = Split(responseFromServer, ",")
        simbolo = resultado(1)
        ' Where the decimal separator is a comma, the point is replaced so CDbl can parse the
        ' value; "1.1650" becomes "1,1650".
        If mDecPoint = "," Then
            simbolo = Replace(simbolo, ".", ",")
        End If
        mValor = CDbl(simbolo)

        ' Sets the rate field to show four decimals with a point, whatever the regional settings
        ' are.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDecimalSymbol = "."
        sCambio.NumberOfDecimalDigits = 4
        sCambio.Text = mValor
xNoRate:
    End Function

End Class
