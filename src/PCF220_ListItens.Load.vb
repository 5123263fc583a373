' Load handler that prepares the form before it is shown: Grid1 is made read-only with whole-row
' selection, the DT2 and DT3 column schemas are built, and Grid2 and Grid3 get per-column widths
' and number formats chosen by mDec. The unit and packaging combos are filled from fixed arrays.
' The warehouse and site combos are filled by walking two tables record by record. Only after all
' of this are Get_PcfMov_Items and xLoadPending called and the panel header set, so the combos and
' layouts exist before any data arrives.
Imports Apollo.ApolloAPI

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    Private Sub PCF220_ListItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i, r As Integer
        Dim sEnd As String
        Dim DColumn As DataColumn

        ' Setting the row count to 1 keeps a single row and drops any data rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Grid1.ContextMenu = Context220
        Grid1.AllowDrop = True

        'Cria a tabela do grid de Items
        DColumn = New DataColumn("Product", GetType(System.String))
        ' Text limits are set only on DT2; the DT3 columns below have no MaxLength.
        DColumn.MaxLength = 16
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Name", GetType(System.String))
        DColumn.MaxLength = 35
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Stock", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Price1", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Price2", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Price3", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Price4", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Price5", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        DColumn = New DataColumn("Price6", GetType(System.Double))
        DT2.Columns.Add(DColumn)
        ' Recno2 is kept in the table but hidden in the grid below, so it can carry a row key
        ' without being shown.
        DColumn = New DataColumn("Recno2", GetType(System.Int32))
        DT2.Columns.Add(DColumn)
        'Formatação por Coluna
        Grid2.DisplayLayout.Bands(0).Columns.Item("Product").Width = 75
        Grid2.DisplayLayout.Bands(0).Columns.Item("Name").Width = 235
        Grid2.DisplayLayout.Bands(0).Columns.Item("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns.Item("Price1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns.Item("Price2").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns.Item("Price3").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns.Item("Price4").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns.Item("Price5").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns.Item("Price6").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns.Item("Recno2").Hidden = True

        ' With mDec = 5, a price of 1234.5 shows as 1,234.50000. With any other value it shows as
        ' 1,234.50, so every non-5 setting gets two decimals.
        If mDec = 5 Then
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price1").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price2").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price3").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price4").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price5").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price6").Format = "##,##0.00000"
        Else
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price1").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price2").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price3").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price4").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price5").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns.Item("Price6").Format = "###,##0.00"
        End If

        'Cria a tabela do grid de Requisições
        DColumn = New DataColumn("Product", GetType(System.String))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Name", GetType(System.String))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Quant", GetType(System.Double))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Price", GetType(System.Double))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Currency", GetType(System.String))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Value", GetType(System.Double))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Order", GetType(System.String))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Date", GetType(System.DateTime))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Line", GetType(System.String))
        DT3.Columns.Add(DColumn)
        DColumn = New DataColumn("Recno3", GetType(System.Int32))
        DT3.Columns.Add(DColumn)

        'Formatação por Colunas
        Grid3.DisplayLayout.Bands(0).Columns.Item("Product").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns.Item("Name").Width = 230
        Grid3.DisplayLayout.Bands(0).Columns.Item("Quant").Width = 45
        Grid3.DisplayLayout.Bands(0).Columns.Item("Price").Width = 65
        Grid3.DisplayLayout.Bands(0).Columns.Item("Currency").Width = 40
        Grid3.DisplayLayout.Bands(0).Columns.Item("Value").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns.Item("Order").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns.Item("Date").Width = 80
        Grid3.DisplayLayout.Bands(0).Columns.Item("Line").Width = 30
        Grid3.DisplayLayout.Bands(0).Columns.Item("Recno3").Hidden = True

        ' Only the Price column follows mDec. Value below always keeps two decimals.
        If mDec = 5 Then
            Grid3.DisplayLayout.Bands(0).Columns.Item("Price").Format = "##,##0.00000"
        Else
            Grid3.DisplayLayout.Bands(0).Columns.Item("Price").Format = "###,##0.00"
        End If
        ' Quant shows no decimals, so 12.5 is displayed rounded as 13 while the stored value is
        ' unchanged.
        Grid3.DisplayLayout.Bands(0).Columns.Item("Quant").Format = "###,##0"
        Grid3.DisplayLayout.Bands(0).Columns.Item("Value").Format = "###,##0.00"
        Grid3.DisplayLayout.Bands(0).Columns.Item("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns.Item("Price").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns.Item("Value").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns.Item("Date").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        'Carrega combo das Units
        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5
        Dim aUn() As String = {"   ", "Mts", "Km ", "Lts", "Hr "}
        ' The loop bound 4 is tied to the five entries of aUn. AddRow adds the row first, then
        ' index i addresses it, which assumes the combo's rows start at index 0.
        For i = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(i, 0, aUn(i))
        Next
        ' The blank first entry becomes the initial selection.
        sUn.EditText = aUn(0)
        'Carrega combo do Packing
        sPack.AllHeaderCaptions = "Packaging"
        sPack.MaxVisible = 4
        Dim aPack() As String = {"   ", "BOB", "PEC", "ROL"}
        ' The bound 3 matches the four entries of aPack.
        For i = 0 To 3
            sPack.AddRow()
            sPack.set_ItemText(i, 0, aPack(i))
        Next
        sPack.EditText = aUn(0)
        'Carrega combo de armazens
        XUSE(fPCFARM, "SHARE")
        sArm.AllHeaderCaptions = "Cod;Armazém"
        ' The visible-row limit is the full record count with no cap, unlike the site combo
        ' further down.
        sArm.MaxVisible = sx_RecCount()

        sx_GoTop()
        r = 0
        ' Records are read until sx_Eof returns nonzero. r counts the rows added so far and serves
        ' as the index of the row just added.
        Do While sx_Eof() = 0
            sArm.AddRow()
            sArm.set_ItemText(r, 0, sx_GetString("A_CODE"))
            sArm.set_ItemText(r, 1, sx_GetString("A_NAME"))
            r = r + 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' The preselected warehouse comes from mArmazemDefeito rather than from the first row
        ' read.
        sArm.EditText = mArmazemDefeito

        XUSE(fPCFOBR, "SHARE")
        sEnd = "Cod;Name"
        sObra.AllHeaderCaptions = sEnd
        i = sx_RecCount()
        ' The visible-row limit is capped at 10. For example, 25 records give 10, while 3 records
        ' give 3 and no records give 0.
        If i > 10 Then
            sObra.MaxVisible = 10
        Else
            sObra.MaxVisible = i
        End If

        sx_GoTop()
        r = 0
        ' This has the same walk as the warehouse loop, filling the code and name columns from
        ' O_OBRA and O_NAME.
        Do While sx_Eof() = 0

            sObra.AddRow()
            sObra.set_ItemText(r, 0, sx_GetString("O_OBRA"))
            sObra.set_ItemText(r, 1, sx_GetString("O_NAME"))
            r = r + 1
            sx_Skip(1)
        Loop

        sx_Close()

        ' The grid data loads only after the layouts and combos above are complete.
        Get_PcfMov_Items()
        xLoadPending()

        ' Trim removes padding from the number and name before they are joined into the header
        ' text.
        NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mForName)

        ' The cursor is returned to the default once loading has finished.
        Cursor = Cursors.Default

    End Sub


End Class
