Imports Apollo.ApolloAPI

''' <summary>
''' New supplier order: writes the header in PCFENC (next order number, status "A" pending) and
''' opens its items (PCFF23_ListItems) on the new record. PCFF22_EncHdr_Mod is the same screen on
''' the order at record mPointer1. Called from the reels screen (mCallFrom "BOB") it starts with
''' supplier mForCode.
''' </summary>
Public Class PCFF11_Nova_Encomenda

    ''' <summary>
    ''' Modo decides every branch of the form. "New" drafts a header, appends it on save and then
    ''' opens its items. Any other value, such as "Modify" in PCFF22, reads and rewrites the record
    ''' at mPointer1.
    ''' </summary>
    Protected Overridable ReadOnly Property Modo As String
        Get
            Return "New"
        End Get
    End Property

    Private Sub PCFF11_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        ' The Items button shows only in edit mode, because xSave in "New" mode opens
        ' PCFF23_ListItems by itself.
        btnItems.Visible = (Modo <> "New")
        txtNumber.ReadOnly = True
        If Modo = "New" Then
            ' This number is only a preview: xSave calls pcNextNumber again just before appending
            ' and writes that result.
            txtNumber.Text = pcNextNumber(fPCFENC, "E_NUMBER")
            ' The 30-day default term and the expected date agree: an order made today is expected
            ' 30 days from today.
            dtpDate.Value = Today : dtpPrevista.Value = Today.AddDays(30) : txtPrazo.Text = "30"
            txtMoeda.Text = "EUR" : txtCambio.Text = "1" : txtLocal.Text = Trim(mArmazemDefeito)
            ' There is no record yet, so Exit Sub skips reading PCFENC. A call from the reels
            ' screen preselects supplier mForCode.
            If mCallFrom = "BOB" Then pcSetCombo(cboSupplier, mForCode)
            Exit Sub
        End If
        ' The table is opened shared and closed again before the user edits, so no lock is held
        ' while the form is open.
        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        txtNumber.Text = Trim(sx_GetString("E_NUMBER"))
        pcSetCombo(cboSupplier, sx_GetString("E_SUPPLIER"))
        dtpDate.Value = pcDate("E_DATE") : dtpPrevista.Value = pcDate("E_PREVISTA")
        txtPrazo.Text = sx_GetInteger("E_PRAZO")
        txtMoeda.Text = Trim(sx_GetString("E_MOEDA")) : txtCambio.Text = sx_GetDouble("E_CAMBIO")
        txtEncNum.Text = Trim(sx_GetString("E_ENCNUM")) : txtLocal.Text = Trim(sx_GetString("E_LOCAL"))
        txtObs.Text = Trim(sx_GetString("E_OBS_1"))
        sx_Close()
        ' The supplier is changed with PCFF26_Muda_Supplier, which moves the lines too.
        cboSupplier.Enabled = False
        Me.Text = Me.Text & " " & txtNumber.Text
    End Sub

    ''' <summary>
    ''' This handles both a date change and leaving the term box. The expected date is the order
    ''' date plus the term: a term of 45 gives date + 45 days. A term of zero or one that is not a
    ''' number leaves the expected date as it is.
    ''' </summary>
    Private Sub dtpDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged, txtPrazo.Leave
        If dxNum(txtPrazo.Text) > 0 Then dtpPrevista.Value = dtpDate.Value.AddDays(dxNum(txtPrazo.Text))
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If xSave() Then Me.Close()
    End Sub

    Private Sub btnItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItems.Click
        ' The header is saved first so that PCFF23 finds the current record at mPointer1. This
        ' form stays hidden during that dialog and closes after it.
        If Not xSave() Then Exit Sub
        Me.Hide()
        Dim f As New PCFF23_ListItems
        f.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' xSave returns False only when the supplier code is unknown; otherwise it writes the header
    ''' and returns True.
    ''' </summary>
    Private Function xSave() As Boolean
        Dim mCod As String = pcCode(cboSupplier.Text), mName As String = pcSupplierName(mCod)
        If mName Is Nothing Then MsgBox(xLang("Fornecedor não existe", "Supplier does not exist", "Proveedor no existe", "???"), MsgBoxStyle.Exclamation) : Return False
        ' An exchange rate of zero or less is stored as 1.
        If dxNum(txtCambio.Text) <= 0 Then txtCambio.Text = "1"
        If Modo = "New" Then txtNumber.Text = pcNextNumber(fPCFENC, "E_NUMBER")
        XUSE(fPCFENC, "RW")
        If Modo = "New" Then
            ' mPointer1 takes the new record number, so PCFF23 and any later edit address this
            ' header.
            sx_AppendBlank()
            mPointer1 = sx_RecNo()
            sx_PutString("E_NUMBER", txtNumber.Text)
            sx_PutString("E_SUPPLIER", mCod)
            ' Status "A", the operator, tax "C" and rounding mDec are written only on creation;
            ' edit mode leaves them unchanged.
            sx_PutString("E_STATUS", "A")
            sx_PutString("E_VEND", mOper)
            sx_PutString("E_TAXA", "C")
            sx_PutInteger("E_ROUND", mDec)
        Else
            sx_Go(mPointer1)
        End If
        ' The record is locked before the shared fields are written, then committed and unlocked.
        sx_Rlock(mPointer1)
        sx_PutString("E_NAME", mName)
        sx_PutDateString("E_DATE", dtpDate.Value.Date)
        sx_PutDateString("E_PREVISTA", dtpPrevista.Value.Date)
        sx_PutInteger("E_PRAZO", CInt(dxNum(txtPrazo.Text)))
        sx_PutString("E_MOEDA", UCase(Trim(txtMoeda.Text)))
        sx_PutDouble("E_CAMBIO", dxNum(txtCambio.Text))
        sx_PutString("E_ENCNUM", Trim(txtEncNum.Text))
        sx_PutString("E_LOCAL", Trim(txtLocal.Text))
        sx_PutString("E_OBS_1", Trim(txtObs.Text))
        sx_Commit()
        sx_Unlock(mPointer1)
        sx_CloseAll()
        ' These globals carry the order and supplier to the screens opened next.
        mNumber = txtNumber.Text : mForCode = mCod : mForName = mName
        If Modo = "New" Then
            Me.Hide()
            Dim f As New PCFF23_ListItems
            f.ShowDialog()
        Else
            ' In edit mode the order totals are recalculated here. A new order gets them from
            ' PCFF23 when that screen closes.
            xCalcEncFor(mNumber)
        End If
        Return True
    End Function

End Class
