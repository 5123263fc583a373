Imports Apollo.ApolloAPI

''' <summary>
''' Report of supplier documents (PCFENT) of a period, of one supplier or all, of one type or all:
''' written to the work table T0000250 and printed with CR_PCF250.rpt (grouped by supplier).
''' </summary>
Public Class PCFMAP_250_Documents_Supplier

    ''' <summary>
    ''' Builds a printable list of supplier documents for a period, optionally limited to one
    ''' supplier and one document type. Loading the form puts a blank first entry in the supplier
    ''' list, puts All first in the type list and sets the dates to run from the first of the month
    ''' to today. Printing recreates the work table and walks PCFENT in PCFENT3 order from the start
    ''' date onward. It copies each matching document with signed amounts, then hands the table to
    ''' CRPrint through the shared report variables.
    ''' </summary>
    Private Sub PCFMAP_250_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        cboSupplier.Items.Insert(0, "")
        cboType.Items.AddRange(New Object() {"All", "F - Invoice", "G - Delivery note", "C - Credit note", "D - Debit note"})
        cboType.SelectedIndex = 0
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        dtpTo.Value = Today
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim w_file As String = mTempFolder & "T0000250"
        ' mTp keeps only the letter before the dash of the chosen type, so "C - Credit note" gives
        ' "C"; index 0 (All) leaves it empty, and the filter below then accepts every type.
        Dim mCod As String = pcCode(cboSupplier.Text), mTp As String = IIf(cboType.SelectedIndex > 0, Mid(cboType.Text, 1, 1), "")
        xCreateTable(w_file, "TIPO,C,1,0;DOCNAME,C,20,0;NUMBER,C,8,0;SUPPLIER,C,8,0;NAME,C,35,0;DATA,D,8,0;GUIA,C,8,0;" &
                     "MOEDA,C,3,0;CAMBIO,N,12,6;LIQUIDO,N,14,2;IVA,N,14,2;TOTAL,N,14,2")
        Dim aT = sx_Use(w_file, "T0000250", OPEN_EXCLUSIVE, SDEFOX)
        Dim aF = XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT3"))
        ' Soft seek lands on the first document dated on or after dtpFrom even when none falls on
        ' that exact day; the loop relies on PCFENT3 running by F_INV_DT and stops at the first
        ' DTOS date past dtpTo.
        sx_SetSoftSeek(-1) : sx_Seek(DTOS(dtpFrom.Value.Date)) : sx_SetSoftSeek(0)
        Dim n As Integer = 0
        Do While sx_Eof() = 0 AndAlso sx_GetString("F_INV_DT") <= DTOS(dtpTo.Value.Date)
            ' A blank supplier code or type skips that test; the supplier is matched on the
            ' trimmed F_CLIENT.
            If (mCod = "" OrElse Trim(sx_GetString("F_CLIENT")) = mCod) AndAlso (mTp = "" OrElse sx_GetString("F_TYPE") = mTp) Then
                ' All fields are read while PCFENT is still the current area, because after
                ' sx_Select(aT) the getters would read the work table.
                Dim v() As Object = {sx_GetString("F_TYPE"), sx_GetString("F_NUMBER"), sx_GetString("F_CLIENT"), sx_GetString("F_NAME"),
                                     pcDate("F_INV_DT"), sx_GetString("F_GUIA"), sx_GetString("F_MOEDA"), sx_GetDouble("F_CAMBIO"),
                                     sx_GetDouble("F_TOTLIQ"), sx_GetDouble("F_IVA")}
                ' xDefineDocName leaves the type's name in mDocName, which is written to DOCNAME
                ' just below.
                xDefineDocName(v(0))
                sx_Select(aT)
                sx_AppendBlank()
                sx_PutString("TIPO", v(0)) : sx_PutString("DOCNAME", mDocName) : sx_PutString("NUMBER", v(1))
                sx_PutString("SUPPLIER", v(2)) : sx_PutString("NAME", v(3)) : sx_PutDateString("DATA", v(4))
                sx_PutString("GUIA", v(5)) : sx_PutString("MOEDA", v(6)) : sx_PutDouble("CAMBIO", v(7))
                ' Credit notes go in negative: F_TOTLIQ 121 and F_IVA 21 give LIQUIDO -100, IVA
                ' -21 and TOTAL -121, since net is taken as F_TOTLIQ minus F_IVA.
                Dim s As Double = IIf(v(0) = "C", -1, 1)
                sx_PutDouble("LIQUIDO", s * (v(8) - v(9))) : sx_PutDouble("IVA", s * v(9)) : sx_PutDouble("TOTAL", s * v(8))
                sx_Commit()
                n += 1
                ' Switch back to PCFENT so the skip below moves the document cursor, not the work
                ' table.
                sx_Select(aF)
            End If
            sx_Skip(1)
        Loop
        ' Every area, including the exclusive work table, is closed before the report runs.
        sx_CloseAll()
        ' With no rows written the user is told and no report is opened.
        If n = 0 Then MsgBox(xLang("Sem documentos", "No documents in that period", "Sin documentos", "???"), MsgBoxStyle.Information) : Exit Sub
        mReport = mPath8 & "CR_PCF250.rpt"
        mRepName = "Supplier documents from " & dtpFrom.Value.ToShortDateString & " to " & dtpTo.Value.ToShortDateString
        ' Resets the shared print settings so no filter, subreport or sort from an earlier print
        ' carries into this one.
        mPrtFilter = "" : mSubRep = "" : mSubFilter = "" : mSelectedSort = "" : mChangeSeq = False
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
