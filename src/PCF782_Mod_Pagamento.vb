Imports Apollo.ApolloAPI

''' <summary>
''' The payment at record mPointer1 of PCFPAG: changes its date, method, bank, reference, amount and
''' discount, keeping the paid document's payable (PCFPAY P_PAID / P_DISCOUNT) in step.
''' PCF781_View_Pagamento shows it; PCF783_Delete_Pagamento deletes it and takes it off the payable.
''' </summary>
Public Class PCF782_Mod_Pagamento

    ''' <summary>
    ''' Account, paid document and type of this payment, read once at load; btnOK_Click uses all
    ''' three to find the payable that this payment reduces.
    ''' </summary>
    Dim mCod, mFact, mTp As String
    ''' <summary>
    ''' Amount and discount as stored before any edit. btnOK_Click takes them off the payable and
    ''' adds the new ones, so P_PAID 500 with an old amount of 200 and a new one of 150 becomes 450.
    ''' </summary>
    Dim mOldVal, mOldDes As Double

    ''' <summary>
    ''' Subclasses return "View" or "Delete". Load and OK both branch on this value.
    ''' </summary>
    Protected Overridable ReadOnly Property Modo As String
        Get
            Return "Modify"
        End Get
    End Property

    Private Sub PCF782_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillTable(cboMethod, fPCFMET, "", "C_CODE", "C_NAME")
        pcFillTable(cboBank, fPCFBAN, "PCFBAN1", "B_CODE", "B_NAME")
        ' The file is opened shared just to read the record. It is closed again at the end of
        ' load, so it is never held open while the form waits for input.
        XUSE(fPCFPAG, "SHARE")
        sx_Go(mPointer1)
        mCod = Trim(sx_GetString("R_ACCOUNT")) : mFact = Trim(sx_GetString("R_FACTNUM")) : mTp = sx_GetString("R_TYPE")
        mOldVal = sx_GetDouble("R_VALUE") : mOldDes = sx_GetDouble("R_DESCT")
        txtSupplier.Text = mCod & " - " & Trim(sx_GetString("R_NAME"))
        txtDocum.Text = Trim(sx_GetString("R_DOCUM"))
        txtFact.Text = mFact
        dtpDate.Value = pcDate("R_ENTRY_DT")
        pcSetCombo(cboMethod, sx_GetString("R_METHOD"))
        pcSetCombo(cboBank, sx_GetString("R_BANK"))
        txtRef.Text = Trim(sx_GetString("R_REF"))
        txtValue.Text = mOldVal
        txtDesct.Text = mOldDes
        sx_Close()
        txtSupplier.ReadOnly = True : txtFact.ReadOnly = True
        Me.Text = Me.Text & " " & txtDocum.Text
        ' In View and Delete, text boxes become read-only and every other control except buttons
        ' and labels is disabled. Only OK and Cancel can then act.
        If Modo <> "Modify" Then
            For Each c As Control In Me.Controls
                If TypeOf c Is TextBox Then
                    CType(c, TextBox).ReadOnly = True
                ElseIf Not TypeOf c Is Button AndAlso Not TypeOf c Is Label Then
                    c.Enabled = False
                End If
            Next
            If Modo = "View" Then btnOK.Visible = False Else btnOK.Text = xLang("Elimina", "Delete", "Elimina", "???")
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim v As Double = dxNum(txtValue.Text), d As Double = dxNum(txtDesct.Text)
        If Modo = "Delete" Then
            If MsgBox(xLang("Elimina este pagamento?", "Delete this payment?", "¿Elimina este pago?", "???"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
            ' Deleting counts as new values of zero, so the payable loses exactly the old amount
            ' and discount: 500 paid, less 200, gives 300.
            v = 0 : d = 0
        End If
        XUSE(fPCFPAG, "RW")
        ' The record is locked before it is changed or deleted.
        sx_Go(mPointer1) : sx_Rlock(mPointer1)
        If Modo = "Delete" Then
            sx_Delete()
        Else
            sx_PutString("R_DOCUM", Trim(txtDocum.Text))
            sx_PutDateString("R_ENTRY_DT", dtpDate.Value.Date)
            sx_PutString("R_METHOD", pcCode(cboMethod.Text)) : sx_PutString("R_BANK", pcCode(cboBank.Text))
            sx_PutString("R_REF", Trim(txtRef.Text))
            sx_PutDouble("R_VALUE", v) : sx_PutDouble("R_DESCT", d)
        End If
        sx_Commit()
        sx_Close()
        ' The paid document's payable takes the difference.
        If mFact <> "" Then
            XUSE(fPCFPAY, "RW")
            sx_SetOrder(sx_TagArea("PCFPAY4"))
            sx_Seek(mFact)
            ' This scans the PCFPAY4 entries with this document number. Only the first one with
            ' the same account and type is updated. If none matches, no payable changes.
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("P_DOCUM")) = mFact
                If Trim(sx_GetString("P_ACCOUNT")) = mCod AndAlso sx_GetString("P_TYPE") = mTp Then
                    sx_Rlock(sx_RecNo())
                    sx_PutDouble("P_PAID", sx_GetDouble("P_PAID") - mOldVal + v)
                    sx_PutDouble("P_DISCOUNT", sx_GetDouble("P_DISCOUNT") - mOldDes + d)
                    sx_Commit()
                    Exit Do
                End If
                sx_Skip(1)
            Loop
            sx_Close()
        End If
        If Modo = "Delete" Then mPointer = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
