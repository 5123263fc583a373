' Runs the product card's record navigation, field locking, stock recalculation, lookup lists and
' product photo handling. Each handler that touches a table opens it with XUSE and closes it with
' sx_Close before returning. The navigation buttons position on mPointerP2, move one record in the
' index chosen by mSeqP and store the new record number back into mPointerP2. The photo save and
' delete use that same record number to update P_PHOTO. Scan, file pick and clipboard each write a
' JPEG to mScanFile, and btnSavePic then copies it to the path in sPhoto.
Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Buttons"

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFPRO, "SHARE")

        ' Reapplies the index the list is browsed in, so "next" follows that order; an mSeqP
        ' outside 1 to 3 leaves the order untouched.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        ' mPointerP2 holds the record number of the product on screen; going there first makes the
        ' skip relative to it.
        sx_Go(mPointerP2)

        sx_Skip(1)

        ' At end of file the table is closed and mPointerP2 is left unchanged, so the current
        ' product stays on screen.
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("End of File", MsgBoxStyle.Information)
            Exit Sub
        End If


        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        ' Clears the photo path so the previous product's path is not carried over to this one and
        ' saved against it by btnSavePic.
        sPhoto.Text = ""

        ' The next navigation step and the photo save and delete all locate this product through
        ' the number stored here.
        mPointerP2 = sx_RecNo()

        sx_Close()

        Me.NicePanel1.HeaderText = "Product " & Trim(mProduct) & " - " & Trim(mProdName)

        Call xLoadProductData()

        ' When opPro is "S", editing stays open across navigation: xOpenEdit re-enables the fields
        ' after the new product loads.
        If opPro = "S" Then xOpenEdit()

    End Sub


    ''' <summary>
    ''' Mirror of btnNext that moves one record backwards; at the beginning it shows a message and
    ''' keeps mPointerP2.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mPointerP2)

        sx_Skip(-1)

        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            Exit Sub
        End If

        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")

        sPhoto.Text = ""

        mPointerP2 = sx_RecNo()

        sx_Close()


        Me.NicePanel1.HeaderText = "Product " & Trim(mProduct) & "-" & Trim(mProdName)

        Call xLoadProductData()

        If opPro = "S" Then xOpenEdit()

    End Sub

    ''' <summary>
    ''' Locks every field for view mode; sIVA is made read-only instead of disabled.
    ''' </summary>
    Private Function xProtect() As Object

        sProduct.Enabled = False
        sName.Enabled = False
        sRef.Enabled = False
        sBarras.Enabled = False
        sRefGen.Enabled = False
        sStkIni.Enabled = False
        sLastClo.Enabled = False
        sStkVal.Enabled = False
        sStkIn.Enabled = False
        sStkOut.Enabled = False
        sStkAct.Enabled = False
        sEPmc.Enabled = False
        sPmcDt.Enabled = False
        sStkValAct.Enabled = False
        sVMin.Enabled = False
        sCompraMin.Enabled = False
        sStkMin.Enabled = False
        sOrder.Enabled = False
        sPMCInit.Enabled = False
        sType.Enabled = False
        sStatus.Enabled = False
        sVend.Enabled = False
        sForn.Enabled = False
        sUn.Enabled = False
        sVen1E.Enabled = False
        sVen2E.Enabled = False
        sVen3E.Enabled = False
        sVen4E.Enabled = False
        sVen5E.Enabled = False
        sVen6E.Enabled = False
        sPrcMin.Enabled = False
        sStkAct2.Enabled = False
        sEncCli.Enabled = False
        sEncFor.Enabled = False
        sStkVirtual.Enabled = False
        sNotes.Enabled = False
        sWarn.Enabled = False
        sName2.Enabled = False
        sName3.Enabled = False
        sName4.Enabled = False
        sNameEng.Enabled = False
        sAdded.Enabled = False
        sIVA.ReadOnly = True
        sUltCompraDt.Enabled = False
        sUltSaleDt.Enabled = False
        sUltCompraPrc.Enabled = False
        sUltSalePrc.Enabled = False
        sDesctCd.Enabled = False
        sStatC1.Enabled = False
        sStatC2.Enabled = False
        sStatC3.Enabled = False
        sStatC4.Enabled = False
        sStatQ1.Enabled = False
        sStatQ2.Enabled = False
        sStatQ3.Enabled = False
        sStatQ4.Enabled = False
        sStatW1.Enabled = False
        sStatW2.Enabled = False
        sStatW3.Enabled = False
        sStatW4.Enabled = False
        sPhoto.Enabled = False

    End Function


    ''' <summary>
    ''' Enables only the user-maintained fields; the product code, stock movement totals, costs and
    ''' last purchase or sale values stay locked.
    ''' </summary>
    Private Function xOpenEdit() As Object

        sName.Enabled = True
        sRef.Enabled = True
        sBarras.Enabled = True
        sRefGen.Enabled = True
        sStkIni.Enabled = True
        sVMin.Enabled = True
        sCompraMin.Enabled = True
        sStkMin.Enabled = True
        sOrder.Enabled = True
        sPMCInit.Enabled = True
        sType.Enabled = True
        sStatus.Enabled = True
        sVend.Enabled = True
        sForn.Enabled = True
        sUn.Enabled = True
        sVen1E.Enabled = True
        sVen2E.Enabled = True
        sVen3E.Enabled = True
        sVen4E.Enabled = True
        sVen5E.Enabled = True
        sVen6E.Enabled = True
        sPrcMin.Enabled = True
        sNotes.Enabled = True
        sWarn.Enabled = True
        sName2.Enabled = True
        sName3.Enabled = True
        sName4.Enabled = True
        sNameEng.Enabled = True
        sAdded.Enabled = True
        sIVA.ReadOnly = False
        sIvaTp.Enabled = True
        sDesctCd.Enabled = True
        sStatC1.Enabled = True
        sStatC2.Enabled = True
        sStatC3.Enabled = True
        sStatC4.Enabled = True
        sStatQ1.Enabled = True
        sStatQ2.Enabled = True
        sStatQ3.Enabled = True
        sStatQ4.Enabled = True
        sStatW1.Enabled = True
        sStatW2.Enabled = True
        sStatW3.Enabled = True
        sStatW4.Enabled = True
        sPhoto.Enabled = True

        ' Focus goes to the first editable field of the active tab (PFicha, PNotas or PDiv); on
        ' any other tab focus is not moved.
        If UltraPage2.ActiveTab.Key = "PFicha" Then
            sName.Focus()
        ElseIf UltraPage2.ActiveTab.Key = "PNotas" Then
            sNotes.Focus()
        ElseIf UltraPage2.ActiveTab.Key = "PDiv" Then
            sNameEng.Focus()
        End If

    End Function


    Private Sub btnBob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This form is disposed before the other form opens modally, so closing that form does not
        ' return here; btnTrans and miOrcam work the same way.
        Me.Dispose()
        Dim myForm As New PCFPRO_Bobines
        myForm.ShowDialog()
    End Sub

#End Region



    Private Sub PCFPRO_Ficha_Produto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then Me.Dispose()

    End Sub

    Private Sub btnTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrans.Click

        Me.Dispose()
        Dim myForm As New PCFPRO_Transacções
        myForm.ShowDialog()


    End Sub

    Private Sub miOrcam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOrcam.Click


        Me.Dispose()
        Dim myForm As New PCFPRO_Orçamentos
        myForm.ShowDialog()


    End Sub

    ''' <summary>
    ''' Value = initial quantity × initial price when the quantity is positive, otherwise 0; 10 ×
    ''' 2.5 gives 25. Current stock = initial + in − out, so 10 + 5 − 3 gives 12. Val turns text
    ''' that does not start with a number into 0.
    ''' </summary>
    Private Sub sStkIni_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sStkIni.Change

        Dim nValTemp As Double

        If Val(sStkIni.Text) > 0 Then
            sStkVal.Text = Val(sStkIni.Text) * Val(sPMCInit.Text)
        Else
            sStkVal.Text = 0
        End If

        sStkAct.Text = Val(sStkIni.Text) + Val(sStkIn.Text) - Val(sStkOut.Text)

        nValTemp = Round((Val(sStkAct.Text) * Val(sLastClo.Text)), 2)

    End Sub

    Private Sub sPMCInit_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPMCInit.Change


        Dim nValTemp As Double

        ' Same formulas as sStkIni_Change, but the guard tests the price: a price of 0 or below
        ' sets the stock value to 0 even with a positive quantity.
        If Val(sPMCInit.Text) > 0 Then
            sStkVal.Text = Val(sStkIni.Text) * Val(sPMCInit.Text)
        Else
            sStkVal.Text = 0
        End If

        sStkAct.Text = Val(sStkIni.Text) + Val(sStkIn.Text) - Val(sStkOut.Text)

        nValTemp = Round((Val(sStkAct.Text) * Val(sLastClo.Text)), 2)

    End Sub

    ''' <summary>
    ''' Rebuilds the salesperson list from PCFVEN1 each time, one row per record, with MaxVisible
    ''' set to the full record count.
    ''' </summary>
    Private Sub sVend_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))

        sVend.AllHeaderCaptions = "Cod;Salesperson"

        Dim nCount As Integer = sx_RecCount()
        sVend.MaxVisible = nCount

        sVend.Clear()
        sx_GoTop()

        ' X follows the row just added, since the list was cleared and AddRow appends in order.
        Dim X As Object = 0

        While sx_Eof() = 0

            sVend.AddRow()

            sVend.ItemText(X, 0) = sx_GetString("A_CODE")
            sVend.ItemText(X, 1) = sx_GetString("A_NAME")

            X = X + 1

            sx_Skip(1)

        End While

        sx_Close()

    End Sub

    ''' <summary>
    ''' Fills the supplier list from PCFFOR1 while advancing Gauge2 as a progress bar.
    ''' </summary>
    Private Sub sForn_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles sForn.DropDown

        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_SetTurboRead(-1)

        sForn.AllHeaderCaptions = "Cod;Supplier"

        Dim V As Object
        Dim N As Object
        Dim M As Double

        Dim nCount As Double = sx_RecCount()
        ' M is records per gauge step, aiming at about 20 steps. With 450 records M = CInt(22.5) =
        ' 22 (halves round to even), the maximum is CInt(450 / 22) = 20, and the pointer moves at
        ' rows 22, 44 … 440. Below 30 records M becomes 1, so M is never 0 in the Mod below.
        M = CInt(nCount / 20)
        If M < 1 Then M = 1

        Gauge2.Visible = True
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = CInt(nCount / M)

        sForn.MaxVisible = IIf(nCount > 10, 10, nCount)

        V = 0

        ' The list is filled again at each opening, from row 0.
        sForn.Clear()
        sx_GoTop()

        While sx_Eof() = 0

            sForn.AddRow()

            sForn.ItemText(V, 0) = sx_GetString("F_SUPPLIER")
            sForn.ItemText(V, 1) = sx_GetString("F_NAME")

            V = V + 1

            ' Repainting only on every Mth row keeps the gauge to about 20 refreshes instead of
            ' one per record.
            If V Mod M = 0 Then
                N = CInt(V / M)
                Gauge2.LinearGauges("Default").Pointers("Default").Value = N
                Gauge2.Refresh()
            End If

            sx_Skip(1)

        End While

        sx_Close()
        Gauge2.Visible = False

    End Sub

    ''' <summary>
    ''' Scans a product photo through TWAIN into mScanFile; it becomes the product's stored photo
    ''' only when btnSavePic copies it.
    ''' </summary>
    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click

        Call Me.Imaging1.TwainSelectSource()

        ' The default source is opened only if the selected source has not reached the open state.
        If Imaging1.TwainGetState() < GdPicturePro4.TwainStatus.TWAIN_SOURCE_OPEN Then
            Imaging1.TwainOpenDefaultSource()
        End If


        ' 300 dpi RGB at 8 bits, with driver errors shown and the scanner's own dialog visible.
        Imaging1.TwainSetCurrentResolution(300)
        Imaging1.TwainSetCurrentPixelType(GdPicturePro4.TwainPixelType.TWPT_RGB)
        Imaging1.TwainSetCurrentBitDepth(8)
        Imaging1.TwainSetErrorMessage(True)
        Imaging1.TwainSetHideUI(False)

        nImageID = Imaging1.CreateImageFromTwain(Me.Handle.ToInt32())

        ' A zero image ID means nothing was acquired, so the viewer and mScanFile are left as they
        ' were.
        If Not nImageID = 0 Then

            Me.Viewer1.ZoomMode = GdPicturePro4.ViewerZoomMode.ZoomModeFitToViewer
            Me.Viewer1.SetNativeImage(Imaging1.GetNativeImage())
            Me.Viewer1.ImageClosed()
            Imaging1.SaveAsJpeg(mScanFile, 90)
            Imaging1.CloseImage(nImageID)

        End If

        Imaging1.TwainCloseSource()

        RefreshForm()

        ' Target path built from the trimmed product code, e.g. "A12 " gives PRO_A12.jpg under
        ' mImageDirectory; it is set even when nothing was scanned.
        sPhoto.Text = mImageDirectory & "\PRO_" & Trim(mProduct) & ".jpg"
        sPhoto.Refresh()

    End Sub

    ''' <summary>
    ''' Alternative settings with the driver dialog hidden; btnConnect sets hide-UI to False on its
    ''' own.
    ''' </summary>
    Private Sub InitScanConfig()

        Imaging1.TwainSetHideUI(True)
        Imaging1.TwainSetIndicators(True)
        Imaging1.TwainSetAutoBrightness(True)
        Imaging1.TwainSetCurrentContrast(0)

    End Sub

    ''' <summary>
    ''' Copies mScanFile over the path in sPhoto, then writes that path into P_PHOTO of the record
    ''' at mPointerP2.
    ''' </summary>
    Private Sub btnSavePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePic.Click

        mImageFile = Trim(sPhoto.Text)
        ' Overwrite lets a new image replace the earlier file; File.Copy throws if mScanFile does
        ' not exist, before the table is opened.
        IO.File.Copy(mScanFile, mImageFile, True)

        XUSE(fPCFPRO, "RW")

        sx_Go(mPointerP2)
        ' The record stays locked from before the write until after the commit, so the path is
        ' stored in one locked update.
        sx_Rlock(sx_RecNo)

        sx_PutString("P_PHOTO", mImageFile)

        sx_Commit()
        sx_Unlock(sx_RecNo)

        sx_Close()

        MsgBox("Saved the product image", MsgBoxStyle.Exclamation, mSystemName)

    End Sub

    ''' <summary>
    ''' Loads a chosen JPEG and re-saves it to mScanFile, so btnSavePic treats it like a scan.
    ''' </summary>
    Private Sub btnGetImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetImage.Click

        Dim dlg As New OpenFileDialog
        Dim V As Object
        Dim fInfo As IO.FileInfo

        dlg.DefaultExt = "jpg"
        dlg.Filter = "Imagem (*.jpg)|*.jpg"
        dlg.CheckPathExists = True
        dlg.CheckFileExists = True
        dlg.Title = "Select a file"

        If dlg.ShowDialog() = DialogResult.OK Then
            V = dlg.FileName()
            fInfo = New IO.FileInfo(V)
            Viewer1.DisplayFromFile(V)
            nImageID = Imaging1.CreateImageFromFile(V)

            ' The viewer's image replaces the one in Imaging1 before saving, so the file written
            ' matches what is displayed.
            Imaging1.SetNativeImage(Viewer1.GetNativeImage)
            Imaging1.SaveAsJpeg(mScanFile, 90)
            Imaging1.CloseImage(nImageID)

            Viewer1.ZoomMode = GdPicturePro4.ViewerZoomMode.ZoomModeFitToViewer
            Viewer1.Close2Image()

        End If
    End Sub

    ''' <summary>
    ''' Clears the viewer, deletes the file at mImageFile and blanks P_PHOTO for the record at
    ''' mPointerP2.
    ''' </summary>
    Private Sub btnDeletePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeletePic.Click

        Viewer1.Clear()
        Imaging1.CloseImage(nImageID)

        ' Within this file, mImageFile is set only by btnSavePic.
        IO.File.Delete(mImageFile)
        XUSE(fPCFPRO, "RW")

        sx_Go(mPointerP2)
        sx_Rlock(sx_RecNo)

        sx_PutString("P_PHOTO", "")

        sx_Commit()
        sx_Unlock(sx_RecNo)

        sx_Close()

    End Sub

    ''' <summary>
    ''' Takes the clipboard image into the viewer and saves it to mScanFile, like the other import
    ''' buttons.
    ''' </summary>
    Private Sub btnClipBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClipBoard.Click

        Viewer1.DisplayFromClipboardData()
        Dim V As Object
        nImageID = Imaging1.CreateImageFromFile(V)

        Imaging1.SetNativeImage(Viewer1.GetNativeImage)
        Imaging1.SaveAsJpeg(mScanFile, 90)
        Imaging1.CloseImage(nImageID)

        Viewer1.ZoomMode = GdPicturePro4.ViewerZoomMode.ZoomModeFitToViewer
        Viewer1.Close2Image()

    End Sub

End Class
