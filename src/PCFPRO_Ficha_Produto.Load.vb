' Shows one product record from fPCFPRO (the record at mPointerP2) in a form and lets the user
' edit it. Load sets the header, fills the unit list, calls xLoadProductData and then sets the
' number formats. xLoadProductData copies the fields into controls, works out the stock figures
' and shows the product photo through Imaging1 and Viewer1, using RefreshForm and DrawPreview.
' btnSave_Click writes the controls back under a record lock, using the same code mappings the
' loader reads. The methods share mProduct, mImageFile, nImageID, nNativeImageHandle and
' mOrigNotes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    Private Sub PCFPRO_Ficha_Produto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Inicia o Form a aceder ao cadastro de produtos

        Imaging1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")
        Viewer1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")

        ' The table is opened in SHARE mode only to read the code and name for the panel header,
        ' and it is closed again before xLoadProductData opens it for itself.
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")        ' Identifica o Produto
        mProdName = sx_GetString("P_NAME")          ' Identifica o Produto
        sx_Close()
        NicePanel1.HeaderText = "Product " & Trim(mProduct) & " - " & Trim(mProdName)

        ' The four unit codes are each three characters long, with the trailing space kept. The
        ' row index k is also the index into aUn, so the list rows appear in array order.
        Dim aUn(3) As String, k As Integer
        aUn(0) = "Mts"
        aUn(1) = "Km "
        aUn(2) = "Kg "
        aUn(3) = "Hrs"
        For k = 0 To 3          ' Fica com as unidades de medida
            sUn.AddRow()
            sUn.set_ItemText(k, 0, aUn(k))
        Next
        ' The record fields are copied into the controls before the formats below are set and
        ' before the edit mode is opened.
        xLoadProductData()

        Gauge2.Visible = False

        ' When opPro is "S", the form opens straight into edit mode through xOpenEdit once the
        ' data is shown.
        If opPro = "S" Then
            xOpenEdit()
        End If

        ' The PIMAGES folder under mPath1 is created if it is missing, so the photo path built
        ' from mImageDirectory points at a folder that exists.
        If Not Directory.Exists(mPath1 & "PIMAGES") Then ' Se não tem o directório 
            Directory.CreateDirectory(mPath1 & "PIMAGES")
        End If

        mImageDirectory = mPath1 & "PIMAGES"

        If mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

        'Formatar as vari -veis
        sPMCInit.NumberDetectRegionalOptions = False
        ' All twelve money and price controls get the same settings: regional detection off,
        ' decimal symbol mDecSym and mDec decimals. Because the later assignment wins, the
        ' grouping symbol ends up as mDecSep.
        sPMCInit.NumberDigitGroupingSymbol = "~"
        sPMCInit.NumberDecimalSymbol = mDecSym
        sPMCInit.NumberDigitGroupingSymbol = mDecSep
        sPMCInit.NumberOfDecimalDigits = mDec

        sEPmc.NumberDetectRegionalOptions = False
        sEPmc.NumberDigitGroupingSymbol = "~"
        sEPmc.NumberDecimalSymbol = mDecSym
        sEPmc.NumberDigitGroupingSymbol = mDecSep
        sEPmc.NumberOfDecimalDigits = mDec

        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec

        sUltCompraPrc.NumberDetectRegionalOptions = False
        sUltCompraPrc.NumberDigitGroupingSymbol = "~"
        sUltCompraPrc.NumberDecimalSymbol = mDecSym
        sUltCompraPrc.NumberDigitGroupingSymbol = mDecSep
        sUltCompraPrc.NumberOfDecimalDigits = mDec

        sUltSalePrc.NumberDetectRegionalOptions = False
        sUltSalePrc.NumberDigitGroupingSymbol = "~"
        sUltSalePrc.NumberDecimalSymbol = mDecSym
        sUltSalePrc.NumberDigitGroupingSymbol = mDecSep
        sUltSalePrc.NumberOfDecimalDigits = mDec

        sVen1E.NumberDetectRegionalOptions = False
        sVen1E.NumberDigitGroupingSymbol = "~"
        sVen1E.NumberDecimalSymbol = mDecSym
        sVen1E.NumberDigitGroupingSymbol = mDecSep
        sVen1E.NumberOfDecimalDigits = mDec

        sVen2E.NumberDetectRegionalOptions = False
        sVen2E.NumberDigitGroupingSymbol = "~"
        sVen2E.NumberDecimalSymbol = mDecSym
        sVen2E.NumberDigitGroupingSymbol = mDecSep
        sVen2E.NumberOfDecimalDigits = mDec

        sVen3E.NumberDetectRegionalOptions = False
        sVen3E.NumberDigitGroupingSymbol = "~"
        sVen3E.NumberDecimalSymbol = mDecSym
        sVen3E.NumberDigitGroupingSymbol = mDecSep
        sVen3E.NumberOfDecimalDigits = mDec
        sVen4E.NumberDetectRegionalOptions = False
        sVen4E.NumberDigitGroupingSymbol = "~"
        sVen4E.NumberDecimalSymbol = mDecSym
        sVen4E.NumberDigitGroupingSymbol = mDecSep
        sVen4E.NumberOfDecimalDigits = mDec

        sVen5E.NumberDetectRegionalOptions = False
        sVen5E.NumberDigitGroupingSymbol = "~"
        sVen5E.NumberDecimalSymbol = mDecSym
        sVen5E.NumberDigitGroupingSymbol = mDecSep
        sVen5E.NumberOfDecimalDigits = mDec

        sVen6E.NumberDetectRegionalOptions = False
        sVen6E.NumberDigitGroupingSymbol = "~"
        sVen6E.NumberDecimalSymbol = mDecSym
        sVen6E.NumberDigitGroupingSymbol = mDecSep
        sVen6E.NumberOfDecimalDigits = mDec

        sPrcMin.NumberDetectRegionalOptions = False
        sPrcMin.NumberDigitGroupingSymbol = "~"
        sPrcMin.NumberDecimalSymbol = mDecSym
        sPrcMin.NumberDigitGroupingSymbol = mDecSep
        sPrcMin.NumberOfDecimalDigits = mDec

    End Sub

    ''' <summary>
    ''' Disposing the form closes it without writing anything. Unsaved edits are dropped.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Opens the table shared, goes to the record at mPointerP2, copies each field into its control
    ''' and closes the table. It then loads the notes and the photo. It is public and can be called
    ''' again to refresh the form from the stored record.
    ''' </summary>
    Public Function xLoadProductData( )
        Dim mVal
        Dim sVStkAct, sVStkI, sVStkO, mEPMC, mStkVal As Object
        Dim mStkV, mStkValA
        Dim mMO


        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")        ' Identifica o Produto
        mEPMC = sx_GetDouble("P_EPMC")
        sProduct.Text = sx_GetString("P_PRODUCT")
        sName.Text = sx_GetString("P_NAME")
        mProdName = Trim(sx_GetString("P_NAME"))
        sRef.Text = sx_GetString("P_REF")
        sBarras.Text = sx_GetString("P_BARRAS")
        sRefGen.Text = sx_GetString("P_REF_GEN")
        sLastClo.Text = xx_GetDateString("P_LAST_CLO")
        sStkIni.Text = sx_GetDouble("P_STK_INI")
        mStkVal = sx_GetDouble("P_STK_VAL")
        sStkVal.Text = mStkVal

        sPMCInit.Text = 0
        ' The text is compared as a number. A zero or negative initial stock gives an average of
        ' 0, which avoids dividing by zero. For example, a stock value of 120 with an initial
        ' stock of 40 gives 3.
        If sStkIni.Text > 0 Then


            sPMCInit.Text = mStkVal / Val(sStkIni.Text)
        Else
            sPMCInit.Text = 0
        End If
        sStkIn.Text = sx_GetDouble("P_STK_IN")
        sStkOut.Text = sx_GetDouble("P_STK_OUT")

        ' Current stock is initial stock plus stock in minus stock out, so 40 + 25 - 10 gives 55.
        ' The result is shown in both stock boxes.
        sVStkAct = Val(sStkIni.Text) + Val(sStkIn.Text) - Val(sStkOut.Text)
        sStkAct.Text = sVStkAct
        sStkAct2.Text = sVStkAct

        sEPmc.Text = mEPMC
        sPmcDt.Text = xx_GetDateString("P_PMC_DT")
        ' Stock value is current stock times P_EPMC, rounded to 2 decimals. For example, 55 ×
        ' 3.14159 = 172.78745, which is shown as 172.79.
        sStkValAct.Text = Round(sVStkAct * mEPMC, 2)
        sVMin.Text = sx_GetDouble("P_VMIN")
        sStkMin.Text = sx_GetDouble("P_STK_MIN")
        sOrder.Text = sx_GetDouble("P_ORDER")
        mStkV = sx_GetString("P_CABO")
        mStkValA = sx_GetString("P_MO")

        ' P_CABO takes priority: "S" there selects option 1 even if P_MO is also "S". Otherwise
        ' P_MO "S" selects option 2, and anything else selects option 0. On save, option 1 clears
        ' P_MO, so a record with both flags set comes back with only P_CABO.
        If mStkV = "S" Then
            sType.CheckedIndex = 1
        ElseIf mStkValA = "S" Then
            sType.CheckedIndex = 2
        Else

            sType.CheckedIndex = 0
        End If

        mStatus = sx_GetString("P_STATUS")
        ' Only "X" ticks the box. Saving writes "A" when the box is unticked, so any other stored
        ' status becomes "A".
        If mStatus = "X" Then
            sStatus.Checked = True
        Else
            sStatus.Checked = False
        End If

        mMO = sx_GetString("P_MATSER")

        ' "M" maps to option 0 and "S" to option 1. Any other value, blank included, maps to
        ' option 2, which save stores as "O".
        If mMO = "M" Then
            sMatSer.CheckedIndex = 0
        ElseIf mMO = "S" Then
            sMatSer.CheckedIndex = 1

        Else
            sMatSer.CheckedIndex = 2
        End If
        sVend.EditText = sx_GetString("P_VEND")
        sForn.EditText = sx_GetString("P_HABITUAL")
        sUn.EditText = sx_GetString("P_UN")
        sVen1E.Text = sx_GetDouble("P_VEN1E")
        sVen2E.Text = sx_GetDouble("P_VEN2E")
        sVen3E.Text = sx_GetDouble("P_VEN3E")
        sVen4E.Text = sx_GetDouble("P_VEN4E")
        sVen5E.Text = sx_GetDouble("P_VEN5E")
        sVen6E.Text = sx_GetDouble("P_VEN6E")
        mVal = sx_GetString("P_KM")
        sEncCli.Text = sx_GetDouble("P_ENC_CLI")
        sEncFor.Text = sx_GetDouble("P_ENC_FOR")
        sNameEng.Text = sx_GetString("P_NAME_ENG")
        sAdded.Text = xx_GetDateString("P_ADDED")
        sIVA.Text = sx_GetDouble("P_IVA")
        ' The box is ticked only when P_IVA_TP is "-". On save, ticked writes "-" and unticked
        ' writes "+".
        If sx_GetString("P_IVA_TP") <> "-" Then
            sIvaTp.Checked = False
        Else
            sIvaTp.Checked = True
        End If

        sUltCompraDt.Text = xx_GetDateString("P_LAST_BUY")
        sUltCompraPrc.Text = sx_GetDouble("P_LAST_PRC")
        sUltSaleDt.Text = xx_GetDateString("P_LAST_DT")
        sUltSalePrc.Text = sx_GetDouble("P_LAST_VEN")
        sCusto.Text = sx_GetDouble("P_CUSTO")
        sDesctCd.Text = sx_GetString("P_DESCT_CD")
        sWarn.Text = sx_GetString("P_WARN")
        sName2.Text = sx_GetString("P_NAME2")
        sName3.Text = sx_GetString("P_NAME3")
        sName4.Text = sx_GetString("P_NAME4")

        sGrupo.Text = sx_GetString("P_GRUPO")
        sSpec.Text = Trim(sx_GetString("P_SPEC"))

        sPhoto.Text = sx_GetString("P_PHOTO")

        Dim sFile As Object
        ' The displayed photo path is always built from the product code, and it replaces the
        ' P_PHOTO value read just above.
        sFile = "PRO_" & Trim(mProduct) & ".jpg"
        Dim mInvalidCharacters As Char() = "!@#$%^&*(){}[]""+<>? ".ToCharArray()
        Dim sbBuf As New System.Text.StringBuilder
        ' Drops every character found in mInvalidCharacters, including spaces. For example,
        ' product "A&B 12" becomes "PRO_AB12.jpg".
        For Each c As Char In sFile
            If Array.IndexOf(mInvalidCharacters, c) = -1 Then
                sbBuf.Append(c)
            End If
        Next
        sPhoto.Text = mImageDirectory & "\" & sbBuf.ToString
        mImageFile = Trim(sPhoto.Text)
        If mImageFile <> "" Then
            ' If the file is missing, the viewer is cleared so that no image from an earlier
            ' product stays on screen.
            If System.IO.File.Exists(mImageFile) = True Then
                ' The image is loaded into Imaging1 and its ID is kept in nImageID. It is then
                ' shown in the viewer and handed over through RefreshForm.
                nImageID = Imaging1.CreateImageFromFile(mImageFile)
                Viewer1.ZoomMode = 2
                Dim ret = Viewer1.DisplayFromFile(nImageID)
                RefreshForm()
            Else
                Viewer1.Clear()
            End If
        Else
            Viewer1.Clear()
        End If

        If System.IO.File.Exists(mImageFile) Then
            ' After display, a second RefreshForm runs only if the imaging status is 0, and then
            ' the image loaded from the file is released by its ID.
            If Imaging1.GetStat() = 0 Then
                RefreshForm()
                Imaging1.CloseImage(nImageID)
            End If
        End If

        sStatC1.Text = sx_GetString("P_STAT_C1")
        sStatC2.Text = sx_GetString("P_STAT_C2")
        sStatC3.Text = sx_GetString("P_STAT_C3")
        sStatC4.Text = sx_GetString("P_STAT_C4")
        sStatW1.Text = sx_GetDouble("P_STAT_W1")
        sStatW2.Text = sx_GetDouble("P_STAT_W2")
        sStatW3.Text = sx_GetDouble("P_STAT_W3")
        sStatW4.Text = sx_GetDouble("P_STAT_W4")
        sStatQ1.Text = sx_GetDouble("P_STAT_Q1")
        sStatQ2.Text = sx_GetDouble("P_STAT_Q2")
        sStatQ3.Text = sx_GetDouble("P_STAT_Q3")
        sStatQ4.Text = sx_GetDouble("P_STAT_Q4")
        sx_Close()
        ' Notes are read after the table is closed. mOrigNotes keeps the trimmed text so that
        ' btnSave_Click can tell whether the notes changed.
        xGetNotes("P", mProduct)
        sNotes.Text = mNotesText
        mOrigNotes = Trim(mNotesText)
        sStkVirtual.Text = sVStkAct + sVStkI - sVStkO   ' Stock Virtual
        NicePanel0.HeaderText = Trim(mProduct) & " " & Trim(mProdName)
    End Function

    ''' <summary>
    ''' Works only when Imaging1 reports status 0. It takes the current native image handle, runs
    ''' DrawPreview, and then gives the same handle to Viewer1. Any other status is shown to the
    ''' user as an error code.
    ''' </summary>
    Private Sub RefreshForm()
        If Imaging1.GetStat() = 0 Then
            nNativeImageHandle = Imaging1.GetNativeImage()
            DrawPreview()
            Viewer1.SetNativeImage(nNativeImageHandle)
        Else
            MsgBox("Error code: " & Trim(Str(Imaging1.GetStat)))
        End If
    End Sub

    Private Sub DrawPreview()
        ' A zero handle means no image is loaded, so no thumbnail is attempted.
        If Not nNativeImageHandle = 0 Then
            ' Create a GdPicture Thumbnail
            Dim nThumbnailHandle = Imaging1.MakeThumbnail(150, 150)

            ' After the thumbnail is released, the stored handle is made current again, so
            ' nNativeImageHandle stays the active image.
            Imaging1.SetNativeImage(nThumbnailHandle)

            ' Close Native to prevent Memory leak
            Imaging1.CloseImage(nThumbnailHandle)

            ' Set GdPicture Native Handle again
            Imaging1.SetNativeImage(nNativeImageHandle)

        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        MsgBox("Print Product details Not Implemented Yet", 48)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The value 4 shows Yes/No buttons. Nothing is written unless the user answers Yes.
        If MsgBox("Are you sure you want to save the changes?", 4) = MsgBoxResult.Yes Then
            ' The table is reopened read-write and the record is locked before any field is
            ' written. The steps run in the order commit, unlock, close, so the changes are
            ' committed while the record is still locked.
            XUSE(fPCFPRO, "RW")
            sx_Go(mPointerP2)
            sx_Rlock(sx_RecNo)
            sx_PutString("P_NAME", sName.Text)
            sx_PutString("P_NAME_ENG", sNameEng.Text)
            sx_PutString("P_NAME2", sName2.Text)
            sx_PutString("P_NAME3", sName3.Text)
            sx_PutString("P_NAME4", sName4.Text)
            sx_PutString("P_REF_GEN", sRefGen.Text)
            sx_PutString("P_BARRAS", sBarras.Text)
            sx_PutString("P_DESCT_CD", sDesctCd.Text)
            ' Writes the pair of flags back from the option index, the reverse of the mapping used
            ' when loading. Exactly one flag gets "S", or neither does for option 0.
            If sType.CheckedIndex = 0 Then
                sx_PutString("P_CABO", Space(1))
                sx_PutString("P_MO", Space(1))
            ElseIf sType.CheckedIndex = 1 Then
                sx_PutString("P_CABO", "S")
                sx_PutString("P_MO", Space(1))
            ElseIf sType.CheckedIndex = 2 Then
                sx_PutString("P_CABO", Space(1))
                sx_PutString("P_MO", "S")
            End If
            sx_PutString("P_UN", sUn.EditText)
            ' The texts of numeric boxes are passed straight to sx_PutDouble, so they are stored
            ' as the controls currently show them.
            sx_PutDouble("P_STK_INI", sStkIni.Text)
            sx_PutDouble("P_STK_VAL", sStkVal.Text)
            sx_PutDouble("P_VMIN", sVMin.Text)
            sx_PutDouble("P_ORDER", sOrder.Text)
            sx_PutDouble("P_STK_MIN", sStkMin.Text)
            sx_PutDouble("P_VEN1E", sVen1E.Text)
            sx_PutDouble("P_VEN2E", sVen2E.Text)
            sx_PutDouble("P_VEN3E", sVen3E.Text)
            sx_PutDouble("P_VEN4E", sVen4E.Text)
            sx_PutDouble("P_VEN5E", sVen5E.Text)
            sx_PutDouble("P_VEN6E", sVen6E.Text)
            sx_PutDouble("P_IVA", sIVA.Text)
            If sIvaTp.Checked = True Then
                sx_PutString("P_IVA_TP", "-")
            Else
                sx_PutString("P_IVA_TP", "+")
            End If
            sx_PutString("P_REF", sRef.Text)
            sx_PutString("P_VEND", sVend.EditText)
            sx_PutString("P_HABITUAL", sForn.EditText)
            If sStatus.Checked = True Then
                sx_PutString("P_STATUS", "X")
            Else
                sx_PutString("P_STATUS", "A")
            End If

            If sMatSer.CheckedIndex = 0 Then
                sx_PutString("P_MATSER", "M")
            ElseIf sMatSer.CheckedIndex = 1 Then
                sx_PutString("P_MATSER", "S")
            ElseIf sMatSer.CheckedIndex = 2 Then
                sx_PutString("P_MATSER", "O")
            End If
            sx_PutString("P_STAT_C1", sStatC1.Text)
            sx_PutDouble("P_STAT_Q1", sStatQ1.Text)
            sx_PutDouble("P_STAT_W1", sStatW1.Text)
            sx_PutString("P_STAT_C2", sStatC2.Text)
            sx_PutDouble("P_STAT_Q2", sStatQ2.Text)
            sx_PutDouble("P_STAT_W2", sStatW2.Text)
            sx_PutString("P_STAT_C3", sStatC3.Text)
            sx_PutDouble("P_STAT_Q3", sStatQ3.Text)
            sx_PutDouble("P_STAT_W3", sStatW3.Text)
            sx_PutString("P_STAT_C4", sStatC4.Text)
            sx_PutDouble("P_STAT_Q4", sStatQ4.Text)
            sx_PutDouble("P_STAT_W4", sStatW4.Text)
            sx_PutString("P_WARN", sWarn.Text)
            sx_PutDateString("P_ADDED", sAdded.Text)
            sx_PutDouble("P_CUSTO", sCusto.Text)
            sx_PutString("P_GRUPO", sGrupo.Text)
            sx_PutString("P_SPEC", sSpec.Text)

            mImageFile = Trim(sPhoto.Text)
            ' A missing photo file only triggers a warning. The path is still stored in P_PHOTO
            ' and the save goes on.
            If Not (mImageFile = "") Then
                If Not File.Exists(mImageFile) Then
                    MsgBox("Warning: File Imagem does not exist", 48, mSystemName)
                End If
            End If
            sx_PutString("P_PHOTO", mImageFile)
            sx_Commit()
            sx_Unlock(sx_RecNo)
            sx_Close()
            ' Notes are saved separately from the record, and only when their trimmed text differs
            ' from what was loaded.
            If mOrigNotes <> Trim(sNotes.Text) Then
                xSaveNotes("P", mProduct, Trim(sNotes.Text))
            End If
        End If
    End Sub

End Class
