Imports Apollo.ApolloAPI

''' <summary>
''' Turns the supplier delivery note (type "G") at record mPointer1 of PCFENT into an invoice: the
''' document takes the supplier's invoice number and date, keeps the delivery note number in F_GUIA,
''' its lines follow, and the invoice is posted to payables (xLançaInvoiceSupplier).
''' </summary>
Public Class PCF240_Converte_Guia_em_Invoice

    ''' <summary>
    ''' The supplier code and delivery note number read at load; btnOK uses them as the old key for
    ''' the header and the lines.
    ''' </summary>
    Dim mCod, mGuia As String

    Private Sub PCF240_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        mCod = Trim(sx_GetString("F_CLIENT")) : mGuia = Trim(sx_GetString("F_NUMBER"))
        txtSupplier.Text = mCod & " - " & Trim(sx_GetString("F_NAME"))
        dtpDate.Value = pcDate("F_INV_DT")
        sx_Close()
        txtGuia.Text = mGuia
        ' The new number starts as the delivery note number, and keeping it skips the duplicate
        ' check below.
        txtNumber.Text = mGuia
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mNew As String = Trim(txtNumber.Text)
        If mNew = "" Then Exit Sub
        ' A date before pcClosed() is refused before any file is opened or changed.
        If dtpDate.Value.Date < pcClosed() Then MsgBox(xLang("Período fechado", "Period closed for purchases", "Periodo cerrado", "???"), MsgBoxStyle.Critical) : Exit Sub
        XUSE(fPCFENT, "RW")
        ' Only entries for the same supplier count as duplicates; the same number under another
        ' supplier is accepted.
        If mNew <> mGuia Then
            sx_SetOrder(sx_TagArea("PCFENT6"))
            sx_Seek(mNew)
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("F_NUMBER")) = mNew
                If Trim(sx_GetString("F_CLIENT")) = mCod Then
                    sx_Close()
                    MsgBox(xLang("Número já existe", "That number already exists for this supplier", "Número ya existe", "???"), MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sx_Skip(1)
            Loop
        End If
        ' The header is changed first: type "F", the new number, and the old number kept in
        ' F_GUIA.
        sx_Go(mPointer1) : sx_Rlock(mPointer1)
        sx_PutString("F_TYPE", "F")
        sx_PutString("F_NUMBER", mNew)
        sx_PutString("F_GUIA", mGuia)
        sx_PutDateString("F_INV_DT", dtpDate.Value.Date)
        sx_Commit() : sx_Close()
        ' Record numbers are gathered first and written afterwards, because rewriting A_NUMBER
        ' while walking the PCFMOV1 order, whose seek key is built from supplier and number, could
        ' move records out of the range being walked.
        Dim mRecs As New List(Of Integer)
        XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek(pcMovKey(mCod, mGuia))
        Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "1" AndAlso Trim(sx_GetString("A_CLIENT")) = mCod AndAlso Trim(sx_GetString("A_NUMBER")) = mGuia
            mRecs.Add(sx_RecNo()) : sx_Skip(1)
        Loop
        For Each r As Integer In mRecs
            sx_Go(r) : sx_Rlock(r)
            ' Each line keeps the delivery note number in A_FACTNUM and takes the invoice date.
            sx_PutString("A_NUMBER", mNew) : sx_PutString("A_DOC_TP", "F") : sx_PutString("A_FACTNUM", mGuia)
            sx_PutDateString("A_DATE_DOC", dtpDate.Value.Date)
            sx_Commit()
        Next
        sx_Close()
        ' These shared values are set so that the recalculation and the posting that follow work
        ' on the converted document; recalculation runs before posting.
        mNumber = mNew : mForCode = mCod : mDocTp = "F"
        XcalcDocForn(mNew)
        xLançaInvoiceSupplier(mCod, mNew)
        MsgBox(xLang("Guia convertida em factura ", "Delivery note converted into invoice ", "Guía convertida en factura ", "???") & mNew, MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
