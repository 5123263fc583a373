' Provides a form for adding a new operator and attaching a photo to that operator. Saving
' validates the code and name, then takes the next free four-digit internal id from the config
' table. It writes the operator's rights record to PCFOPE and a profile record to PCFOPP, and
' copies the F0000 template tables into a new per-operator set. The photo buttons scan or pick an
' image into the shared temp file mScanFile. btnSavePic_Click_1 then copies that file to a name
' built from the internal id, so the operator must be saved first. btnClearPic_Click deletes the
' photo and blanks O_PHOTO.
Imports System
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Resources
Imports VB = Microsoft.VisualBasic
Imports AxGdPicturePro4
Imports GdPicturePro4
Imports Apollo.ApolloAPI
Imports Infragistics.Win.Misc
Imports PureComponents.NicePanel



Public Class PCFOPE_New
    ''' <summary>
    ''' The name is built by plain concatenation, so mPath1 must already end with a path separator;
    ''' the photo buttons then add "\OPE_&lt;id&gt;.jpg".
    ''' </summary>
    Dim mImageDirectory As String = mPath1 + "PIMAGES"
    ''' <summary>
    ''' Single scratch JPEG shared by the scan, select and save-photo handlers; each new scan or
    ''' selection overwrites it.
    ''' </summary>
    Dim mScanFile As String = mTempFolder + "Temp.jpg"

    ''' <summary>
    ''' Sets default rights from RobotNet.mOperType. With "M", every checkbox is ticked and every
    ''' rights selector goes to index 0 (RW when saved). With "S", every box is cleared except
    ''' sPCF0M6 and every selector goes to index 1 (RO). Any other value leaves the designer
    ''' defaults.
    ''' </summary>
    Private Sub PCFOPE_New_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imaging1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")
        Viewer1.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")
        sInicio.Text = Today
        If RobotNet.mOperType = "M" Then
            sMaster.Checked = True
            sPCF064.Checked = True
            sAuthEnc.Checked = True
            sAuth1.CheckedIndex = 0
            sAuth2.CheckedIndex = 0
            sAuth3.CheckedIndex = 0
            sAuth4.CheckedIndex = 0
            sAuth5.CheckedIndex = 0
            sAuth7.CheckedIndex = 0
            sAuth9.CheckedIndex = 0
            sAuth15.CheckedIndex = 0
            sAuth20.CheckedIndex = 0
            sAuth21.CheckedIndex = 0
            sAuth23.CheckedIndex = 0
            sAuth27.CheckedIndex = 0
            sAuth28.CheckedIndex = 0
            sAuthOpe.Checked = True
            sAuthCob.Checked = True
            sAuthPag.Checked = True
            sAuthRen.Checked = True
            sAuthCre.Checked = True
            sAuthCli.Checked = True
            sAuthFor.Checked = True
            sAuthPro.Checked = True
            sAuthEnc.Checked = True
            sAuthBob.Checked = True
            sOperLim.Checked = True
            sPCF0O4.Checked = True
            sPCF061.Checked = True
            sPCF062.Checked = True
            sPCF064.Checked = True
            sPCF067.Checked = True
            sPCF0M1.Checked = True
            sPCF0M2.Checked = True
            sPCF0M4.Checked = True
            sPCF0M6.Checked = True
        ElseIf RobotNet.mOperType = "S" Then
            sMaster.Checked = False
            sPCF064.Checked = False
            sAuthEnc.Checked = False
            sAuth1.CheckedIndex = 1
            sAuth2.CheckedIndex = 1
            sAuth3.CheckedIndex = 1
            sAuth4.CheckedIndex = 1
            sAuth5.CheckedIndex = 1
            sAuth7.CheckedIndex = 1
            sAuth9.CheckedIndex = 1
            sAuth15.CheckedIndex = 1
            sAuth20.CheckedIndex = 1
            sAuth21.CheckedIndex = 1
            sAuth23.CheckedIndex = 1
            sAuth27.CheckedIndex = 1
            sAuth28.CheckedIndex = 1
            sAuthOpe.Checked = False
            sAuthCob.Checked = False
            sAuthPag.Checked = False
            sAuthRen.Checked = False
            sAuthCre.Checked = False
            sAuthCli.Checked = False
            sAuthFor.Checked = False
            sAuthPro.Checked = False
            sAuthEnc.Checked = False
            sAuthBob.Checked = False
            sOperLim.Checked = False
            sPCF0O4.Checked = False
            sPCF061.Checked = False
            sPCF062.Checked = False
            sPCF064.Checked = False
            sPCF067.Checked = False
            sPCF0M1.Checked = False
            sPCF0M2.Checked = False
            sPCF0M4.Checked = False
            sPCF0M6.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Disposes the form without saving; any unsaved input is lost.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The value of xSaveOpe is ignored; it reports its own errors and success through message
    ''' boxes.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        xSaveOpe()
    End Sub

    ''' <summary>
    ''' All validation messages are collected into vError and shown together in one box. Nothing is
    ''' written unless vError stays blank.
    ''' </summary>
    Public Function xSaveOpe() As Object

        Dim vError As Object = ""
        If Trim(sOper.Text) = "" Then
            vError = "Código de Operador é obrigatório"
        Else
            ' The duplicate check runs only when a code was typed. The code is padded or cut to
            ' the 4-character key width before the seek, so "AB" seeks "AB  " and "ABCDE" seeks
            ' "ABCD".
            XUSE(RobotNet.fPCFOPE, "RW")
            sx_SetOrder(sx_TagArea("PCFOPE"))
            sx_Seek(VB.Left(sOper.Text & Space(4), 4))

            ' sx_Eof() = 0 means the seek found a record, so the code is already taken.
            If sx_Eof() = 0 Then
                vError = vError & "Código de Operador already exists"
            End If
            sx_Close()
        End If

        If Trim(sName.Text) = "" Then
            ' A line break separates the name message from an earlier error, so both appear on
            ' their own lines.
            If vError <> "" Then
                vError = vError & vbCrLf
            End If
            vError = vError & "Nome do Operador é obrigatório"
        End If

        If Trim(vError) <> "" Then
            MsgBox(vError, MsgBoxStyle.Exclamation)
        Else
            ' R_OPER_ID is read from the first record of the config table and holds the last
            ' internal id handed out.
            XUSE(RobotNet.fPCFCNF, "RW")
            sx_GoTop()

            Dim vRecord = sx_GetString("R_OPER_ID")
            Dim vGoOn As Boolean = True
            Dim vNewNum
            Do While vGoOn = True
                vNewNum = VB.Right(Val(vRecord) + 10001, 4)
                Dim vFile = "F" & vNewNum & "COL.dbf"
                If File.Exists("\pcffiles\user\" & vFile) = True Then
                    vRecord = vNewNum
                Else
                    ' The free id is stored back into R_OPER_ID before the table is closed, so the
                    ' next save starts from it.
                    sx_PutString("R_OPER_ID", vNewNum)
                    vGoOn = False
                End If
            Loop
            sx_Close()

            XUSE(RobotNet.fPCFOPE, "RW")
            sx_SetOrder(sx_TagArea("PCFOPE"))
            ' A blank record is appended and locked before any field is written.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())

            sx_PutString("O_OPER", sOper.Text)
            sx_PutString("O_OPER_ID", vNewNum)
            ' Showing the new id in sOperId is what later lets the photo buttons name the file
            ' OPE_<id>.jpg.
            sOperId.Text = vNewNum
            ' xPass returns its result through the shared w_password. That variable is cleared
            ' before each call and read right after, so the two password values cannot mix. Both
            ' inputs are padded or cut to 8 characters first.
            w_password = ""
            xPass(VB.Left(sPass.Text & Space(8), 8))
            sx_PutString("O_PASS", w_password)
            w_password = ""
            xPass(VB.Left(sPassEnc.Text & Space(8), 8))
            sx_PutString("O_PASS_ENC", w_password)
            sx_PutString("O_NAME", sName.Text)
            ' The master flag is stored as "XX" or two spaces, not S/N.
            sx_PutString("O_MASTER", IIf(sMaster.Checked = True, "XX", Space(2)))
            ' Selector index 0, 1 or 2 maps to "RW", "RO" or "AD". Any other index makes Switch
            ' return Nothing for the field.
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
            ' Each checkbox right below is stored as "S" when ticked and "N" otherwise.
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

            ' PCFOPP takes the same operator code plus the PC name and the current photo path
            ' text.
            XUSE(RobotNet.fPCFOPP, "RW")
            sx_SetOrder(sx_TagArea("PCFOPP"))
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())

            sx_PutString("O_OPER", sOper.Text)
            sx_PutString("O_NAME", sName.Text)
            sx_PutString("O_PC", sPC.Text)
            sx_PutString("O_PHOTO", sPhoto.Text)
            sx_Commit()
            sx_Close()

            ' Each F0000 template file in mPath2 is copied to F<new id>. COL, PHO, AGE and EXT are
            ' copied as DBF plus CDX; GR1 to GR4 are copied as DBF only. File.Copy without
            ' overwrite throws if a destination already exists. That exception would stop the
            ' method after both records were already written.
            Dim SourceFile As String = RobotNet.mPath2 & "F" & "0000" & "COL.DBF"
            Dim DestFile As String = RobotNet.mPath2 & "F" & vNewNum & "COL.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "COL.CDX"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "COL.CDX"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "PHO.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "PHO.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "PHO.CDX"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "PHO.CDX"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "AGE.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "AGE.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "AGE.CDX"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "AGE.CDX"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "EXT.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "EXT.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "EXT.CDX"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "EXT.CDX"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "GR1.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "GR1.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "GR2.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "GR2.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "GR3.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "GR3.DBF"
            System.IO.File.Copy(SourceFile, DestFile)
            SourceFile = RobotNet.mPath2 & "F" & "0000" & "GR4.DBF"
            DestFile = RobotNet.mPath2 & "F" & vNewNum & "GR4.DBF"
            System.IO.File.Copy(SourceFile, DestFile)

            ' Reached only after every copy succeeded.
            MsgBox("Novo Operador adicionado ao sistema!", MsgBoxStyle.Information)

        End If

    End Function

    ''' <summary>
    ''' This only picks the TWAIN source; the image is acquired in btnSavePic_Click, which the same click runs next.
    ''' </summary>
    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        ' Select the TWAIN source
        Imaging1.TwainSelectSource()
    End Sub

    ''' <summary>
    ''' Runs on the same btnConnect click as btnConnect_Click, after the source has been chosen.
    ''' </summary>
    Private Sub btnSavePic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Dim idImage As Object
        Dim FileName As Object = mScanFile

        ' The default source is opened only if no source is open yet, so a source picked just
        ' before is reused.
        If Imaging1.TwainGetState() < TwainStatus.TWAIN_SOURCE_OPEN Then
            Imaging1.TwainOpenDefaultSource()
        End If

        ' Setup some TWAIN properties
        Imaging1.TwainSetCurrentResolution(300)
        ' Requests 300 dpi, RGB, 8 bits per channel. The source UI stays visible and errors are
        ' shown by the library.
        Imaging1.TwainSetCurrentPixelType(TwainPixelType.TWPT_RGB)
        Imaging1.TwainSetCurrentBitDepth(8)
        ' Setup extra parameters
        Imaging1.TwainSetErrorMessage(True)
        Imaging1.TwainSetHideUI(False)
        ' Request a page and create an image from TWAIN
        idImage = Imaging1.CreateImageFromTwain(Me.Handle.ToInt32)
        ' A zero id means no page was acquired, so nothing is shown or saved to mScanFile.
        If idImage <> 0 Then
            ' Display the picture
            Viewer1.SetNativeImage(Imaging1.GetNativeImage())
            ' Flip the ImageViewer component to display the new picture
            Viewer1.ImageClosed()
            ' Save the image
            Imaging1.SaveAsJpeg(FileName, 90)
            ' Close the image
            Imaging1.CloseImage(idImage)
        End If

        ' Close the TWAIN source
        Imaging1.TwainCloseSource()
        ' The photo path below is set even when no page was acquired. If the operator is not saved
        ' yet, sOperId is empty and the path ends in "OPE_.jpg".
        Me.Refresh()

        Dim vPath = mImageDirectory
        sPhoto.Text = vPath & "\OPE_" & Trim(sOperId.Text) & ".jpg"
        sPhoto.Refresh()

        ' The viewer is reset to actual size after each scan.
        Viewer1.ZoomMode = ViewerZoomMode.ZoomMode100

    End Sub

    ''' <summary>
    ''' Loads an existing JPG in place of scanning and re-saves it to mScanFile. The photo only
    ''' becomes permanent through btnSavePic_Click_1.
    ''' </summary>
    Private Sub btnSelectPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPic.Click
        Dim FileName As Object
        Dim idImage As Object
        Dim DestFileName As Object = mScanFile
        Dim PicDialog As New OpenFileDialog()
        With PicDialog
            .DefaultExt = "jpg"
            .Filter = "Imagem (*.jpg)|*.jpg"
            .CheckPathExists = True
            .CheckFileExists = True
            .Title = "Seleccione um ficheiro"
        End With

        ' If the dialog is cancelled, mScanFile and the viewer stay as they were.
        If PicDialog.ShowDialog() = DialogResult.OK Then
            FileName = PicDialog.FileName

            Dim f As New FileInfo(FileName)
            ' Display the picture
            Viewer1.DisplayFromFile(FileName)
            ' Create a new image from the file
            idImage = Imaging1.CreateImageFromFile(FileName)
            ' Save in JPEG
            Imaging1.SetNativeImage(Viewer1.GetNativeImage())
            ' The image saved is the one taken from the viewer, not idImage, so the temp file
            ' holds what is on screen, at JPEG quality 90.
            Imaging1.SaveAsJpeg(DestFileName, 90)

            ' Close the image
            Imaging1.CloseImage(idImage)
            Viewer1.ZoomMode = ViewerZoomMode.ZoomMode100
            ' Viewer1.Close2Image() runs right after the image is saved to mScanFile.
            Viewer1.Close2Image()

        End If

    End Sub

    ''' <summary>
    ''' Makes the scanned or selected image permanent. It copies mScanFile over
    ''' PIMAGES\OPE_&lt;id&gt;.jpg and writes that path into the operator's PCFOPP record.
    ''' </summary>
    Private Sub btnSavePic_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePic.Click
        Dim vFile = mScanFile
        ' The photo is named by the internal id, which the operator gets when he is saved.
        If Trim(sOperId.Text) = "" Then
            ' Without an internal id, the target file name could not be built, so the copy is
            ' refused.
            MsgBox("Save the Operator before his picture", MsgBoxStyle.Exclamation, RobotNet.mSystemName)
            Exit Sub
        End If
        sPhoto.Text = mImageDirectory & "\OPE_" & Trim(sOperId.Text) & ".jpg"
        Dim vTarget = sPhoto.Text

        ' Passing True overwrites an earlier photo for the same id.
        System.IO.File.Copy(vFile, vTarget, True)

        XUSE(RobotNet.fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        ' The PCFOPP record is found by the same 4-character padded operator code used when it was
        ' created.
        sx_Seek(VB.Left(sOper.Text & Space(4), 4))
        Dim vCounter = sx_RecNo()
        ' The record is re-positioned on the number the seek landed on, and that record is locked
        ' before the field is written.
        sx_Go(vCounter)
        sx_Rlock(sx_RecNo)
        sx_PutString("O_PHOTO", sPhoto.Text)
        sx_Commit()
        sx_Close()
        MsgBox("Saved Operator picture", MsgBoxStyle.Exclamation, RobotNet.mSystemName)
    End Sub

    ''' <summary>
    ''' The photo path is captured before the text box is cleared. The cleared text is then what
    ''' gets written to O_PHOTO.
    ''' </summary>
    Private Sub btnClearPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearPic.Click
        Dim vFile2 As String = sPhoto.Text
        sPhoto.Text = ""
        sPhoto.Refresh()
        Viewer1.Clear()
        Dim vAux
        Imaging1.CloseImage(vAux)
        ' The file is deleted only when a path was shown.
        If vFile2 <> "" Then System.IO.File.Delete(vFile2)

        XUSE(RobotNet.fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        ' Same seek-and-lock sequence as btnSavePic_Click_1. It stores the now empty sPhoto.Text,
        ' which blanks O_PHOTO for this operator code.
        sx_Seek(VB.Left(sOper.Text & Space(4), 4))
        Dim vCounter = sx_RecNo()
        sx_Go(vCounter)
        sx_Rlock(sx_RecNo)
        sx_PutString("O_PHOTO", sPhoto.Text)
        sx_Commit()
        sx_Close()
    End Sub

End Class
