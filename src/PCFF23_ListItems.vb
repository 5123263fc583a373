Imports Apollo.ApolloAPI

''' <summary>
''' Items of the supplier order at record mPointer1 of PCFENC (PCFEIT lines): add (PCFF24_AddItem),
''' change quantity, price, discount and expected date in the grid and save, delete a line not yet
''' delivered. Closing recalculates the order (xCalcEncFor) and marks it closed ("C") when every
''' line is delivered.
''' </summary>
Public Class PCFF23_ListItems

    ''' <summary>
    ''' This is set from status "C" on each load and disables Add for a closed order.
    ''' </summary>
    Dim mClosed As Boolean

    Private Sub PCFF23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcCols(gridItems, "cLin|Line|40", "cPro|Product|100", "cDes|Description|220", "!nQty|Quantity|75", "nDel|Delivered|75",
               "!nUni|Unit price|90", "!nDes|Disc.%|55", "nVal|Value|90", "!cPrev|Expected|80", "cSt|St|30", "nRec|Rec|10")
        ' The hidden nRec column keeps each row's PCFEIT record number, which Save and Delete use.
        gridItems.Columns("nRec").Visible = False
        xLoad()
    End Sub

    ''' <summary>
    ''' xLoad rereads the header, recalculates the order and refills the grid with the order's
    ''' PCFEIT lines under tag PCFEIT5.
    ''' </summary>
    Private Sub xLoad()
        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        mNumber = Trim(sx_GetString("E_NUMBER")) : mForCode = Trim(sx_GetString("E_SUPPLIER")) : mForName = Trim(sx_GetString("E_NAME"))
        mMoeda = sx_GetString("E_MOEDA") : mCambio = sx_GetDouble("E_CAMBIO")
        mClosed = (sx_GetString("E_STATUS") = "C")
        sx_Close()
        ' This must run first, because it sets mTotComIva, which is shown in the header text.
        xCalcEncFor(mNumber)
        txtOrder.Text = mNumber & " - " & mForCode & " " & mForName & "   Total: " & Format(mTotComIva, "###,###,##0.00") & " " & Trim(mMoeda)
        gridItems.Rows.Clear()
        ' xCalcItem overwrites these shared totals for each line. They are saved here and restored
        ' after the loop, so the order totals stay as xCalcEncFor left them.
        Dim sv() As Double = {mLiq, mIvaAmt, mGross, mUnitAfterDiscount}
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(mNumber)
        ' The loop stops at end of file or at the first line of another order.
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mNumber
            xCalcItem(sx_GetDouble("I_QUANT"), sx_GetDouble("I_UNIT"), sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"), sx_GetDouble("I_DESCT3"),
                      sx_GetDouble("I_DESCT4"), sx_GetString("I_IVA_TP"), sx_GetDouble("I_IVA"), sx_GetString("I_MOEDA"), sx_GetDouble("I_CAMBIO"))
            ' An empty expected date is shown blank instead of being converted.
            Dim mPrev As String = IIf(Trim(sx_GetString("I_PREVISTA")) = "", "", pcDate("I_PREVISTA").ToShortDateString)
            gridItems.Rows.Add(sx_GetString("I_LINHA"), Trim(sx_GetString("I_PRODUCT")), Trim(sx_GetString("I_DESC_1")), sx_GetDouble("I_QUANT"),
                               sx_GetDouble("I_DELIVERE"), sx_GetDouble("I_UNIT"), sx_GetDouble("I_DESCT"), Format(mLiq, "###,##0.00"), mPrev,
                               sx_GetString("I_STATUS"), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        mLiq = sv(0) : mIvaAmt = sv(1) : mGross = sv(2) : mUnitAfterDiscount = sv(3)
        btnAdd.Enabled = Not mClosed
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim f As New PCFF24_AddItem
        f.ShowDialog()
        xLoad()
    End Sub

    ''' <summary>
    ''' Each grid row is written back to its record through nRec. Only quantity, unit price, first
    ''' discount and a valid expected date are written.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        XUSE(fPCFEIT, "RW")
        For Each r As DataGridViewRow In gridItems.Rows
            Dim mRec As Integer = CInt(r.Cells("nRec").Value)
            sx_Go(mRec)
            sx_Rlock(mRec)
            sx_PutDouble("I_QUANT", dxNum(r.Cells("nQty").Value))
            sx_PutDouble("I_UNIT", dxNum(r.Cells("nUni").Value))
            sx_PutDouble("I_DESCT", dxNum(r.Cells("nDes").Value))
            If IsDate(r.Cells("cPrev").Value) Then sx_PutDateString("I_PREVISTA", CDate(r.Cells("cPrev").Value))
            ' A line is pending ("A") while less than ordered has been delivered.
            sx_PutString("I_STATUS", IIf(sx_GetDouble("I_DELIVERE") >= dxNum(r.Cells("nQty").Value) AndAlso dxNum(r.Cells("nQty").Value) > 0, "C", "A"))
            sx_Commit()
        Next
        sx_Close()
        xLoad()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If gridItems.CurrentRow Is Nothing Then Exit Sub
        Dim r As DataGridViewRow = gridItems.CurrentRow
        ' A line that has any delivery is refused before the confirmation is asked.
        If dxNum(r.Cells("nDel").Value) <> 0 Then MsgBox(xLang("Linha com entregas", "This line has deliveries and cannot be deleted", "Línea con entregas", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        If MsgBox(xLang("Elimina a linha ", "Delete line ", "Elimina la línea ", "???") & r.Cells("cLin").Value & " " & r.Cells("cPro").Value & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFEIT, "RW")
        ' The row's record is locked, deleted and committed. The grid is then rebuilt from the
        ' file.
        sx_Go(CInt(r.Cells("nRec").Value)) : sx_Rlock(sx_RecNo()) : sx_Delete() : sx_Commit()
        sx_Close()
        xLoad()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on every close, by button or window, so totals and status always follow the edits.
    ''' </summary>
    Private Sub PCFF23_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        xCalcEncFor(mNumber)
        xEncStatus(mNumber)
    End Sub

    ''' <summary>Order mNum is closed ("C") when it has lines and all are delivered, pending ("A") otherwise.</summary>
    Friend Shared Sub xEncStatus(ByVal mNum As String)
        ' n counts the order's lines, and nOpen counts those whose status is not "C".
        Dim n As Integer = 0, nOpen As Integer = 0
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(Trim(mNum))
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = Trim(mNum)
            n += 1
            If sx_GetString("I_STATUS") <> "C" Then nOpen += 1
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFENC, "RW")
        sx_SetOrder(sx_TagArea("PCFENC1"))
        sx_Seek(Trim(mNum))
        ' When the header is not found under PCFENC1, nothing is written.
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("E_NUMBER")) = Trim(mNum) Then
            sx_Rlock(sx_RecNo())
            ' For example, three lines with one "A" give "A", three lines all "C" give "C", and no
            ' lines give "A".
            sx_PutString("E_STATUS", IIf(n > 0 And nOpen = 0, "C", "A"))
            sx_Commit()
        End If
        sx_Close()
    End Sub

End Class
