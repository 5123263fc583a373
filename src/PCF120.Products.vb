' Lets the user search the product table and drag a product from the results grid onto the
' document grid, which appends it as a new line of the current client document. xOpenProd fills
' DT1 from the indexed product table and binds it to Grid2. Starting a drag from Grid2, or
' dragging over Grid1, records the chosen row's record number in mRecNo, and Grid1_DragDrop goes
' back to that record to build the line. The drop and the copy menus refuse documents that the
' shared date and status fields mark as closed, and each ends by reloading the document's items.
' Each table is opened with XUSE and closed before the next one is opened.
Imports System.Data.OleDb
Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DT1 with products whose key field starts with the trimmed text of sProduct, or with
    ''' every product when mfilter is "All", then binds DT1 to Grid2. Each filter picks an index
    ''' tag, seeks to the first key at or after the text, and reads forward while the first
    ''' Len(text) characters of the matching field still equal the text. For example, text "AB"
    ''' keeps "AB12" and "ABX" and stops at "AC01".
    ''' </summary>
    Function xOpenProd(ByVal mfilter)
        Dim mLen As Object
        Dim mStr As Object
        Dim xRow As DataRow
        Dim p7 As Object
        Dim mproduct As Object
        Dim mname As Object
        Dim mprice As Object

        ' A prefix search needs text, so with an empty box the function leaves before DT1 is
        ' cleared or the table opened.
        If mfilter <> "All" Then
            If Trim(sProduct.Text) = "" Then
                MsgBox("Please, enter the Class/Family you wish to search for.", MsgBoxStyle.Exclamation)
                sProduct.Focus()
                Exit Function
            End If
        End If
        ' Clearing first means each search replaces the previous results instead of adding to
        ' them.
        DT1.Clear()
        p7 = RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
        ' The index tag must match the field compared below: PCFPRO1 with P_PRODUCT for "Fam",
        ' PCFPRO4 with P_REF_GEN for "Gen", and PCFPRO2 with P_NAME for "Nom". "All" also uses
        ' PCFPRO2, so the full list comes in the same order as a name search.
        Select Case mfilter
            Case "Fam"
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            Case "Gen"
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO4"))
            Case "Nom"
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO2"))
            Case "All"
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO2"))
        End Select
        If mfilter = "All" Then
            Apollo.ApolloAPI.sx_GoTop()
        Else
            Apollo.ApolloAPI.sx_Seek(Trim(sProduct.Text))
            ' A value of -1 means the seek left the table at end of file, so no key sorts at or
            ' after the text; the table is closed before the message so it is not left open.
            If Apollo.ApolloAPI.sx_Eof = -1 Then
                Apollo.ApolloAPI.sx_Close()
                Select Case mfilter
                    Case "Fam"
                        MsgBox("No products for this Family", MsgBoxStyle.Information)
                        Exit Function
                    Case "Gen"
                        MsgBox("No products for this Generic Reference", MsgBoxStyle.Information)
                        Exit Function
                    Case "Nom"
                        MsgBox("No products starting with this sequence of characters", MsgBoxStyle.Information)
                        Exit Function
                End Select
            End If

            ' mStr holds the leading mLen characters of the field the index sorts on. A seek that
            ' lands on a key not starting with the text therefore ends the loop below before any
            ' row is added, leaving Grid2 empty without a message.
            mLen = Len(Trim(sProduct.Text))
            Select Case mfilter
                Case "Fam"
                    mStr = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, mLen)
                Case "Gen"
                    mStr = Mid(Apollo.ApolloAPI.sx_GetString("P_REF_GEN"), 1, mLen)
                Case "Nom"
                    mStr = Mid(Apollo.ApolloAPI.sx_GetString("P_NAME"), 1, mLen)
            End Select
        End If
        If mfilter = "All" Then
            ' Reads every record from the top in PCFPRO2 order. Stock is the sum of P_STK_INI and
            ' P_STK_QUA, and Recno keeps the record number so a later drop can return to the same
            ' record with sx_Go.
            Do While Not Apollo.ApolloAPI.sx_Eof()
                xRow = DT1.NewRow
                mproduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                mname = Apollo.ApolloAPI.sx_GetString("P_NAME")
                mprice = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN1E"))
                xRow.Item("Product") = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                xRow.Item("Name") = Apollo.ApolloAPI.sx_GetString("P_NAME")
                xRow.Item("Stock") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_STK_INI") + Apollo.ApolloAPI.sx_GetDouble("P_STK_QUA"))
                xRow.Item("Price1") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN1E"))
                xRow.Item("Price2") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN2E"))
                xRow.Item("Price3") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN3E"))
                xRow.Item("Price4") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN4E"))
                xRow.Item("Price5") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN5E"))
                xRow.Item("Price6") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN6E"))
                xRow.Item("Recno") = Apollo.ApolloAPI.sx_RecNo()
                DT1.Rows.Add(xRow)
                Apollo.ApolloAPI.sx_Skip(1)
            Loop
            Apollo.ApolloAPI.sx_Close()
            ' Jumps past the prefix loop to the shared grid binding, since mStr is never set on
            ' this path.
            GoTo xxx
        End If
        ' Both conditions are tested before each row. mStr is refreshed only after a skip that did
        ' not reach end of file, so after the last record the loop ends on the Eof test.
        Do While mStr = Trim(sProduct.Text) And Not Apollo.ApolloAPI.sx_Eof()
            xRow = DT1.NewRow
            mproduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            mname = Apollo.ApolloAPI.sx_GetString("P_NAME")
            mprice = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN1E"))
            xRow.Item("Product") = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            xRow.Item("Name") = Apollo.ApolloAPI.sx_GetString("P_NAME")
            xRow.Item("Stock") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_STK_INI") + Apollo.ApolloAPI.sx_GetDouble("P_STK_QUA"))
            xRow.Item("Price1") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN1E"))
            xRow.Item("Price2") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN2E"))
            xRow.Item("Price3") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN3E"))
            xRow.Item("Price4") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN4E"))
            xRow.Item("Price5") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN5E"))
            xRow.Item("Price6") = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN6E"))
            xRow.Item("Recno") = Apollo.ApolloAPI.sx_RecNo()
            DT1.Rows.Add(xRow)
            Apollo.ApolloAPI.sx_Skip(1)
            If Not Apollo.ApolloAPI.sx_Eof() Then
                Select Case mfilter
                    Case "Fam"
                        mStr = Mid(Apollo.ApolloAPI.sx_GetString("P_PRODUCT"), 1, mLen)
                    Case "Gen"
                        mStr = Mid(Apollo.ApolloAPI.sx_GetString("P_REF_GEN"), 1, mLen)
                    Case "Nom"
                        mStr = Mid(Apollo.ApolloAPI.sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If
        Loop
        Apollo.ApolloAPI.sx_Close()
xxx:

        ' Making the first row both active and selected gives the drag handlers an ActiveRow to
        ' read Recno from without a click in Grid2.
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Blue
        Grid2.Focus()
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If
        Exit Function

    End Function

    ''' <summary>
    ''' Price1 and Price2 get two decimals when mDec is 2 and five otherwise; for example, 1234.5
    ''' shows as 1,234.50 or 1,234.50000. SingleAutoDrag lets one selected row start a drag, which
    ''' raises SelectionDrag.
    ''' </summary>
    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        If mDec = 2 Then
            Grid2.DisplayLayout.Bands(0).Columns("Price1").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price2").Format = "##,###,##0.00"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Price1").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price2").Format = "###,##0.00000"
        End If
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub

    ''' <summary>
    ''' DoDragDrop returns only once the drop has finished or been cancelled, so the mRecNo set here
    ''' comes after the drop. Grid1_DragOver sets it earlier, while the drag passes over Grid1, so
    ''' the drop handler reads the right record.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Dim mIndex As Object
        ' Begin a standard drag-and-drop operation
        ' using the contents of the SelectedCells collection
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)
        mIndex = Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(mIndex).Cells("Recno").Text)
    End Sub

    ''' <summary>
    ''' Appends the dragged product as the next line of the open client document. It reads the
    ''' product at mRecNo, finds its eco value, asks for confirmation and copies document and client
    ''' fields onto the new line. It then recalculates the document, updates stock when the
    ''' document's stock type calls for it, logs the addition and reloads the items grid.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        Dim p7 As Object
        Dim mTotal As Object
        Dim mEcoval As Object
        Dim mCabo As Object
        Dim mContr As Object
        Dim mDept As Object
        Dim mLinha As Object
        Dim mCliType As Object
        Dim mTemp As Object
        Dim mproduct As Object
        Dim mname As Object
        Dim mIva As Object
        Dim mDate As Object

        ' DTOS gives the date as a string whose first four characters are compared with "2010" as
        ' text. The change is refused only when that text is greater and mStatus is not "A".
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If


        p7 = RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
        ' mRecNo comes from Grid2's Recno column via the drag handlers. The product's first price
        ' becomes the default unit price and P_EPMC the cost.
        Apollo.ApolloAPI.sx_Go(CInt(mRecNo))
        mproduct = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
        mname = Apollo.ApolloAPI.sx_GetString("P_NAME")
        mUnit = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_VEN1E"))
        mCusto = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_EPMC"))
        mIva = Apollo.ApolloAPI.sx_GetString("P_IVA_TP")
        mTaxaIva = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_IVA"))
        mEcoval = CDbl(Apollo.ApolloAPI.sx_GetDouble("P_ECOVALOR"))
        mCabo = Apollo.ApolloAPI.sx_GetString("P_CABO")
        Apollo.ApolloAPI.sx_Close()

        ' Starts from the product's own P_ECOVALOR and walks PCFECO entries for the first 12
        ' characters of the product code in PCFECO1 order, keeping the value of the last entry
        ' whose E_FROM is on or before the document date. The walk stops at the first entry dated
        ' after it, so the result is the latest applicable value only if the index lists each
        ' product's entries by ascending E_FROM.
        p7 = RobotNetX.XUSE(RobotNet.fPCFECO, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFECO1"))
        Apollo.ApolloAPI.sx_Seek(Mid(mproduct, 1, 12))
        Do While Apollo.ApolloAPI.sx_GetString("E_PRODUCT") = Mid(mproduct, 1, 12) And DTOS(mInvDt) >= DTOS(xx_GetDateString("E_FROM")) And Apollo.ApolloAPI.sx_Eof() = 0
            mEcoval = CDbl(Apollo.ApolloAPI.sx_GetDouble("E_ECOVALOR"))
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()

        ' Nothing has been written yet, so any answer but Yes leaves the document unchanged.
        If MsgBox("Add " & Trim(mproduct) & " " & Trim(mname) & " to " & mDocName & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        ' mPointer1 is the document's record number; its type, stock type, number, client, date
        ' and other fields are copied onto the new line below, and mStatus is refreshed from it.
        p7 = RobotNetX.XUSE(RobotNet.fPCFFCT, "SHARE")
        Apollo.ApolloAPI.sx_Go(CInt(mPointer1))
        mDocTp = Apollo.ApolloAPI.sx_GetString("F_TYPE")
        mStockTp = Apollo.ApolloAPI.sx_GetString("F_STOCK_TP")
        mNumber = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
        mCliCode = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
        mCliName = Apollo.ApolloAPI.sx_GetString("F_NAME")
        mStatus = Apollo.ApolloAPI.sx_GetString("F_STATUS")
        mTotal = CDbl(Apollo.ApolloAPI.sx_GetDouble("F_TOTAL"))
        mMoeda = Apollo.ApolloAPI.sx_GetString("F_MOEDA")
        mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")
        mDate = xx_GetDateString("F_INV_DT")
        mDown = CDbl(Apollo.ApolloAPI.sx_GetDouble("F_DOWN"))
        mContr = Apollo.ApolloAPI.sx_GetString("F_SIN")
        mDept = Apollo.ApolloAPI.sx_GetString("F_DEPT")
        Apollo.ApolloAPI.sx_Close()

        ' The client's type goes on the line, as an item added on the item screen writes it.
        p7 = RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI1"))
        Apollo.ApolloAPI.sx_Seek(mCliCode)
        ' When the client code isn't found, mCliType is left unset.
        If Apollo.ApolloAPI.sx_Eof() = 0 Then mCliType = Apollo.ApolloAPI.sx_GetString("C_TYPE")
        Apollo.ApolloAPI.sx_Close()

        ' Finds the number for the new line by scanning the document's existing lines; the seek
        ' key is prefixed with "2", the same A_TYPE written for new lines. The last A_LINHA met
        ' that is neither blank nor "999" is kept.
        mLinha = Space(3)
        p7 = RobotNetX.XUSE(RobotNet.fPCFMOV, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOVB"))
        Apollo.ApolloAPI.sx_Seek("2" & mNumber)
        Do While Apollo.ApolloAPI.sx_GetString("A_NUMBER") = mNumber And Not Apollo.ApolloAPI.sx_Eof()
            If Trim(Apollo.ApolloAPI.sx_GetString("A_LINHA")) <> "" And Apollo.ApolloAPI.sx_GetString("A_LINHA") <> "999" Then
                mLinha = Apollo.ApolloAPI.sx_GetString("A_LINHA")
            End If
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        ' With no numbered line, the new line is "002". Otherwise 1002 is added to force four
        ' digits, and Mid drops Str's leading space and the leading digit: "005" becomes " 1007"
        ' and then "007". A last line of "998" gives " 2000" and then "000".
        If Trim(mLinha) = "" Then
            mLinha = "002"
        Else
            mLinha = Str(Val(mLinha) + 1002)
            mLinha = Mid(mLinha, 3, 3)
        End If

        ' A zero first price opens PCFK26_Inputbox modally before the record is appended; mUnit is
        ' written as it stands once the dialog closes.
        If mUnit = 0 Then
            Dim f As New PCFK26_Inputbox
            f.ShowDialog()
        End If

        ' The table is reopened read-write. The new blank record is locked by its record number
        ' while its fields are filled, then committed and unlocked.
        RobotNetX.XUSE(RobotNet.fPCFMOV, "RW")
        Apollo.ApolloAPI.sx_AppendBlank()
        Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo)
        Apollo.ApolloAPI.sx_PutString("A_TYPE", "2")
        Apollo.ApolloAPI.sx_PutString("A_NUMBER", mNumber)
        Apollo.ApolloAPI.sx_PutString("A_CLIENT", mCliCode)
        Apollo.ApolloAPI.sx_PutString("A_PRODUCT", mproduct)
        Apollo.ApolloAPI.sx_PutString("A_DESC_1", mname)
        Apollo.ApolloAPI.sx_PutString("A_LINHA", mLinha)
        ' New lines start with quantity 1, no discounts and an exchange rate of 1.
        Apollo.ApolloAPI.sx_PutDouble("A_QUANT", 1)
        Apollo.ApolloAPI.sx_PutDouble("A_UNIT", mUnit)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT", 0)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT2", 0)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT3", 0)
        Apollo.ApolloAPI.sx_PutDouble("A_DESCT4", 0)
        ' The rate is raised from 21 to 23 only when the document date is on or after
        ' mIva7Changed; any other rate is kept as read from the product.
        If mTaxaIva = 21 And DateValue(mDate) >= mIva7Changed Then
            mTaxaIva = 23
        End If
        Apollo.ApolloAPI.sx_PutDouble("A_IVA", mTaxaIva)
        Apollo.ApolloAPI.sx_PutString("A_IVA_TP", mIva)
        Apollo.ApolloAPI.sx_PutDouble("A_CUSTOS", mCusto)
        Apollo.ApolloAPI.sx_PutDouble("A_ECOVALOR", mEcoval)
        Apollo.ApolloAPI.sx_PutString("A_VEND", mVend)
        Apollo.ApolloAPI.sx_PutString("A_MOEDA", mMoeda)
        Apollo.ApolloAPI.sx_PutDouble("A_CAMBIO", 1)
        Apollo.ApolloAPI.sx_PutString("A_TAXA", "C")
        Apollo.ApolloAPI.sx_PutInteger("A_ROUND", 2)
        Apollo.ApolloAPI.sx_PutDateString("A_DATE", mDate)
        Apollo.ApolloAPI.sx_PutString("A_STATUS", "A")
        Apollo.ApolloAPI.sx_PutString("A_DOC_TP", mDocTp)
        Apollo.ApolloAPI.sx_PutString("A_STOCK_TP", mStockTp)
        Apollo.ApolloAPI.sx_PutString("A_CONTRIB", mContr)
        Apollo.ApolloAPI.sx_PutDouble("A_DOWN", mDown)
        Apollo.ApolloAPI.sx_PutString("A_CABO", mCabo)
        Apollo.ApolloAPI.sx_PutString("A_DEPT", mDept)
        Apollo.ApolloAPI.sx_PutString("A_CLASS", mCliClass)
        Apollo.ApolloAPI.sx_PutString("A_TYPECLI", mCliType)
        Apollo.ApolloAPI.sx_PutString("A_LOC", mArmazemDefeito)
        Apollo.ApolloAPI.sx_PutDouble("A_RATE", 0)
        Apollo.ApolloAPI.sx_Commit()
        Apollo.ApolloAPI.sx_Unlock(Apollo.ApolloAPI.sx_RecNo)
        Apollo.ApolloAPI.sx_Close()
        ' xCalcDocCli runs after the line is committed and the table closed, so it works on a
        ' table that already holds the new line.
        xCalcDocCli(mNumber)

        mTemp = Space(1)

        mQuant = 1
        ' Stock is updated only for documents whose stock type is "S" and only for a non-blank
        ' product, with quantity 1 to match the line.
        If mStockTp = "S" And Trim(mproduct) <> "" Then
            Call xUpdatePro("Add", mproduct, mDocTp, mQuant, mTemp, mDate, 0, "")
        End If

        RobotNet3.xLog("ADDED", "CLIENT DOCUMENT ITEM", mNumber, mCliCode, mproduct, "", "")

        Get_PcfMov_Items()

    End Sub

    ''' <summary>
    ''' Sets the copy effect so Grid1 accepts the drop, and keeps mRecNo in step with Grid2's active
    ''' row while the drag passes over.
    ''' </summary>
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        Dim mIndex As Object

        e.Effect = DragDropEffects.Copy
        mIndex = Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(mIndex).Cells("Recno").Text)

    End Sub

    ''' <summary>
    ''' Each copy menu repeats the closed-document guard and sets mFunction to the source kind
    ''' before opening PCF128_Copy_Itens modally, so the value is in place while the dialog runs.
    ''' The items are reloaded once the dialog closes.
    ''' </summary>
    Private Sub miCopyFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopyFact.Click
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        mFunction = "Fact"
        Dim f As New PCF128_Copy_Itens
        f.ShowDialog()
        Get_PcfMov_Items()
    End Sub

    Private Sub miCopyGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopyGR.Click
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        mFunction = "GR"

        Dim f As New PCF128_Copy_Itens
        f.ShowDialog()
        Get_PcfMov_Items()

    End Sub

    Private Sub miCopyOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopyOrc.Click
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        mFunction = "Orç"

        Dim f As New PCF128_Copy_Itens
        f.ShowDialog()
        Get_PcfMov_Items()

    End Sub

    Private Sub miCopyEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopyEnc.Click
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        mFunction = "Enc"

        Dim f As New PCF128_Copy_Itens
        f.ShowDialog()
        Get_PcfMov_Items()

    End Sub
    ''' <summary>
    ''' The filter kind is kept in the form field mFilter as well as passed to xOpenProd.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        xOpenProd(mFilter)
    End Sub

    Private Sub btnNom_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProd(mFilter)
    End Sub

    Private Sub btnGen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProd(mFilter)
    End Sub


    ''' <summary>
    ''' Skips the event while mLoadingGrid is set, so filling Grid1 doesn't trigger detail lookups.
    ''' The value in the current row's last column is what xShowDetails receives.
    ''' </summary>
    Private Sub Grid1_AfterRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange
        If Grid1.Rows.Count > 1 And mLoadingGrid = False Then
            Dim xRec As Object
            xRec = Grid1.GetData(Grid1.Row, (Grid1.Cols.Count - 1))
            xShowDetails(xRec)
        End If
    End Sub
End Class
