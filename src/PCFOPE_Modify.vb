' Shows and edits one operator record of the PCFOPE table, together with a matching PCFOPP row and
' a photo file. The shared record number mPointer1 picks the PCFOPE row. xLoadOpe reads that row
' into the controls, Prev and Next move it by one in index order and reload, and xSaveOpe writes
' the controls back under a record lock. The PCFOPP row is found by seeking the operator code, and
' its record number in mPointer2 gates every later write to it. Photos go through a staging JPEG:
' scanning or picking a file writes it, and the save-picture button copies it to OPE_<operator
' id>.jpg in the image directory.
Imports Apollo.ApolloAPI

Public Class PCFOPE_Modify
    ''' <summary>
    ''' Record number of the PCFOPP row that matches the current operator; xLoadOpe sets it, and
    ''' zero means there is none, so every PCFOPP write is skipped.
    ''' </summary>
    Dim mPointer2 As Double
    ''' <summary>
    ''' Photo path of the current operator, set only by xLoadOpe; the clear button deletes this file
    ''' and the save-picture button overwrites it.
    ''' </summary>
    Dim mImageFile As String
    ''' <summary>
    ''' Built when the form is created, so mPath1 must already hold its value by then; it is joined
    ''' with "PIMAGES" without adding a separator.
    ''' </summary>
    Dim mImageDirectory As String = mPath1 + "PIMAGES"
    Dim mOrigNotes As String
    ''' <summary>
    ''' Staging file shared by scanning, file picking and saving: the first two write it, and
    ''' btnSavePic copies it to the operator's photo path.
    ''' </summary>
    Dim mScanFile As String = mTempFolder + "Temp.jpg"
    ''' <summary>
    ''' Handle of the image open in Imaging1; load, scan, select and clear all reuse it, and each of
    ''' them closes the image it opened.
    ''' </summary>
    Dim nImageID As Double


    Private Sub PCFOPE_Modify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Imaging1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")
        Viewer1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")

        ' Tooltips are set first; xLoadOpe then fills the form from the row at mPointer1, which
        ' must already point at a valid PCFOPE record.
        xSetTooltips()
        xLoadOpe()

    End Sub


    ''' <summary>
    ''' Closes the form without saving, so any unsaved edits are lost.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        xSaveOpe()
    End Sub

    ''' <summary>
    ''' Each navigation handler opens the table itself and closes it on every exit path, because
    ''' xLoadOpe opens it again on its own.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        xUse(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        ' Reopening the table loses the position, so the cursor goes back to the current record
        ' before stepping one row back in index order.
        sx_Go(mPointer1)
        sx_Skip(-1)
        ' At the first row mPointer1 is left unchanged, so the form stays on the same operator and
        ' nothing is reloaded.
        If sx_Bof() = True Then
            sx_Close()
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()

        xLoadOpe()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        xUse(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        ' Same steps as btnPrev, moving forward; at the end of the file mPointer1 keeps its value.
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("End of File", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()

        xLoadOpe()
    End Sub

    '***********************************************************************************************************************************************
    Public Function xLoadOpe()

        ' Reads every field while PCFOPE is open and closes it before the PCFOPP lookup; the
        ' operator code is kept in a local variable because it is still needed after the close.
        xUse(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Go(mPointer1)

        sOper.Text = sx_GetString("O_OPER")
        Dim mSearchOperOp = sx_GetString("O_OPER")

        ' w_password is cleared before each xPass call and read right after it, so the two
        ' password fields must not share the result of one call.
        w_password = ""
        xPass(sx_GetString("O_PASS"))
        sPass.Text = w_password

        w_password = ""
        xPass(sx_GetString("O_PASS_ENC"))
        sPassEnc.Text = w_password

        sName.Text = sx_GetString("O_NAME")
        sOperId.Text = sx_GetString("O_OPER_ID")
        sInicio.Text = xx_GetDateString("O_INICIO")

        sDept.Text = sx_GetString("O_DEPT")
        sExt.Text = sx_GetString("O_EXT")

        ' Trim lets a padded value still match; any value other than "XX", blank included, leaves
        ' the box unchecked.
        If Trim(sx_GetString("O_MASTER")) = "XX" Then
            sMaster.Checked = True
        Else
            sMaster.Checked = False
        End If

        Dim mTemp1 = sx_GetString("O_AUTH01")
        Dim mTemp2 = sx_GetString("O_AUTH02")
        Dim mTemp3 = sx_GetString("O_AUTH03")
        Dim mTemp4 = sx_GetString("O_AUTH04")
        Dim mTemp5 = sx_GetString("O_AUTH05")
        Dim mTemp7 = sx_GetString("O_AUTH07")
        Dim mTemp9 = sx_GetString("O_AUTH09")
        Dim mTemp15 = sx_GetString("O_AUTH15")
        Dim mTemp20 = sx_GetString("O_AUTH20")
        Dim mTemp21 = sx_GetString("O_AUTH21")
        Dim mTemp23 = sx_GetString("O_AUTH23")
        Dim mTemp27 = sx_GetString("O_AUTH27")
        Dim mTemp28 = sx_GetString("O_AUTH28")

        ' Each level code becomes a radio index: RW→0, RO→1, AD→2. xSaveOpe maps these indexes
        ' back the same way, so a stored "RO" reloads as 1 and saves as "RO" again.
        sAuth1.CheckedIndex = Switch(mTemp1 = "RW", 0, mTemp1 = "RO", 1, mTemp1 = "AD", 2)
        sAuth2.CheckedIndex = Switch(mTemp2 = "RW", 0, mTemp2 = "RO", 1, mTemp2 = "AD", 2)
        sAuth3.CheckedIndex = Switch(mTemp3 = "RW", 0, mTemp3 = "RO", 1, mTemp3 = "AD", 2)
        sAuth4.CheckedIndex = Switch(mTemp4 = "RW", 0, mTemp4 = "RO", 1, mTemp4 = "AD", 2)
        sAuth5.CheckedIndex = Switch(mTemp5 = "RW", 0, mTemp5 = "RO", 1, mTemp5 = "AD", 2)
        sAuth7.CheckedIndex = Switch(mTemp7 = "RW", 0, mTemp7 = "RO", 1, mTemp7 = "AD", 2)
        sAuth9.CheckedIndex = Switch(mTemp9 = "RW", 0, mTemp9 = "RO", 1, mTemp9 = "AD", 2)
        sAuth15.CheckedIndex = Switch(mTemp15 = "RW", 0, mTemp15 = "RO", 1, mTemp15 = "AD", 2)
        sAuth20.CheckedIndex = Switch(mTemp20 = "RW", 0, mTemp20 = "RO", 1, mTemp20 = "AD", 2)
        sAuth21.CheckedIndex = Switch(mTemp21 = "RW", 0, mTemp21 = "RO", 1, mTemp21 = "AD", 2)
        sAuth23.CheckedIndex = Switch(mTemp23 = "RW", 0, mTemp23 = "RO", 1, mTemp23 = "AD", 2)
        sAuth27.CheckedIndex = Switch(mTemp27 = "RW", 0, mTemp27 = "RO", 1, mTemp27 = "AD", 2)
        sAuth28.CheckedIndex = Switch(mTemp28 = "RW", 0, mTemp28 = "RO", 1, mTemp28 = "AD", 2)

        ' Only an exact "S" checks a box; "N", blank or anything else unchecks it, and xSaveOpe
        ' later writes "N" for it.
        sAuthOpe.Checked = IIf(sx_GetString("O_AUTH_OPE") = "S", True, False)
        sAuthCob.Checked = IIf(sx_GetString("O_AUTH_COB") = "S", True, False)
        sAuthPag.Checked = IIf(sx_GetString("O_AUTH_PAG") = "S", True, False)
        sAuthRen.Checked = IIf(sx_GetString("O_AUTH_REN") = "S", True, False)
        sAuthCre.Checked = IIf(sx_GetString("O_AUTH_CRE") = "S", True, False)
        sAuthCli.Checked = IIf(sx_GetString("O_AUTH_CLI") = "S", True, False)
        sAuthFor.Checked = IIf(sx_GetString("O_AUTH_FOR") = "S", True, False)
        sAuthPro.Checked = IIf(sx_GetString("O_AUTH_PRO") = "S", True, False)
        sAuthEnc.Checked = IIf(sx_GetString("O_AUTH_ENC") = "S", True, False)
        sAuthBob.Checked = IIf(sx_GetString("O_AUTH_BOB") = "S", True, False)
        sOperLim.Checked = IIf(sx_GetString("O_OPER_LIM") = "S", True, False)

        sPCF0O4.Checked = IIf(sx_GetString("O_PCF0O4") = "S", True, False)
        sPCF061.Checked = IIf(sx_GetString("O_PCF061") = "S", True, False)
        sPCF062.Checked = IIf(sx_GetString("O_PCF062") = "S", True, False)
        sPCF064.Checked = IIf(sx_GetString("O_PCF064") = "S", True, False)
        sPCF067.Checked = IIf(sx_GetString("O_PCF067") = "S", True, False)
        sPCF0M1.Checked = IIf(sx_GetString("O_PCF0M1") = "S", True, False)
        sPCF0M2.Checked = IIf(sx_GetString("O_PCF0M2") = "S", True, False)
        sPCF0M4.Checked = IIf(sx_GetString("O_PCF0M4") = "S", True, False)
        sPCF0M6.Checked = IIf(sx_GetString("O_PCF0M6") = "S", True, False)
        sx_Close()

        '--- Miscellaneous data
        xUse(fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        ' The PCFOPP row is found by operator code, not by record number; a non-zero Eof after the
        ' seek means there is no match and the Else branch runs.
        sx_Seek(mSearchOperOp)
        If sx_Eof = 0 Then
            mPointer2 = sx_RecNo()
            sSuppInv.Checked = IIf(sx_GetString("O_SUPP_INV") = "S", True, False)
            sPC.Text = sx_GetString("O_PC")
            ' The photo path is built from the operator id, not read from O_PHOTO; an id of " 12 "
            ' gives "<image dir>\OPE_12.jpg".
            sPhoto.Text = mImageDirectory + "\OPE_" + Trim(sOperId.Text) + ".jpg"
            mImageFile = Trim(sPhoto.Text)

            '--- Photo
            If mImageFile <> "" Then
                ' A missing file only clears the viewer, so an operator with no photo loads
                ' without error.
                If System.IO.File.Exists(mImageFile) = True Then
                    nImageID = Imaging1.CreateImageFromFile(mImageFile)
                    Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
                    Dim NewImageID = Viewer1.DisplayFromFile(nImageID)
                Else
                    Viewer1.Clear()
                End If
            Else
                Viewer1.Clear()
            End If

            ' When the imaging status is Ok, RefreshForm hands the native image to the viewer, and
            ' the image is closed afterwards so its handle is not kept open.
            If Imaging1.GetStat = GdPicturePro4.ImagingStatus.Ok Then
                RefreshForm()
                Imaging1.CloseImage(nImageID)
            End If

        Else
            ' Zero marks that there is no PCFOPP row. xSaveOpe then skips the miscellaneous
            ' fields, and the picture buttons the photo field; the photo file is still his own.
            mPointer2 = 0
            sPhoto.Text = mImageDirectory + "\OPE_" + Trim(sOperId.Text) + ".jpg"
            mImageFile = Trim(sPhoto.Text)
            Viewer1.Clear()
        End If

        sx_Close()

        ' The title shows the trimmed name as read from the row, not any later edit.
        lblFormTitle.Text = Trim(sName.Text)

    End Function

    ''' <summary>
    ''' When the imaging status is Ok, the current native image of Imaging1 is passed to the viewer;
    ''' otherwise a message shows the numeric status.
    ''' </summary>
    Private Sub RefreshForm()
        With Me.Imaging1
            If .GetStat = GdPicturePro4.ImagingStatus.Ok Then
                Dim nImageID = Imaging1.GetNativeImage
                DrawPreview()
                Viewer1.SetNativeImage(nImageID)
            Else
                MsgBox("error code: " & Trim(Str(Imaging1.GetStat())))
            End If
        End With
    End Sub

    Private Sub DrawPreview()
        Dim nImageID

        If nImageID <> 0 Then
            Dim nThumbnailID = Imaging1.MakeThumbnail(150, 150)
            Imaging1.SetNativeImage(nThumbnailID)
            Imaging1.CloseImage(nThumbnailID)
            Imaging1.SetNativeImage(nImageID)
        End If
    End Sub


    '***********************************************************************************************************************************************
    Public Function xSaveOpe()

        ' Writes at mPointer1 under a record lock and commits before closing. O_OPER_ID and
        ' O_INICIO are not written back, so editing those boxes has no effect on the row.
        xUse(fPCFOPE, "RW")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo)
        sx_PutString("O_OPER", sOper.Text)
        w_password = ""
        ' Each password is padded or cut to 8 characters before xPass: "ab" becomes "ab" plus six
        ' spaces, and "abcdefghij" becomes "abcdefgh".
        xPass(Mid(sPass.Text + Space(8), 1, 8))
        sx_PutString("O_PASS", w_password)
        w_password = ""
        xPass(Mid(sPassEnc.Text + Space(8), 1, 8))
        sx_PutString("O_PASS_ENC", w_password)
        sx_PutString("O_NAME", sName.Text)
        sx_PutString("O_DEPT", sDept.Text)
        sx_PutString("O_EXT", sExt.Text)
        ' The exact inverse of the load test: checked writes "XX", unchecked writes two spaces.
        sx_PutString("O_MASTER", IIf(sMaster.Checked = True, "XX", Space(2)))

        ' Inverse of the load mapping: index 0→"RW", 1→"RO", 2→"AD".
        sx_PutString("O_AUTH01", Switch(sAuth1.CheckedIndex = 0, "RW", sAuth1.CheckedIndex = 1, "RO", sAuth1.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH02", Switch(sAuth2.CheckedIndex = 0, "RW", sAuth2.CheckedIndex = 1, "RO", sAuth2.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH03", Switch(sAuth3.CheckedIndex = 0, "RW", sAuth3.CheckedIndex = 1, "RO", sAuth3.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH04", Switch(sAuth4.CheckedIndex = 0, "RW", sAuth4.CheckedIndex = 1, "RO", sAuth4.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH05", Switch(sAuth5.CheckedIndex = 0, "RW", sAuth5.CheckedIndex = 1, "RO", sAuth5.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH07", Switch(sAuth7.CheckedIndex = 0, "RW", sAuth7.CheckedIndex = 1, "RO", sAuth7.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH09", Switch(sAuth9.CheckedIndex = 0, "RW", sAuth9.CheckedIndex = 1, "RO", sAuth9.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH15", Switch(sAuth15.CheckedIndex = 0, "RW", sAuth15.CheckedIndex = 1, "RO", sAuth15.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH20", Switch(sAuth20.CheckedIndex = 0, "RW", sAuth20.CheckedIndex = 1, "RO", sAuth20.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH21", Switch(sAuth21.CheckedIndex = 0, "RW", sAuth21.CheckedIndex = 1, "RO", sAuth21.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH23", Switch(sAuth23.CheckedIndex = 0, "RW", sAuth23.CheckedIndex = 1, "RO", sAuth23.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH27", Switch(sAuth27.CheckedIndex = 0, "RW", sAuth27.CheckedIndex = 1, "RO", sAuth27.CheckedIndex = 2, "AD"))
        sx_PutString("O_AUTH28", Switch(sAuth28.CheckedIndex = 0, "RW", sAuth28.CheckedIndex = 1, "RO", sAuth28.CheckedIndex = 2, "AD"))

        sx_PutString("O_AUTH_OPE", IIf(sAuthOpe.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_COB", IIf(sAuthCob.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_PAG", IIf(sAuthPag.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_REN", IIf(sAuthRen.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_CRE", IIf(sAuthCre.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_CLI", IIf(sAuthCli.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_FOR", IIf(sAuthFor.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_PRO", IIf(sAuthPro.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_ENC", IIf(sAuthEnc.Checked = True, "S", "N"))
        sx_PutString("O_AUTH_BOB", IIf(sAuthBob.Checked = True, "S", "N"))
        sx_PutString("O_OPER_LIM", IIf(sOperLim.Checked = True, "S", "N"))

        sx_PutString("O_PCF0O4", IIf(sPCF0O4.Checked = True, "S", "N"))
        sx_PutString("O_PCF061", IIf(sPCF061.Checked = True, "S", "N"))
        sx_PutString("O_PCF062", IIf(sPCF062.Checked = True, "S", "N"))
        sx_PutString("O_PCF064", IIf(sPCF064.Checked = True, "S", "N"))
        sx_PutString("O_PCF067", IIf(sPCF067.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M1", IIf(sPCF0M1.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M2", IIf(sPCF0M2.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M4", IIf(sPCF0M4.Checked = True, "S", "N"))
        sx_PutString("O_PCF0M6", IIf(sPCF0M6.Checked = True, "S", "N"))
        sx_Commit()
        sx_Close()

        '--- Miscellaneous data
        If mPointer2 <> 0 Then
            ' Runs only when xLoadOpe found a PCFOPP row; O_PHOTO gets whatever sPhoto shows,
            ' which is empty after the clear button.
            xUse(fPCFOPP, "RW")
            sx_SetOrder(sx_TagArea("PCFOPP"))
            sx_Go(mPointer2)
            sx_Rlock(sx_RecNo)
            sx_PutString("O_PHOTO", sPhoto.Text)
            sx_PutString("O_PC", sPC.Text)
            sx_PutString("O_SUPP_INV", IIf(sSuppInv.Checked = True, "S", "N"))
            sx_Commit()
            sx_Close()
        End If

        MsgBox("Operator Profile Updated!", MsgBoxStyle.Information)

    End Function

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click


        'Customize the TWAIN user interface
        Imaging1.TwainSelectSource()

        ' In the TWAIN state model, states below 4 mean no source is open yet, so the default
        ' source is opened only then.
        If Imaging1.TwainGetState() < 4 Then
            Imaging1.TwainOpenDefaultSource()
        End If
        'set resolution to 300 
        Imaging1.TwainSetCurrentResolution(300)

        'acquire 8-bit images from scanner
        Imaging1.TwainSetCurrentPixelType(CType(2, GdPicturePro4.TwainPixelType))
        Imaging1.TwainSetCurrentBitDepth(8)
        Imaging1.TwainSetErrorMessage(True)
        Imaging1.TwainSetHideUI(False)

        ' A non-zero handle means an image was acquired. It is shown in the viewer and saved to
        ' the staging file at JPEG quality 90; nothing reaches the operator's photo path until
        ' btnSavePic.
        nImageID = Imaging1.CreateImageFromTwain(Me.Handle.ToInt32)

        If nImageID <> 0 Then
            Viewer1.SetNativeImage(Imaging1.GetNativeImage())
            Viewer1.ImageClosed()
            Imaging1.SaveAsJpeg(mScanFile, 90)
            Imaging1.CloseImage(nImageID)
        End If

        'close the currently open TWAIN source
        Imaging1.TwainCloseSource()

        'refresh the form to prevent any redrawing/flickering
        'when calling the TWAIN source
        Me.Refresh()

        ' Points the photo box at the operator's target file so that a later btnSavePic records
        ' that path in PCFOPP.
        sPhoto.Text = mImageDirectory + "\OPE_" + Trim(sOperId.Text) + ".jpg"
        sPhoto.Refresh()

        Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)

    End Sub

    Private Sub btnSelectPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPic.Click
        Dim mTmpFile

        Dim objDialog As New OpenFileDialog

        objDialog.DefaultExt = "jpg"
        objDialog.Filter = "Imagem (*.jpg)|*.jpg"
        objDialog.CheckPathExists = True
        objDialog.CheckFileExists = True
        objDialog.Title = "Seleccione um ficheiro"

        ' The dialog accepts only existing .jpg files. The chosen image is re-encoded into the
        ' staging file at quality 90, not copied byte for byte.
        If (objDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then


            mTmpFile = objDialog.FileName
            Dim MyFile As New System.IO.FileInfo(mTmpFile)

            Viewer1.DisplayFromFile(mTmpFile)
            nImageID = Imaging1.CreateImageFromFile(mTmpFile)

            'cria ficheiro jpeg para guardar
            Imaging1.SetNativeImage(Viewer1.GetNativeImage())
            Imaging1.SaveAsJpeg(mScanFile, 90)
            Imaging1.CloseImage(nImageID)
            Viewer1.ZoomMode = CType(2, GdPicturePro4.ViewerZoomMode)
            Viewer1.Close2Image()

        End If

    End Sub

    ''' <summary>
    ''' Deletes the current operator's photo file, which File.Delete allows even when the file is
    ''' missing, then blanks O_PHOTO in PCFOPP if that row exists.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPic.Click
        sPhoto.Text = ""
        sPhoto.Refresh()
        Viewer1.Clear()
        Imaging1.CloseImage(nImageID)
        System.IO.File.Delete(mImageFile)
        If mPointer2 <> 0 Then
            xUse(fPCFOPP, "RW")
            sx_SetOrder(sx_TagArea("PCFOPP"))
            sx_Go(mPointer2)
            sx_Rlock(sx_RecNo)
            sx_PutString("O_PHOTO", sPhoto.Text)
            sx_Commit()
            sx_Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objDialog As New OpenFileDialog

        objDialog.Filter = "*.jpg|*.bmp"
        objDialog.Title = "Seleccione um ficheiro"
        objDialog.InitialDirectory = mPath1 + "\PImages"

        If (objDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            sPhoto.Text = objDialog.FileName

        End If
    End Sub

    Private Sub btnSavePic_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePic.Click
        ' Overwrites any earlier photo. The staging file must already exist, so a scan or file
        ' pick has to run first, or the copy throws.
        System.IO.File.Copy(mScanFile, mImageFile, True)
        If mPointer2 <> 0 Then
            xUse(fPCFOPP, "RW")
            sx_SetOrder(sx_TagArea("PCFOPP"))
            sx_Go(mPointer2)
            sx_Rlock(sx_RecNo)
            sx_PutString("O_PHOTO", sPhoto.Text)
            sx_Commit()
            sx_Close()
        End If
        ' mSystemName is used as the message box caption.
        MsgBox("Saved Operator picture", MsgBoxStyle.Exclamation, mSystemName)

    End Sub


    '************************************************************************************************************************************************
    '--------  Suporte para Tooltips
    '************************************************************************************************************************************************
    Public Function xSetTooltips()

        ' Sets the hover text for the three photo buttons.
        Dim con_Camera = "Select camera"
        Dim con_Photo = "Save the photo on the screen"
        Dim clear_Photo = "Close camera"

        ToolTip1.SetToolTip(Me.btnConnect, con_Camera)
        ToolTip1.SetToolTip(Me.btnSelectPic, con_Photo)
        ToolTip1.SetToolTip(Me.btnClearPic, clear_Photo)

    End Function


End Class
