Imports Apollo.ApolloAPI

''' <summary>
''' Start module "PCFS80" (Login1 opens it as FS80 when the operator's O_PCF01 says so): the list
''' of stock movements of table PCFMOV, newest first, filtered by product (code or its start),
''' date range and kind of movement. A_TYPE "0" is a stock adjustment in, "1" a purchase, "2" a
''' sale, "3" an adjustment out; a credit note (A_DOC_TP "C") turns the direction round, as in
''' PCFPRO_Transacções. Names come from PCFCLI (sales) and PCFFOR (purchases). Double-clicking a
''' row narrows the list to that product. "Go to" hands over to another module the way the other
''' lists do (mLast, m_next_prg, picked up by Login1's timer); closing it ends the program.
''' </summary>
Public Class PCFS80_Lista_Transacções

    Dim dataTable1 As New DataTable("Movements")
    Dim mModules() As String = {"PCF180 - Invoicing", "PCFL80 - Client Orders", "PCFK80 - Quotations", _
        "PCF580 - Received", "PCF590 - Receivables", "PCF280 - Purchases", "PCFF80 - Supplier Orders", _
        "PCF780 - Payments", "PCF770 - Payables"}

    Private Sub PCFS80_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With dataTable1.Columns
            .Add("Date", GetType(Date))
            .Add("Type")
            .Add("Doc")
            .Add("Number")
            .Add("Product")
            .Add("Description")
            .Add("Client/Supplier")
            .Add("Name")
            .Add("War")
            .Add("In", GetType(Double))
            .Add("Out", GetType(Double))
            .Add("Unit", GetType(Double))
            .Add("Stock")
            .Add("Oper")
            .Add("Recno", GetType(Integer))
        End With
        sType.Items.AddRange(New String() {"All", "In (purchases, adjustments in)", "Out (sales, adjustments out)", "Adjustments only"})
        sType.SelectedIndex = 0
        sModule.Items.AddRange(mModules)
        sFrom.Value = Today.AddMonths(-1) : sFrom.Checked = False
        sTo.Value = Today : sTo.Checked = False
        Me.Text = "Stock Transactions - " & Trim(mCompany & "") & " - " & Trim(mOperName & "")
        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized
        xShowData()
    End Sub

    Private Function xTypeName(ByVal t As String) As String
        Select Case t
            Case "0" : Return "Adjust. in"
            Case "1" : Return "Purchase"
            Case "2" : Return "Sale"
            Case "3" : Return "Adjust. out"
            Case Else : Return t
        End Select
    End Function

    ''' <summary>
    ''' Reads PCFMOV from top to bottom and keeps the movements that pass the filters.
    ''' </summary>
    Public Sub xShowData()
        Me.Cursor = Cursors.WaitCursor
        dataTable1.Clear()
        Dim xProd As String = Trim(sProduct.Text).ToUpper
        Dim xFrom As String = IIf(sFrom.Checked, Format(sFrom.Value, "yyyyMMdd"), "")
        Dim xTo As String = IIf(sTo.Checked, Format(sTo.Value, "yyyyMMdd"), "99999999")
        Dim xNames As New Dictionary(Of String, String)
        Dim nIn As Double = 0, nOut As Double = 0

        Dim fMov = XUSE(fPCFMOV, "SHARE")
        Dim fCli = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        Dim fFor = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(fMov)
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim xType As String = sx_GetString("A_TYPE")
            Dim xDate As String = sx_GetString("A_DATE")
            Dim xProduct As String = Trim(sx_GetString("A_PRODUCT"))
            Dim bIn As Boolean = (xType = "0" Or xType = "1")
            Dim xDocTp As String = sx_GetString("A_DOC_TP")
            If xDocTp = "C" Then bIn = Not bIn
            Dim bKeep As Boolean = xProduct <> "" _
                And (xProd = "" OrElse xProduct.ToUpper.StartsWith(xProd)) _
                And xDate >= xFrom And xDate <= xTo
            Select Case sType.SelectedIndex
                Case 1 : bKeep = bKeep And bIn
                Case 2 : bKeep = bKeep And Not bIn
                Case 3 : bKeep = bKeep And (xType = "0" Or xType = "3")
            End Select

            If bKeep Then
                Dim xClient As String = sx_GetString("A_CLIENT")
                Dim xQuant As Double = sx_GetDouble("A_QUANT")
                Dim row As DataRow = dataTable1.NewRow()
                If Len(Trim(xDate)) = 8 Then row("Date") = DateSerial(Val(Mid(xDate, 1, 4)), Val(Mid(xDate, 5, 2)), Val(Mid(xDate, 7, 2)))
                row("Type") = xTypeName(xType)
                row("Doc") = xDocTp
                row("Number") = Trim(sx_GetString("A_NUMBER"))
                row("Product") = xProduct
                row("Description") = Trim(sx_GetString("A_DESC_1"))
                row("Client/Supplier") = Trim(xClient)
                row("War") = Trim(sx_GetString("A_LOC"))
                If bIn Then row("In") = xQuant : nIn += xQuant Else row("Out") = xQuant : nOut += xQuant
                row("Unit") = sx_GetDouble("A_UNIT")
                row("Stock") = IIf(sx_GetString("A_STOCK_TP") = "N", "No", "Yes")
                row("Oper") = Trim(sx_GetString("A_UOPER"))
                row("Recno") = sx_RecNo()

                ' Adjustments have no client or supplier; cash sales use the code 99999999.
                If xType = "1" Or xType = "2" Then
                    Dim xKey As String = xType & xClient
                    If Not xNames.ContainsKey(xKey) Then
                        If xType = "2" And Trim(xClient) = "99999999" Then
                            xNames(xKey) = "Cash Sale"
                        Else
                            sx_Select(IIf(xType = "1", fFor, fCli))
                            sx_Seek(xClient)
                            xNames(xKey) = IIf(CBool(sx_Found()), Trim(sx_GetString(IIf(xType = "1", "F_NAME", "C_NAME"))), "")
                            sx_Select(fMov)
                        End If
                    End If
                    row("Name") = xNames(xKey)
                End If
                dataTable1.Rows.Add(row)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()

        Dim dv As New DataView(dataTable1)
        dv.Sort = "Date DESC, Recno DESC"
        Grid1.DataSource = dv
        Grid1.Columns("Recno").Visible = False
        Grid1.Columns("Date").DefaultCellStyle.Format = "d"
        For Each c As String In New String() {"In", "Out", "Unit"}
            Grid1.Columns(c).DefaultCellStyle.Format = "###,###,##0.##"
            Grid1.Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Grid1.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        lblTotals.Text = dataTable1.Rows.Count & " movements.   In: " & Format(nIn, "###,###,##0.##") & _
            "   Out: " & Format(nOut, "###,###,##0.##") & "   Balance: " & Format(nIn - nOut, "###,###,##0.##")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        xShowData()
    End Sub

    Private Sub sProduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sProduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            xShowData()
        End If
    End Sub

    Private Sub Grid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        sProduct.Text = Grid1.Rows(e.RowIndex).Cells("Product").Value & ""
        xShowData()
    End Sub

    ''' <summary>
    ''' Same hand-over as the other lists' navigator: Login1's timer opens m_next_prg and
    ''' disposes this form (mLast "S80").
    ''' </summary>
    Private Sub sModule_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles sModule.SelectionChangeCommitted
        Dim xCode As String = Mid(sModule.Text, 1, 6)
        mPointer = 0
        mLast = "S80"
        Select Case xCode
            Case "PCF180" : mInvFilter = "All"
            Case "PCFL80" : mEncFilter = "All"
            Case "PCFK80" : mOrcFilter = "All"
            Case "PCF580" : mRecFilter = "All"
            Case "PCF590" : mCRFilter = "All"
            Case Else : mForFilter = "All"
        End Select
        m_next_prg = xCode
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' As the start module, closing it closes the program, like the other lists.
    ''' </summary>
    Private Sub PCFS80_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing AndAlso FS80 Is Me Then End
    End Sub

End Class
