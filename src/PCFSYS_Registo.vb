Imports System.IO
Imports Apollo.ApolloAPI

''' <summary>
''' Creates a new database (PCFLOG_Database_Question's Create, and Registo in the lists' menus): the
''' folders typed here, every table of the program (xCreateAllTables), the company record in PCFCNF
''' and PCFCNF2, a first operator with all rights in PCFOPE and his profile in PCFOPP; then writes
''' the folders to PCFENG (D_PATH1..D_PATH9) so that the next start finds them. Folders are typed
''' without the final "\", which is added here as everywhere else (mPath1 = D_PATH1 & "\").
''' mStatus tells the caller how the form closed: "OK" after creating, "SAIR" on Cancel.
''' </summary>
Public Class PCFSYS_Registo
    Dim mCreated As Boolean = False

    Private Sub PCFSYS_Registo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new database goes by default to PCFFILES in the working folder, beside the program.
        Dim mBase As String = Path.Combine(Environment.CurrentDirectory, "PCFFILES")
        Dim mProgs As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c)
        txPath1.Text = Path.Combine(mBase, "DATA")
        txPath2.Text = Path.Combine(mBase, "USER")
        txPath3.Text = Path.Combine(mBase, "SYST")
        txPath8.Text = Path.Combine(mProgs, "Reports")
        txPath9.Text = mProgs
        sOperName.Text = "Administrator"
        lStatus.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        mStatus = "SAIR"
        Me.Dispose()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        If Not xValidate() Then Exit Sub
        ' The data folder holds PCFCNF.DBF as Trim(D_PATH1) & "\PCFCNF.DBF" (see PCFCNF): an existing
        ' database there is only replaced when the user agrees.
        If File.Exists(txPath1.Text & "\PCFCNF.DBF") Then
            If MsgBox("There is already a database in" & vbCrLf & txPath1.Text & vbCrLf & _
                      "Replace it with a new, empty one?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation) <> MsgBoxResult.Yes Then Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        btnCreate.Enabled = False
        Try
            xShow("Creating folders...")
            ' Documents go beside the data folder (D_PATH7), as Login1 derives them when D_PATH7 is blank.
            Dim sPath7 As String = Path.Combine(Path.GetDirectoryName(txPath1.Text), "DOCS")
            ' Each folder is made as typed (PCFCNF checks it so) and with the "\" the program appends
            ' (Login1 checks mPath1, mPath2, mPath3 and mPath8 so); the programs folder only as typed.
            For Each mFolder As String In New String() {txPath1.Text, txPath2.Text, txPath3.Text, txPath8.Text, sPath7}
                Directory.CreateDirectory(mFolder)
                Directory.CreateDirectory(mFolder & "\")
            Next
            Directory.CreateDirectory(txPath9.Text)
            mPath1 = txPath1.Text & "\"
            mPath2 = txPath2.Text & "\"
            mPath3 = txPath3.Text & "\"
            mPath7 = sPath7 & "\"
            mPath8 = txPath8.Text & "\"
            mPath9 = txPath9.Text & "\"
            xSetPath()
            xShow("Creating tables...")
            xCreateAllTables()
            xShow("Company and operator...")
            xAddCompany()
            xAddOperator()
            xShow("Saving the folders...")
            xSaveLocations(sPath7)
            xLoadCompanyData()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            btnCreate.Enabled = True
            lStatus.Text = ""
            MsgBox("The database could not be created." & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        MsgBox("Database created in" & vbCrLf & txPath1.Text & vbCrLf & vbCrLf & _
               "Operator " & Trim(sOper.Text) & " can now log in.", MsgBoxStyle.Information)
        mCreated = True
        mStatus = "OK"
        Me.Dispose()
    End Sub

    ' Closing the window without creating counts as Cancel.
    Private Sub PCFSYS_Registo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not mCreated Then mStatus = "SAIR"
    End Sub

    ''' <summary>
    ''' Folders, operator code and company name must be given, the folders as full paths that fit the
    ''' 60 characters of PCFENG's D_PATH fields, and the password typed twice the same.
    ''' </summary>
    Private Function xValidate() As Boolean
        Dim mFolders() As TextBox = {txPath1, txPath2, txPath3, txPath8, txPath9}
        Dim mNames() As Label = {lPath1, lPath2, lPath3, lPath8, lPath9}
        For i As Integer = 0 To mFolders.Length - 1
            Dim t As TextBox = mFolders(i)
            t.Text = Trim(t.Text)
            ' A final separator would double the "\" appended later.
            If t.Text.Length > 1 Then t.Text = t.Text.TrimEnd("/"c, "\"c)
            If t.Text = "" Then
                Return xRefuse("The " & mNames(i).Text & " folder must be given.", t)
            ElseIf Not Path.IsPathRooted(t.Text) Then
                Return xRefuse("The " & mNames(i).Text & " folder must be a full path, e.g. /srv/eltevan/DATA.", t)
            ElseIf t.Text.Length > 60 Then
                Return xRefuse("The " & mNames(i).Text & " folder has more than 60 characters.", t)
            End If
        Next
        If Trim(sOper.Text) = "" Then Return xRefuse("The operator code must be given.", sOper)
        If sPass.Text <> sPass2.Text Then Return xRefuse("The two passwords are not the same.", sPass2)
        If Trim(sCompany.Text) = "" Then Return xRefuse("The company name must be given.", sCompany)
        Return True
    End Function

    Private Function xRefuse(ByVal mText As String, ByVal mControl As Control) As Boolean
        MsgBox(mText, MsgBoxStyle.Exclamation)
        mControl.Focus()
        Return False
    End Function

    Private Sub xShow(ByVal mText As String)
        lStatus.Text = mText
        lStatus.Refresh()
    End Sub

    ''' <summary>
    ''' The one record of PCFCNF and of PCFCNF2 (xLoadCompanyData ends the program when PCFCNF is
    ''' empty). Number counters are seeded as the code expects them: three letters and five digits
    ''' (CInt(Mid(x, 4, 5)) fails on a blank one), the operator counter as four digits. R_TEMPNUM and
    ''' the closing dates are left blank: the code seeds them on first use.
    ''' </summary>
    Private Sub xAddCompany()
        XUSE(fPCFCNF, "RW")
        sx_AppendBlank()
        sx_PutString("R_COMPANY1", Trim(sCompany.Text))
        sx_PutString("R_ADDR_1", Trim(sAddr1.Text))
        sx_PutString("R_ADDR_2", Trim(sAddr2.Text))
        sx_PutString("R_ADDR_3", Trim(sAddr3.Text))
        sx_PutString("R_COUNTRY", Trim(sCountry.Text))
        sx_PutString("R_CONTRIB", Trim(sContrib.Text))
        sx_PutInteger("R_PRODLEN", 8)
        sx_PutInteger("R_CLASS", 2)
        sx_PutString("R_DEC", "2")
        sx_PutString("R_RCB_TP", "N")
        sx_PutString("R_WARNING", "S")
        sx_PutString("R_RECNUM", "REC00000")
        sx_PutString("R_PAGNUM", "PAG00000")
        sx_PutString("R_LETNUM", "LET00000")
        sx_PutString("R_ACTIVNUM", "ACT00000")
        sx_PutString("R_OPER_ID", "0001")
        sx_Commit()
        sx_Close()
        XUSE(fPCFCNF2, "RW")
        sx_AppendBlank()
        sx_PutString("R_ACTNUM", "ACT00000")
        sx_Commit()
        sx_Close()
    End Sub

    ''' <summary>
    ''' The first operator, with every right, as Login1 reads him: code padded to 4, O_OPER_ID 0001,
    ''' O_PASS as xPass leaves it in w_password, O_MASTER "XX" and O_OPER_LIM "N". His profile in
    ''' PCFOPP starts him in the documents list (PCF180).
    ''' </summary>
    Private Sub xAddOperator()
        Dim mCode As String = Mid(Trim(sOper.Text) & Space(4), 1, 4)
        w_password = ""
        xPass(Mid(Trim(sPass.Text) & Space(8), 1, 8))
        XUSE(fPCFOPE, "RW")
        sx_AppendBlank()
        sx_PutString("O_OPER", mCode)
        sx_PutString("O_OPER_ID", "0001")
        sx_PutString("O_NAME", Trim(sOperName.Text))
        sx_PutString("O_PASS", w_password)
        ' His password is also his key for what needs a supervisor (PCFSYS_Pede_Password).
        sx_PutString("O_PASS_ENC", w_password)
        sx_PutString("O_MASTER", "XX")
        sx_PutString("O_OPER_LIM", "N")
        sx_PutDateString("O_INICIO", Today.ToShortDateString)
        For Each mField As String In New String() {"AUTH_OPE", "AUTH_COB", "AUTH_PAG", "AUTH_REN", "AUTH_CRE", "AUTH_CLI", _
                "AUTH_FOR", "AUTH_PRO", "AUTH_ENC", "AUTH_BOB", "PCF0O4", "PCF061", "PCF062", "PCF064", "PCF067", _
                "PCF0M1", "PCF0M2", "PCF0M4", "PCF0M6"}
            sx_PutString("O_" & mField, "S")
        Next
        ' Module access: "RW" read and write, "RO" read only, "AD" denied (PCFOPE_new).
        For Each mNum As String In New String() {"01", "02", "03", "04", "05", "07", "09", "15", "20", "21", "23", "27", "28"}
            sx_PutString("O_AUTH" & mNum, "RW")
        Next
        sx_Commit()
        sx_Close()
        XUSE(fPCFOPP, "RW")
        sx_AppendBlank()
        sx_PutString("O_OPER", mCode)
        sx_PutString("O_NAME", Trim(sOperName.Text))
        sx_PutString("O_PCF01", "PCF180")
        sx_Commit()
        sx_Close()
    End Sub

    ''' <summary>
    ''' Writes the folders to the start-up table PCFENG (fPCFDIR, one record), opened as PCFCNF does.
    ''' D_PATH4 to D_PATH6 are left as they are.
    ''' </summary>
    Private Sub xSaveLocations(ByVal sPath7 As String)
        If Trim(fPCFDIR & "") = "" Then fPCFDIR = mTempFolder & "PCFENG"
        If Not File.Exists(fPCFDIR & ".DBF") And Not File.Exists(fPCFDIR & ".dbf") Then xCreatePCFENG()
        rc = sx_Use(fPCFDIR, "PCFENG", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        If sx_RecCount() = 0 Then sx_AppendBlank()
        sx_PutString("D_PATH1", txPath1.Text)
        sx_PutString("D_PATH2", txPath2.Text)
        sx_PutString("D_PATH3", txPath3.Text)
        sx_PutString("D_PATH7", sPath7)
        sx_PutString("D_PATH8", txPath8.Text)
        sx_PutString("D_PATH9", txPath9.Text)
        sx_Commit()
        sx_Close()
    End Sub

End Class
