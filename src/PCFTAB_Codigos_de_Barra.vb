Imports System.IO
Imports Apollo.ApolloAPI

''' <summary>
''' The bar code table PSIBAR (bar code, product code B_REF, name, colour, pack), opened from the
''' lists' Bases menu (miBarras). New and Modify go through BAR_Nova and BAR_Modify, which set
''' mResult to "1" when they saved; Modify passes the record in mPointer1.
''' </summary>
Public Class PCFTAB_Codigos_de_Barra

    Private Sub PCFTAB_Codigos_de_Barra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sOrder.Items.AddRange(New Object() {xLang("Código de Barras", "Bar Code", "Código de Barras", "???"), xLang("Produto", "Product", "Producto", "???")})
        ' Setting the index raises sOrder_SelectedIndexChanged, so the grid gets its first fill
        ' here; Load itself never calls Show_Data.
        sOrder.SelectedIndex = 0
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ExtendLastCol = True
    End Sub

    Private Sub sOrder_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sOrder.SelectedIndexChanged
        Show_Data(0)
    End Sub

    ''' <summary>Reloads the whole table in the chosen order and puts the cursor on record mRec.</summary>
    Private Sub Show_Data(ByVal mRec As Integer)
        Grid1.Rows.Count = 1
        XUSE(fPSIBAR, "SHARE")
        ' Index 1 (Product) reads through tag PSIBAR2, and any other index reads through PSIBAR1,
        ' so the grid follows the order chosen in the combo.
        sx_SetOrder(sx_TagArea(IIf(sOrder.SelectedIndex = 1, "PSIBAR2", "PSIBAR1")))
        sx_GoTop()
        Dim mRow As Integer = 0
        Do While sx_Eof() = 0
            ' The record number goes in the last column, where xSelected reads it back for Modify
            ' and Delete.
            Grid1.AddItem(vbTab & sx_GetString("B_BARRAS") & vbTab & sx_GetString("B_REF") & vbTab & sx_GetString("B_NOME") & vbTab & _
                          sx_GetString("B_COR") & vbTab & sx_GetString("B_PACK") & vbTab & sx_RecNo())
            ' Remembers which grid row holds record mRec so the cursor can be put back on it; with
            ' mRec 0 no row matches and the grid keeps its default row.
            If sx_RecNo() = mRec Then mRow = Grid1.Rows.Count - 1
            sx_Skip(1)
        Loop
        sx_Close()
        If mRow > 0 Then Grid1.Select(mRow, 1)
        Grid1.Focus()
    End Sub

    ''' <summary>Record number of the selected row, 0 when there is none.</summary>
    Private Function xSelected() As Integer
        If Grid1.Rows.Count < 2 OrElse Grid1.Row < 1 Then Return 0
        ' Val turns a blank or non-numeric cell into 0, which the callers take as no selection.
        Return CInt(Val(Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)))
    End Function

    ''' <summary>Seeks the text as a bar code first, then as a product code.</summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim mKey As String = Trim(sFind.Text)
        If mKey = "" Then Exit Sub
        Dim mRec As Integer = 0
        XUSE(fPSIBAR, "SHARE")
        ' The text is sought first as a bar code and, only if that fails, as a product code; the
        ' first record found stops the loop, so a bar code wins over a product code with the same
        ' text.
        For Each mTag As String In New String() {"PSIBAR1", "PSIBAR2"}
            sx_SetOrder(sx_TagArea(mTag))
            sx_Seek(mKey)
            If sx_Eof() = 0 Then mRec = sx_RecNo() : Exit For
        Next
        sx_Close()
        If mRec = 0 Then
            MsgBox(xLang("Não encontrado", "Not found", "No encontrado", "???"), MsgBoxStyle.Information)
        Else
            Show_Data(mRec)
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Cleared first so a "1" left over from an earlier dialog cannot cause a reload when
        ' BAR_Nova closes without saving.
        mResult = ""
        Dim f As New BAR_Nova
        f.ShowDialog()
        If mResult = "1" Then Show_Data(0)
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        ' BAR_Modify reads the record to edit from mPointer1; after a save the same value puts the
        ' cursor back on the edited row.
        mPointer1 = xSelected()
        If mPointer1 = 0 Then Exit Sub
        mResult = ""
        Dim f As New BAR_Modify
        f.ShowDialog()
        If mResult = "1" Then Show_Data(mPointer1)
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        btnModify_Click(sender, e)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim mRec As Integer = xSelected()
        If mRec = 0 Then Exit Sub
        If MsgBox(xLang("Apagar o código ", "Delete bar code ", "Borrar el código ", "???") & Trim(Grid1.GetData(Grid1.Row, 1)) & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPSIBAR, "EXCLUSIVE")
        sx_Go(mRec)
        sx_Delete()
        ' Pack renumbers the records, so the grid is read again and no old row is selected.
        sx_Pack()
        sx_Close()
        Show_Data(0)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        mReport = mPath8 & "CR_PSIBAR.rpt"
        If Not File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If
        mPrtFilter = ""
        mSubRep = ""
        ' The code tables set this to False so CRPrint hides its sort box; this screen sets it to
        ' True.
        mChangeSeq = True
        mRepName = xLang("Tabela de Códigos de Barra", "Bar Codes Table", "Tabla de Códigos de Barra", "???")
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
