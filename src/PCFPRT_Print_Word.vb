' Builds a Word letter for one quotation or order, starting from settings stored per operator. On
' load it reads the operator's table format, header and footer text paths and template, fills
' defaults for blank values and lists 42 table formats. Either button calls xSetupDocument, which
' checks that the three files exist, can write the current choices back to the operator record,
' and gathers the client, document and salesperson data into an address block and a heading. It
' then reads both text files, recreates the temp table with xCriaTempFile and fills it with priced
' lines through xExtraiDados, and xWordDocument reads that table back into Word; these three must
' run in that order. Shared values such as mFunction, mNumber, w_file, mStdText1/2 and mTotLiq
' carry data between the steps.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.Misc
Imports System.IO
Imports System.Text.Encoding
Partial Public Class PCFPRT_Print_Word

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Base path of the temp table, without extension. xSetupDocument sets it; xExtraiDados and
    ''' xWordDocument then open it by this name.
    ''' </summary>
    Private w_file As String

    ''' <summary>
    ''' Copies of the options as loaded. xSetupDocument later replaces mStdText1 and mStdText2 with
    ''' the contents of the header and footer files, and xWordDocument types those contents into the
    ''' letter.
    ''' </summary>
    Dim mStdTemplate As String
    Dim mStdText1 As String
    Dim mStdText2 As String
    Dim mStdTableFmt As String

    ''' <summary>
    ''' Fills the form from the operator's record, found by mOper, so the user starts from the last
    ''' saved choices.
    ''' </summary>
    Private Sub PCFPRT_Print_Word_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GET FORMAT AND OPTIONS
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Seek(mOper)
        If sx_Found() Then
            ' Only "ECL" reads the ECL fields; any other function value reads the ORC fields.
            If (mFunction = "ECL") Then
                sFormat.EditText = sx_GetString("O_ECL_FMT")
                sHeader.Text = sx_GetString("O_ECL_TX1")
                sBottom.Text = sx_GetString("O_ECL_TX2")
                sTemplate.Text = sx_GetString("O_ECL_TPL")

            Else
                sFormat.EditText = sx_GetString("O_ORC_FMT")
                sHeader.Text = sx_GetString("O_ORC_TX1")
                sBottom.Text = sx_GetString("O_ORC_TX2")
                sTemplate.Text = sx_GetString("O_ORC_TPL")

            End If
            ' The table is closed on both branches, before going on and before leaving.
            sx_Close()
        Else
            sx_Close()
            MsgBox("Operator Code is invalid " & mOper, MsgBoxStyle.Critical)
            ' With an unknown operator, the form is disposed and the method returns before the
            ' defaults or the format list are set.
            Me.Dispose()
            Return
        End If

        If Trim(sFormat.Text) = "" Then
            sFormat.Text = "Classic4"
        End If
        ' The header and footer defaults are applied separately, so each stored value is kept.
        If Trim(sHeader.Text) = "" Then
            sHeader.Text = "E:\pcf32\Orc1C.txt"
        End If
        If Trim(sBottom.Text) = "" Then
            sBottom.Text = "E:\pcf32\Orc1R.txt"
        End If
        If Trim(sTemplate.Text) = "" Then
            sTemplate.Text = "E:\pcf32\Laser1.dot"
        End If
        ' Snapshot of the values after defaults; the text fields are overwritten later with file
        ' contents.
        mStdTableFmt = sFormat.Text
        mStdText1 = sHeader.Text
        mStdText2 = sBottom.Text
        mStdTemplate = sTemplate.Text


        ' The order of these entries matters: xSetupDocument passes the row index of the chosen
        ' entry on to xWordDocument.
        sFormat.AllHeaderCaptions = "Format"
        Dim x_Formats(43) As String
        x_Formats(0) = "Simple 1"
        x_Formats(1) = "Simple 2"
        x_Formats(2) = "Simple 3"
        x_Formats(3) = "Classic 1"
        x_Formats(4) = "Classic 2"
        x_Formats(5) = "Classic 3"
        x_Formats(6) = "Classic 4"
        x_Formats(7) = "Colorful 1"
        x_Formats(8) = "Colorful 2"
        x_Formats(9) = "Colorful 3"
        x_Formats(10) = "Columns 1"
        x_Formats(11) = "Columns 2"
        x_Formats(12) = "Columns 3"
        x_Formats(13) = "Columns 4"
        x_Formats(14) = "Columns 5"
        x_Formats(15) = "Grid 1"
        x_Formats(16) = "Grid 2"
        x_Formats(17) = "Grid 3"
        x_Formats(18) = "Grid 4"
        x_Formats(19) = "Grid 5"
        x_Formats(20) = "Grid 6 "
        x_Formats(21) = "Grid 7"
        x_Formats(22) = "Grid 8"
        x_Formats(23) = "List 1"
        x_Formats(24) = "List 2"
        x_Formats(25) = "List 3"
        x_Formats(26) = "List 4"
        x_Formats(27) = "List 5"
        x_Formats(28) = "List 6"
        x_Formats(29) = "List 7"
        x_Formats(30) = "List 8"
        x_Formats(31) = "3DEffects 1"
        x_Formats(32) = "3DEffects 2"
        x_Formats(33) = "3DEffects 3"
        x_Formats(34) = "Contemporary"
        x_Formats(35) = "Elegant"
        x_Formats(36) = "Professional"
        x_Formats(37) = "Subtle 1"
        x_Formats(38) = "Subtle 2"
        x_Formats(39) = "Web 1"
        x_Formats(40) = "Web 2"
        x_Formats(41) = "Web 3"

        ' Each AddRow appends a row, and row z is written into column 0, so row numbers match the
        ' array only while the list starts empty.
        For i As Integer = 0 To 41
            Dim z = i
            sFormat.AddRow()
            sFormat.ItemText(z, 0) = x_Formats(z)
        Next

        ' Saving the options back to the operator is off by default, and auto-save of the document
        ' is on.
        sMemoriza.Checked = False

        sAutoSave.Checked = True

    End Sub

    ''' <summary>
    ''' Both buttons share one routine. Only the exact string "Print" prints, so "No Print" leaves
    ''' the document open in Word.
    ''' </summary>
    Private Sub btnWord_Click(sender As Object, e As System.EventArgs) Handles btnWord.Click
        xSetupDocument("No Print")

    End Sub

    Private Sub btnPrint_Click(sender As Object, e As System.EventArgs) Handles btnPrint.Click
        xSetupDocument("Print")

    End Sub

    ''' <summary>
    ''' Runs the whole build. Each early Exit Function leaves the form open so the user can correct
    ''' a path; only a complete run reaches the Dispose at the end.
    ''' </summary>
    Function xSetupDocument(mPrintInd)

        ' The trimmed edit text is what gets saved as the stored format.
        Dim mFormato = Trim(sFormat.EditText)
        Dim i As Object
        Dim mStd1 As String = Trim(sHeader.Text)
        Dim mStd2 As String = Trim(sBottom.Text)
        Dim mStdPa = Trim(sTemplate.Text)
        ' The first missing file shows its path and stops the run before any table is written or
        ' Word is started.
        If Not System.IO.File.Exists(mStd1) Then
            MsgBox("File " & mStd1 & " does not exist", MsgBoxStyle.Critical)
            Exit Function
        End If
        If Not System.IO.File.Exists(mStd2) Then
            MsgBox("File " & mStd2 & " does not exist", MsgBoxStyle.Critical)
            Exit Function
        End If
        If Not System.IO.File.Exists(mStdPa) Then
            MsgBox("File " & mStdPa & " does not exist", MsgBoxStyle.Critical)
            Exit Function
        End If
        '
        ' UPDATE OPTIONS
        If sMemoriza.Checked Then
            ' Opened exclusively because the record is written here. The values saved are the
            ' trimmed ones from the form.
            XUSE(fPCFOPE, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFOPE"))
            sx_Seek(mOper)
            If sx_Found() Then
                ' Here the test is on "ORC", so any other function value writes the ECL fields.
                If (mFunction = "ORC") Then
                    sx_PutString("O_ORC_FMT", mFormato)
                    sx_PutString("O_ORC_TX1", mStd1)
                    sx_PutString("O_ORC_TX2", mStd2)
                    sx_PutString("O_ORC_TPL", mStdPa)
                Else
                    sx_PutString("O_ECL_FMT", mFormato)
                    sx_PutString("O_ECL_TX1", mStd1)
                    sx_PutString("O_ECL_TX2", mStd2)
                    sx_PutString("O_ECL_TPL", mStdPa)
                End If

                ' The commit comes before the close so that the four fields are stored.
                sx_Commit()
                sx_Close()
                MsgBox("Operator Profile has been updated.", MsgBoxStyle.Information)
            Else
                MsgBox("Operator not found!?", MsgBoxStyle.Critical)
                sx_Close()
            End If
        End If
        ' GET INFO

        i = sFormat.FindItem(0, 0, sFormat.EditText)

        Dim mSin As String
        Dim mNome As String = ""
        Dim mAddr1 As String = ""
        Dim mAddr2 As String = ""
        Dim mCity As String = ""
        Dim mPostal As String = ""
        Dim mPart As String = ""
        Dim mTitle As String = ""
        Dim mFax As String = ""
        Dim mAtPTP As String
        Dim mOfr As String
        Dim mQuant As Double
        Dim mUnit As Double
        Dim mValor As Double
        Dim mValiva As Double
        Dim mName As String
        Dim mKm As String
        Dim mGross2 As Double
        Dim mContact As Object
        Dim mNumRef As Object
        Dim mNotes As String
        Dim mData As Object
        Dim mAEst As String
        Dim mFormat As String
        Dim mLines As Object
        Dim mViat As String
        Dim mCountry As Object

        ' Client fields are read only when the seek does not leave the table at its end; otherwise
        ' the strings stay empty. mVend from the client is then replaced by the document's own
        ' salesperson.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If Not sx_Eof() Then
            mNome = Trim(sx_GetString("C_NAME"))
            mSin = Trim(sx_GetString("C_SIN"))
            mAddr1 = Trim(sx_GetString("C_ADDR_1"))
            mAddr2 = Trim(sx_GetString("C_ADDR_2"))
            mCity = Trim(sx_GetString("C_CITY"))
            mPostal = Trim(sx_GetString("C_POSTAL"))
            mPart = Trim(sx_GetString("C_PTL_NM"))
            mTitle = Trim(sx_GetString("C_TITLE"))
            mFax = Trim(sx_GetString("C_PHONE2"))
            mCountry = Trim(sx_GetString("C_COUNTRY"))
            mVend = Trim(sx_GetString("C_VEND"))
        End If
        sx_Close()
        ' The document header comes from the quotation table for "ORC" and from the order table
        ' otherwise. A missing document closes the table and stops the run.
        If mFunction = "ORC" Then
            XUSE(fPCFORC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFORC1"))
            sx_Seek(mNumber)
            If Not sx_Eof() Then
                mContact = Trim(sx_GetString("K_CONTACT"))
                mVend = Trim(sx_GetString("K_VEND"))
                mData = xx_GetDateString("K_ORC_DT")
            Else
                sx_Close()
                MsgBox("Can't find Quotation!", MsgBoxStyle.Critical)
                Exit Function
            End If
        Else
            XUSE(fPCFECL, "SHARE")
            sx_SetOrder(sx_TagArea("PCFECL1"))
            sx_Seek(mNumber)
            If Not sx_Eof() Then
                mContact = Trim(sx_GetString("E_CONTACT"))
                mVend = Trim(sx_GetString("E_VEND"))
                mData = xx_GetDateString("E_DATE")
            Else
                sx_Close()
                MsgBox("Can't find Order!", MsgBoxStyle.Critical)
                Exit Function
            End If
        End If

        sx_Close()

        ' The salesperson name is typed as the last line of the letter.
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_Seek(mVend)
        If Not sx_Eof() Then
            mAtPTP = Trim(sx_GetString("A_NAME"))
        End If
        sx_Close()
        '
        Dim sMyName = ""
        '
        If Len(Trim(mNome)) <> 0 Then
            sMyName = mNome
        End If
        If Len(Trim(mContact)) <> 0 Then
            sMyName = sMyName & Chr(13) & Chr(10) & mContact
        End If
        If Len(Trim(mAddr1)) <> 0 Then
            sMyName = sMyName & Chr(13) & Chr(10) & mAddr1
        End If
        If Len(Trim(mAddr2)) <> 0 Then
            sMyName = sMyName & Chr(13) & Chr(10) & mAddr2
        End If
        If Len(Trim(mCity)) <> 0 Then
            If Trim(mCity) <> Trim(mPart) Then
                sMyName = sMyName & Chr(13) & Chr(10) & mCity
            End If
        End If
        If Len(Trim(mPostal)) <> 0 And Len(Trim(mPart)) <> 0 Then
            sMyName = sMyName & Chr(13) & Chr(10) & Trim(mPostal) & " " & Trim(mPart)
        End If
        If Len(Trim(mPostal)) = 0 And Len(Trim(mPart)) <> 0 Then
            sMyName = sMyName & Chr(13) & Chr(10) & mPart
        End If
        ' Any value other than exactly "UK", a blank one included, adds a line.
        If mCountry <> "UK" Then
            sMyName = sMyName & Chr(13) & Chr(10) & mCountry
        End If
        Dim mQtyGross As Double = 0
        ' Counts the document's lines. The loop depends on the index keeping one document's lines
        ' together after the seek, and it stops at the first key that differs or at the end of the
        ' table.
        If mFunction = "ORC" Then
            XUSE(fPCFITE, "SHARE")
            sx_SetOrder(sx_TagArea("PCFITE1"))
            sx_Seek(mNumber)
            Do While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()
                mQtyGross += 1
                sx_Skip(1)
            Loop
        Else
            XUSE(fPCFICL, "SHARE")
            sx_SetOrder(sx_TagArea("PCFICL5"))
            sx_Seek(mNumber)
            Do While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
                mQtyGross += 1
                sx_Skip(1)
            Loop
        End If
        sx_Close()
        '
        Dim mCabec As String
        If mFunction = "ECL" Then
            mCabec = "Order Nr.: " & mNumber
        Else
            mCabec = "Quotation Nr.: " & mNumber
        End If
        sx_SetCentury(-1)
        ' mData changes from the stored date to the printed label text.
        mData = "Date: " & FormatDateTime(mData, DateFormat.ShortDate)
        mOfr = "Reference: " & mNumRef
        mFax = "Fax: " & mFax
        '
        ' GET TEXTS
        mStdText1 = ""
        ' Reads UTF-8 without byte-order-mark detection. ReadLine drops each line ending and CRLF
        ' is added back, so the text ends with a line break and LF-only files come out as CRLF.
        Dim objReader1 As New System.IO.StreamReader(mStd1, System.Text.Encoding.UTF8, False, 512)
        Dim strTexto1 As String = objReader1.ReadLine()

        Do While Not strTexto1 Is Nothing
            mStdText1 = mStdText1 & strTexto1 & Chr(13) & Chr(10)
            strTexto1 = objReader1.ReadLine()
        Loop
        objReader1.Close()
        '
        mStdText2 = ""
        ' Same reading as for the header, here for the footer file.
        Dim objReader2 As New System.IO.StreamReader(mStd2, System.Text.Encoding.UTF8, False, 512)
        Dim strTexto2 As String = objReader2.ReadLine()

        Do While Not strTexto2 Is Nothing
            mStdText2 = mStdText2 & strTexto2 & Chr(13) & Chr(10)
            strTexto2 = objReader2.ReadLine()
        Loop
        objReader2.Close()
        ' The same name is reused on every run; xCriaTempFile deletes and recreates the table, so
        ' it holds only this document's lines.
        w_file = mTempFolder & "T0000WRD"
        xCriaTempFile(w_file)
        xExtraiDados(mFunction)
        xWordDocument(mPrintInd, mStdPa, i, sMyName, mCabec, mData, mAtPTP)
        ' The form closes once Word has been handed the document, whether it was printed or shown.
        Me.Dispose()

    End Function

    ''' <summary>
    ''' File.Delete raises no error when a file is absent, so a first run also works. The table gets
    ''' six character fields, and amounts are stored already formatted as text.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String) As Object
        IO.File.Delete(w_file & ".DBF")
        IO.File.Delete(w_file & ".CDX")

        Dim nResult As Integer = vbYes

        nResult = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 6)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("QUANT", "C", 12, 0)
        sx_CreateField("UNIT", "C", 12, 0)
        sx_CreateField("VALOR", "C", 12, 0)
        sx_CreateField("OBS", "C", 40, 0)
        sx_CreateExec()
        sx_Close()
    End Function

    ''' <summary>
    ''' Appends one row per document line to the temp table and totals the net values in mTotLiq.
    ''' xCalcItem works through shared fields: it is called with the line's price data, and mLiq and
    ''' mGross are read right after it.
    ''' </summary>
    Function xExtraiDados(mFunction) As Object
        Dim mAux As Object
        Dim mAux2 As Object
        Dim x_UseFile As Object
        Dim x_ItemFile As Object
        ' Opened exclusively because only this routine appends to it. mTotLiq and mTotIva are
        ' reset so that the totals cover this document alone.
        x_UseFile = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        mTotLiq = 0
        mTotIva = 0
        If mFunction = "ORC" Then
            x_ItemFile = XUSE(fPCFITE, "SHARE")
            sx_SetOrder(sx_TagArea("PCFITE1"))
            sx_Seek(mNumber)
            Do While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()
                Dim mKmAux As String
                Dim mUnitFmt As String

                mKmAux = sx_GetString("I_KM")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                mAux = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mRound = sx_GetInteger("I_ROUND")
                mCusto = sx_GetDouble("I_CUSTO")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mAux, mTaxaIva, mMoeda, mCambio)

                Dim mProduto = Trim(sx_GetString("I_PRODUCT"))
                Dim mDesc1 = Trim(sx_GetString("I_DESC_1"))
                Dim mQuantAux = Format(sx_GetDouble("I_QUANT"), "###,##0")
                Dim mObs = Trim(sx_GetString("I_OBS_EXT"))
                ' The net unit price is the net line value divided by quantity. For example, mLiq
                ' 250 and mQuant 10 give 25, shown as "25.00".
                mUnit = mLiq / mQuant

                ' Items marked "K" show the price per thousand units with a "/Km" label, so 0.05
                ' becomes 50 and shows as "50.00/Km". When mDec is 5 the price shows five
                ' decimals.
                If mKmAux = "K" Then
                    mUnit = mUnit * 1000
                    mUnitFmt = "##,##0.00/Km"
                ElseIf mDec = 5 Then
                    mUnitFmt = "##,##0.00000"
                Else
                    mUnitFmt = "#,###,##0.00"
                End If
                Dim mUnitAux = Format(mUnit, mUnitFmt)
                Dim mAuxVal = Format(mLiq, "##,###,##0.00")
                '
                mTotGross = mTotGross + mGross
                mTotLiq = mTotLiq + mLiq
                ' sx_ calls act on the selected work area. The temp table is selected to append
                ' the row, and the item table is selected again before Skip; without that, Skip
                ' would move the temp table instead.
                sx_Select(x_UseFile)

                sx_AppendBlank()
                sx_PutString("PRODUTO", mProduto)
                sx_PutString("NOME", mDesc1)
                sx_PutString("QUANT", mQuantAux)
                sx_PutString("UNIT", mUnitAux)
                sx_PutString("VALOR", mAuxVal)
                sx_PutString("OBS", mObs)
                sx_Commit()

                sx_Select(x_ItemFile)
                sx_Skip(1)

            Loop
        ElseIf mFunction = "ECL" Then
            ' Order lines follow the same steps as quotation lines, with two differences: the
            ' quantity format "###,###" shows no digit for zero, and the note comes from I_OBS.
            Dim x_LineFile = XUSE(fPCFICL, "SHARE")
            sx_SetOrder(sx_TagArea("PCFICL5"))
            sx_Seek(mNumber)
            Do While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
                Dim mUnitFmt As String
                Dim mProduto = Trim(sx_GetString("I_PRODUCT"))
                Dim mKmAux = sx_GetString("I_KM")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                mAux = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mRound = sx_GetInteger("I_ROUND")
                mCusto = sx_GetDouble("I_CUSTO")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mAux, mTaxaIva, mMoeda, mCambio)
                '
                Dim mDesc1 = Trim(sx_GetString("I_DESC_1"))
                Dim mQuantAux = Format(sx_GetDouble("I_QUANT"), "###,###")
                Dim mObs = Trim(sx_GetString("I_OBS"))
                mUnit = mLiq / mQuant

                If mKmAux = "K" Then
                    mUnit = mUnit * 1000
                    mUnitFmt = "##,##0.00/Km"
                ElseIf mDec = 5 Then
                    mUnitFmt = "##,##0.00000"
                Else
                    mUnitFmt = "#,###,##0.00"
                End If

                Dim mUnitAux = Format(mUnit, mUnitFmt)
                Dim mAuxVal = Format(mLiq, "##,###,##0.00")
                mTotGross = mTotGross + mGross
                mTotLiq = mTotLiq + mLiq

                sx_Select(x_UseFile)

                sx_AppendBlank()
                sx_PutString("PRODUTO", mProduto)
                sx_PutString("NOME", mDesc1)
                sx_PutString("QUANT", mQuantAux)
                sx_PutString("UNIT", mUnitAux)
                sx_PutString("VALOR", mAuxVal)
                sx_PutString("OBS", mObs)
                sx_Commit()


                ' The order line table is selected again so that Skip moves to its next line.
                sx_Select(x_LineFile)
                sx_Skip(1)

            Loop
        Else
            ' Any other function value adds no rows, so the letter's table gets only the header
            ' row.
            MsgBox("mFunction field invalid " & mFunction, MsgBoxStyle.Exclamation)
        End If
        ' Closes the temp table and the item table together.
        sx_CloseAll()

    End Function

    ''' <summary>
    ''' The letter in Word (its stand-in, found by name at run time): on the template, the client's
    ''' address block, the document number and date, the header text, a table of the lines gathered
    ''' in the temp table with the table format chosen (its row in the list + 1 is Word's
    ''' WdTableFormat), the total, the footer text and the salesperson. "Print" prints and closes it,
    ''' the Word button shows it; with "Save document automatically" it is saved in the operator's
    ''' folder as ORC/ECL and the number, .docx.
    ''' </summary>
    Function xWordDocument(ByVal mPrintInd, ByVal mStdPa, ByVal mFmt, ByVal sMyName, ByVal mCabec, ByVal mData, ByVal mAtPTP) As Object
        ' All rows are read into memory and the table is closed before Word starts. A non-blank
        ' note is joined to the name after a space, so "Bolt" and "zinc" become "Bolt zinc".
        Dim mRows As New List(Of String())
        sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            mRows.Add(New String() {Trim(sx_GetString("PRODUTO")), Trim(sx_GetString("NOME")) & IIf(Trim(sx_GetString("OBS")) = "", "", " " & Trim(sx_GetString("OBS"))), _
                Trim(sx_GetString("QUANT")), Trim(sx_GetString("UNIT")), Trim(sx_GetString("VALOR"))})
            sx_Skip(1)
        Loop
        sx_Close()
        Dim oWord As Object = New Microsoft.Office.Interop.Word.ApplicationClass
        Dim oDoc As Object = oWord.Documents.Add(mStdPa)
        Dim oSel As Object = oWord.Selection
        oSel.TypeText(sMyName & vbCrLf & vbCrLf & mCabec & vbCrLf & mData & vbCrLf & vbCrLf & mStdText1)
        ' The table is created with Count + 1 rows before the header row is added to the list, so
        ' the extra row is the header. After the Insert, the list length equals the table's row
        ' count.
        Dim oTable As Object = oDoc.Tables.Add(oSel.Range, mRows.Count + 1, 5)
        mRows.Insert(0, New String() {"Product", "Description", "Quantity", "Unit Price", "Value"})
        For r = 0 To mRows.Count - 1
            For c = 0 To 4
                ' Word cell indexes start at 1, hence r + 1 and c + 1.
                oTable.Cell(r + 1, c + 1).Range.Text = mRows(r)(c)
            Next
        Next
        oTable.AutoFormat(mFmt + 1)
        oSel.EndKey(6)      ' wdStory: after the table
        ' The total is the mTotLiq built up in xExtraiDados.
        oSel.TypeText(vbCrLf & "Total: " & Format(mTotLiq, "##,###,##0.00") & vbCrLf & vbCrLf & mStdText2 & vbCrLf & mAtPTP)
        ' Saving happens before printing, so a printed letter is also kept on disk.
        If sAutoSave.Checked Then oDoc.SaveAs(mPath2 & mFunction & Trim(mNumber) & ".docx")
        If mPrintInd = "Print" Then
            oDoc.PrintOut()
            ' Close(False) closes without saving again, and Word is then quit so that no hidden
            ' instance stays open.
            oDoc.Close(False)
            oWord.Quit()
        Else
            oWord.Visible = True
        End If
    End Function

    ''' <summary>
    ''' Closes the form without building anything or saving the options.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Opens PCFWRD as a modal dialog; this form waits until that dialog is closed.
    ''' </summary>
    Private Sub btnTexts_Click(sender As System.Object, e As System.EventArgs) Handles btnTexts.Click
        Dim frm As New PCFWRD()
        frm.ShowDialog()

    End Sub

End Class
