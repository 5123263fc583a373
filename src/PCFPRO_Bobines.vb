Imports Apollo.ApolloAPI

''' <summary>
''' Reels (bobines) of the product at mPointerP2, from PCFBOB (tag PCFBOB3, product + reel): actual
''' length is initial minus cuts; a reel whose id holds "*" is finished, and the item screens skip
''' it. New, Save and Delete keep the reel in the edit fields.
''' </summary>
Public Class PCFPRO_Bobines

    ''' <summary>
    ''' Record number of the reel loaded in the edit fields; 0 means a new reel, so Save appends a
    ''' record and Delete does nothing.
    ''' </summary>
    Private mRec As Integer

    Private Sub PCFPRO_Bobines_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        cbActive.Checked = True
        Show_Data()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the reels of mProduct on tag PCFBOB3 and also resets the edit fields
    ''' through xClear, so after every Save, Delete or product move mRec is back to 0.
    ''' </summary>
    Private Sub Show_Data()
        Grid1.Rows.Count = 1
        xClear()
        If Not xProLoad() Then Exit Sub
        Dim mTot As Double = 0
        XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Seek(mProduct)
        ' The seek lands on the product's first reel, and the loop stops at the first record of
        ' another product.
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("B_PRODUCT")) = mProduct
            Dim mBob As String = sx_GetString("B_BOBINE")
            ' With cbActive ticked, reels whose id contains "*" are left out; unticked they are
            ' listed but still kept out of mTot. E.g. a reel of 500 with 120 in cuts shows 380 and
            ' adds 380 to the header total.
            If Not (cbActive.Checked AndAlso InStr(mBob, "*") > 0) Then
                Dim mAct As Double = sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES")
                If InStr(mBob, "*") <= 0 Then mTot += mAct
                ' The last column carries the record number, which Grid1_Click reads back to find
                ' the reel.
                Grid1.AddItem(vbTab & mBob & vbTab & sx_GetString("B_TYPE") & vbTab & Format(xx_GetDateString("B_DATE"), "d") & vbTab & _
                    sx_GetString("B_FORN") & vbTab & sx_GetString("B_LOCAL") & vbTab & xFmtQ(sx_GetDouble("B_QTY_INI")) & vbTab & _
                    xFmtQ(sx_GetDouble("B_CORTES")) & vbTab & xFmtQ(mAct) & vbTab & sx_GetString("B_PASSAGEM") & vbTab & sx_GetString("B_RES") & vbTab & sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        lHeader.Text = xLang("Produto ", "Product ", "Producto ", "???") & mProduct & " - " & mProdName & "   " & _
            xLang("Em bobines: ", "On reels: ", "En bobinas: ", "???") & xFmtQ(mTot)
    End Sub

    ''' <summary>
    ''' Resets mRec to 0 first, so the next Save appends instead of overwriting the last reel
    ''' clicked.
    ''' </summary>
    Private Sub xClear()
        mRec = 0
        sBobine.Text = "" : sType.Text = "" : sDate.Value = Today : sForn.Text = "" : sLocal.Text = mArmazemDefeito
        sQtyIni.Text = "0" : sCortes.Text = "0" : sStatus.Text = "A" : sPass.Text = "" : sRes.Text = ""
    End Sub

    ''' <summary>Clicking a reel loads it into the edit fields.</summary>
    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        If Grid1.Row < 1 Then Exit Sub
        ' An empty or non-numeric last cell gives Val 0 and leaves the fields untouched.
        mRec = CInt(Val(Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)))
        If mRec = 0 Then Exit Sub
        XUSE(fPCFBOB, "SHARE")
        sx_Go(mRec)
        sBobine.Text = Trim(sx_GetString("B_BOBINE")) : sType.Text = Trim(sx_GetString("B_TYPE"))
        Dim d As Date = xx_GetDateString("B_DATE")
        ' A stored date at or before the picker's MinDate, such as an empty one, shows as today
        ' instead.
        sDate.Value = IIf(d > sDate.MinDate, d, Today)
        sForn.Text = Trim(sx_GetString("B_FORN")) : sLocal.Text = Trim(sx_GetString("B_LOCAL"))
        sQtyIni.Text = sx_GetDouble("B_QTY_INI") : sCortes.Text = sx_GetDouble("B_CORTES")
        sStatus.Text = Trim(sx_GetString("B_STATUS")) : sPass.Text = Trim(sx_GetString("B_PASSAGEM")) : sRes.Text = Trim(sx_GetString("B_RES"))
        sx_Close()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        xClear()
        sBobine.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mBob As String = Trim(sBobine.Text)
        ' A reel needs both an id and a product for the key below.
        If mBob = "" Or mProduct = "" Then Exit Sub
        XUSE(fPCFBOB, "RW")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        ' The seek key is the product padded to 12 characters followed by the reel id. A hit on
        ' the same id with another record number is a duplicate, while the reel being edited
        ' matches its own mRec and passes.
        sx_Seek(mProduct.PadRight(12) & mBob)
        ' A reel id is unique within the product.
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("B_BOBINE")) = mBob AndAlso sx_RecNo() <> mRec Then
            sx_Close()
            MsgBox(xLang("Bobine já existe", "Reel already exists", "Bobina ya existe", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Overwrites the loaded reel when mRec is set, otherwise starts a blank record.
        If mRec = 0 Then sx_AppendBlank() Else sx_Go(mRec)
        ' The record stays locked through the writes and is released only after sx_Commit.
        sx_Rlock(sx_RecNo())
        sx_PutString("B_PRODUCT", mProduct)
        sx_PutString("B_BOBINE", mBob)
        sx_PutString("B_TYPE", Trim(sType.Text))
        sx_PutDateString("B_DATE", sDate.Value)
        sx_PutString("B_FORN", Trim(sForn.Text))
        sx_PutString("B_LOCAL", Trim(sLocal.Text))
        sx_PutDouble("B_QTY_INI", xNumP(sQtyIni.Text))
        sx_PutDouble("B_CORTES", xNumP(sCortes.Text))
        sx_PutString("B_STATUS", Trim(sStatus.Text))
        sx_PutString("B_PASSAGEM", Trim(sPass.Text))
        sx_PutString("B_RES", Trim(sRes.Text))
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        Show_Data()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only a reel loaded by a grid click can be deleted.
        If mRec = 0 Then Exit Sub
        If MsgBox(xLang("Apagar a bobine ", "Delete reel ", "Borrar la bobina ", "???") & Trim(sBobine.Text) & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFBOB, "RW")
        sx_Go(mRec)
        sx_Delete()
        sx_Commit()
        sx_Close()
        Show_Data()
    End Sub

    Private Sub cbActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbActive.CheckedChanged
        ' Checking Visible stops a reload while Load is still setting the checkbox, since Load
        ' calls Show_Data itself.
        If Me.Visible Then Show_Data()
    End Sub

    ''' <summary>
    ''' The screen reloads only when xProSkip reports that it moved to another product.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If xProSkip(1) Then Show_Data()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If xProSkip(-1) Then Show_Data()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
