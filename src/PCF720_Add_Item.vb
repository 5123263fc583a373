Imports Apollo.ApolloAPI

''' <summary>
''' A payable (PCFPAY): "Add" writes a new one (supplier invoice "F", bill "L" or sundry "D"
''' entered by hand); PCF721_View_Item, PCF722_Mod_Item and PCF723_Del_Item show, change or delete
''' the one at record mPointer1 (a payable with payments cannot be deleted).
''' </summary>
Public Class PCF720_Add_Item

    ''' <summary>
    ''' Load and btnOK_Click compare this value with "Add", "Modify", "View" and "Delete".
    ''' Overriding it in a derived form selects the mode.
    ''' </summary>
    Protected Overridable ReadOnly Property Modo As String
        Get
            Return "Add"
        End Get
    End Property

    Private Sub PCF720_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        pcFillTable(cboMethod, fPCFMET, "", "C_CODE", "C_NAME")
        cboType.Items.AddRange(New Object() {"F - Supplier invoice", "L - Bill (letra)", "D - Sundry"})
        ' Index 2 makes "D - Sundry" the default type for a new payable.
        cboType.SelectedIndex = 2
        ' A new payable defaults to due in 30 days, with the scheduled date set to the due date.
        dtpDate.Value = Today : dtpVenc.Value = Today.AddDays(30) : dtpSched.Value = dtpVenc.Value
        txtTotal.Text = "0" : txtPaid.Text = "0" : txtDiscount.Text = "0"
        ' The paid amount is never typed here. It is only shown, and a new payable writes 0.
        txtPaid.ReadOnly = True
        If Modo = "Add" Then Exit Sub
        XUSE(fPCFPAY, "SHARE")
        ' mPointer1 must hold the record number of the payable before the form loads.
        sx_Go(mPointer1)
        ' The type letter's position in "FLD" becomes the list index: "L" gives 2 - 1 = 1. An
        ' unknown letter gives -1, which is raised to 0.
        cboType.SelectedIndex = Math.Max(0, InStr("FLD", sx_GetString("P_TYPE")) - 1)
        pcSetCombo(cboSupplier, sx_GetString("P_ACCOUNT"))
        txtDocum.Text = Trim(sx_GetString("P_DOCUM"))
        dtpDate.Value = pcDate("P_DATE") : dtpVenc.Value = pcDate("P_VENC_DT") : dtpSched.Value = pcDate("P_SCHED_DT")
        pcSetCombo(cboMethod, sx_GetString("P_METHOD"))
        txtTotal.Text = sx_GetDouble("P_TOTAL")
        txtPaid.Text = sx_GetDouble("P_PAID")
        txtDiscount.Text = sx_GetDouble("P_DISCOUNT")
        sx_Close()
        Me.Text = Me.Text & " " & txtDocum.Text
        ' Type, supplier and document of a posted supplier invoice come from the purchase document.
        cboType.Enabled = False : cboSupplier.Enabled = False
        If Modo <> "Modify" Then
            ' In View and Delete modes every text box becomes read-only and other input controls
            ' are disabled. Buttons and labels stay active, so OK and Cancel still work.
            For Each c As Control In Me.Controls
                If TypeOf c Is TextBox Then
                    CType(c, TextBox).ReadOnly = True
                ElseIf Not TypeOf c Is Button AndAlso Not TypeOf c Is Label Then
                    c.Enabled = False
                End If
            Next
            ' Any mode other than View keeps the OK button but labels it Delete.
            If Modo = "View" Then btnOK.Visible = False Else btnOK.Text = xLang("Elimina", "Delete", "Elimina", "???")
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Modo = "Delete" Then
            ' A payable with a non-zero paid amount cannot be deleted.
            If dxNum(txtPaid.Text) <> 0 Then MsgBox(xLang("Conta com pagamentos", "This payable has payments: delete them first", "Con pagos", "???"), MsgBoxStyle.Critical) : Exit Sub
            If MsgBox(xLang("Elimina esta conta a pagar?", "Delete this payable?", "¿Elimina?", "???"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
            XUSE(fPCFPAY, "RW")
            ' The record is locked before it is deleted, then the table is closed. mPointer is
            ' reset to 0, as after a payment is saved.
            sx_Go(mPointer1) : sx_Rlock(mPointer1) : sx_Delete() : sx_Commit()
            sx_Close()
            mPointer = 0
            Me.Close()
            Exit Sub
        End If
        ' pcSupplierName returns Nothing for an unknown code, which stops the save. A blank
        ' document number also stops it.
        Dim mCod As String = pcCode(cboSupplier.Text), mName As String = pcSupplierName(mCod)
        If mName Is Nothing Then MsgBox(xLang("Fornecedor não existe", "Supplier does not exist", "Proveedor no existe", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        If Trim(txtDocum.Text) = "" Then MsgBox(xLang("Indique o documento", "Enter the document number", "Indique el documento", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        XUSE(fPCFPAY, "RW")
        If Modo = "Add" Then
            sx_AppendBlank()
            ' The new record number is kept in mPointer1, so the lock and unlock below use the
            ' same record in both modes.
            mPointer1 = sx_RecNo()
            ' Type, supplier and a zero paid amount are written only for a new payable. A modified
            ' one keeps its stored values.
            sx_PutString("P_TYPE", Mid(cboType.Text, 1, 1))
            sx_PutString("P_ACCOUNT", mCod)
            sx_PutDouble("P_PAID", 0)
        Else
            sx_Go(mPointer1)
        End If
        sx_Rlock(mPointer1)
        sx_PutString("P_NAME", mName)
        sx_PutString("P_DOCUM", Trim(txtDocum.Text))
        sx_PutDateString("P_DATE", dtpDate.Value.Date)
        sx_PutDateString("P_VENC_DT", dtpVenc.Value.Date)
        sx_PutDateString("P_SCHED_DT", dtpSched.Value.Date)
        sx_PutString("P_METHOD", pcCode(cboMethod.Text))
        sx_PutDouble("P_TOTAL", dxNum(txtTotal.Text))
        sx_PutDouble("P_DISCOUNT", dxNum(txtDiscount.Text))
        sx_Commit()
        ' The record is unlocked only after the commit, so the locked record is written in full.
        sx_Unlock(mPointer1)
        sx_Close()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
