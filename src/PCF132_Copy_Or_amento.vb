' Lists quotations in a grid, shows the selected quotation's details in read-only fields, and
' opens print or create forms for it. On load, every record of fPCFORC is read in PCFORC4 order
' into the in-memory table DT1, which is bound to Grid2. When a row becomes active, its quotation
' number goes into the shared mNumber, and that record is re-read through the PCFORC1 order. Print
' and save copy the active row's data into shared variables before opening their modal dialogs.
' Each table access opens fPCFORC with XUSE and ends with sx_Close.
Imports Apollo.ApolloAPI

Public Class PCF132_Copy_Orçamento
    ''' <summary>
    ''' One row per quotation record. The columns are added only in Load, so this table has no
    ''' schema until the form has loaded.
    ''' </summary>
    Dim DT1 As New DataTable("Quotations")

    Private Sub PCFORC_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cria Colunas na Tabela temporaria
        Dim DC As DataColumn = New DataColumn("Quotation", GetType(System.String))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Date", GetType(System.String))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Client", GetType(System.String))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Name", GetType(System.String))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Value", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Stat", GetType(System.String))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(DC)

        'Limpa Tabela para preencher com dados novos
        DT1.Clear()
        XUSE(fPCFORC, "SHARE")
        ' Rows are read in PCFORC4 index order, so the grid's row order follows that index.
        sx_SetOrder(sx_TagArea("PCFORC4"))
        'LE DADOS DO FICHEIRO
        While Not sx_Eof()
            Dim NewRow As DataRow = DT1.NewRow
            NewRow.Item("Quotation") = sx_GetString("K_ORCAM")
            NewRow.Item("Date") = xx_GetDateString("K_ORC_DT")
            NewRow.Item("Client") = sx_GetString("K_CLIENT")
            NewRow.Item("Name") = sx_GetString("K_NAME")
            NewRow.Item("Value") = (Format(sx_GetDouble("K_TOTLIQ"), "##,###,##0.00"))
            NewRow.Item("Stat") = sx_GetString("K_STATUS")
            ' Keeps the physical record number, so printing can go straight back to the record
            ' with sx_Go instead of seeking it.
            NewRow.Item("Recno") = sx_RecNo()
            DT1.Rows.Add(NewRow)
            sx_Skip(1)
        End While
        sx_Close()

        Grid2.DataSource = DT1

        ' With more than 22 rows, the row 22 from the end becomes active; for example, 30 rows
        ' gives index 8. With 22 or fewer rows, the first row is used. An empty grid gets no
        ' active row.
        If Grid2.Rows().Count > 0 Then
            If Grid2.Rows.Count > 22 Then
                Grid2.ActiveRow = Grid2.Rows.Item(Grid2.Rows.Count - 22)
            Else
                Grid2.ActiveRow = Grid2.Rows.Item(0)
            End If
        End If
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        Me.Grid2.DisplayLayout.Bands(0).CardView = False
        Me.btnCardView.Visible = True
        Me.btnListView.Visible = False
        ' When the form is opened from "List", the save button is hidden and only viewing and
        ' printing remain.
        If mCallFrom = "List" Then
            Me.btnSave.Visible = False
        End If
    End Sub

    Private Sub Grid2_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.AfterRowActivate
        ' mNumber is the key that xShowOrcam seeks. Changing rows therefore always refreshes the
        ' detail fields.
        mNumber = CType(Grid2.ActiveRow.Cells("Quotation").Value, String)
        xShowOrcam()
    End Sub

    ''' <summary>
    ''' Seeks mNumber in PCFORC1 order, copies the record's fields into the text boxes, and locks
    ''' them. The Finally block closes the table even if a field read throws.
    ''' </summary>
    Public Function xShowOrcam()
        Dim xXTemp
        Dim xVAL, xPedeDt
        XUSE(fPCFORC, "SHARE")
        Try
        sx_SetOrder(sx_TagArea("PCFORC1"))
        sx_Seek(mNumber)
        xVAL = (sx_GetDouble("K_VALID"))
        xPedeDt = xx_GetDateString("K_PEDE_DT")
        Me.sStatus.Text = sx_GetString("K_STATUS")
        Me.sOrcam.Text = sx_GetString("K_ORCAM")
        Me.sOrcDt.Text = xx_GetDateString("K_ORC_DT")
        Me.sClient.Text = sx_GetString("K_CLIENT")
        Me.sName.Text = sx_GetString("K_NAME")
        Me.sContact.Text = sx_GetString("K_CONTACT")
        Me.sPhone.Text = sx_GetString("K_PHONE")
        Me.sFax.Text = sx_GetString("K_FAX")
        Me.sEmail.Text = sx_GetString("K_EMAIL")
        Me.sVend.Text = sx_GetString("K_VEND")
        Me.sRef.Text = sx_GetString("K_REF")
        Me.sDept.Text = sx_GetString("K_DEPT")
        Me.sPedeDt.Text = xPedeDt
        Me.sValidade.Text = xVAL
        ' Expiry is the requested date plus the validity in days, e.g. a request on the 1st with
        ' 30 days gives the 31st. The expiry is left empty if K_PEDE_DT is empty or not a date.
        If IsDate(xPedeDt) Then Me.sExpDt.Text = DateAdd(DateInterval.Day, xVAL, CDate(xPedeDt)) Else Me.sExpDt.Text = ""
        Me.sTot.Text = Format(sx_GetDouble("K_TOTLIQ"), "##,###,##0.00 € ")
        ' The three comment fields are trimmed and joined with no separator, so "ABC " and " DEF"
        ' become "ABCDEF".
        Me.sObs.Text = Trim(sx_GetString("K_COMM_1")) & Trim(sx_GetString("K_COMM_2")) & Trim(sx_GetString("K_COMM_3"))
        Finally
        sx_Close()
        End Try

        ' Locking after filling keeps every detail field display-only.
        Me.sStatus.Locked = True
        Me.sOrcDt.Locked = True
        Me.sClient.Locked = True
        Me.sName.Locked = True
        Me.sContact.Locked = True
        Me.sPhone.Locked = True
        Me.sFax.Locked = True
        Me.sEmail.Locked = True
        Me.sVend.Locked = True
        Me.sRef.Locked = True
        Me.sDept.Locked = True
        Me.sPedeDt.Locked = True
        Me.sExpDt.Locked = True
        Me.sValidade.Locked = True
        Me.sTot.Locked = True
        Me.sObs.Locked = True
        Return xXTemp
    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        e.Layout.Bands(0).CardView = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Me.Grid2.ActiveRow Is Nothing Then Exit Sub

        ' The quotation number and record number are taken from the active row's cells.
        Dim xLine = Me.Grid2.ActiveRow.Index
        mOrcam = Me.Grid2.Rows(xLine).Cells("Quotation").Text
        Dim xRecno = Me.Grid2.Rows(xLine).Cells("Recno").Text

        XUSE(fPCFORC, "SHARE")
        ' Bof and Eof both true means the table holds no records, so the user is warned in the
        ' language chosen through xLang.
        If sx_Bof() And sx_Eof() Then
            sx_Close()
            MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Positions on the stored record number, then reads the client code and trimmed quotation
        ' number from that record.
        sx_Go(xRecno)
        mCliCode = CType(sx_GetString("K_CLIENT"), String)
        mNumber = Trim(sx_GetString("K_ORCAM"))
        sx_Close()
        ' The encoding for this quotation is calculated, and mFunction is set to "ORC" before the
        ' print dialog opens.
        xCalcEncCli(mNumber)
        mFunction = "ORC"
        Dim Form1 As New PCFPRT_Print_Word
        Form1.ShowDialog() 'Show the Form
    End Sub

    Private Sub btnListView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListView.Click
        ' The list and card buttons swap visibility, so only the view that is not current is
        ' offered.
        Me.Grid2.DisplayLayout.Bands(0).CardView = False
        Me.btnCardView.Visible = True
        Me.btnListView.Visible = False
    End Sub

    Private Sub btnCardView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardView.Click
        Me.Grid2.DisplayLayout.Bands(0).CardView = True
        Me.btnCardView.Visible = False
        Me.btnListView.Visible = True
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Me.Grid2.ActiveRow Is Nothing Then Exit Sub

        Dim xLine = Me.Grid2.ActiveRow.Index
        ' mOrcam is set from the active row before the create form opens modally.
        mOrcam = Me.Grid2.Rows(xLine).Cells("Quotation").Text
        Dim xRecno = Me.Grid2.Rows(xLine).Cells("Recno").Text

        Dim Form1 As New PCFORC_Create
        Form1.ShowDialog() 'Show the Form

    End Sub
End Class
