' Loads one record of fPCFECL, at the position in mPointer1, into the form's shared fields, then
' reads the client's class and credit limits from fPCFCLI. It also suggests the next line number
' from that record's items in fPCFICL. Each database pass opens a file with XUSE, positions with
' seek or go, reads fields and calls sx_Close before the next file is opened. The load handler
' also fills the fixed pick lists, defines the DT1 and DT2 columns and leaves the line-entry
' controls disabled. xShowProducts fills DT1 from fPCFPRO by a prefix match on sProduct.Text and
' binds it to Grid1. Both exit handlers clear mFilter before disposing the form.
Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the E_ENCNUM field of the record read at load.
    ''' </summary>
    Dim mENCNUM As String

    Private Sub PCFL24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()

        ' Every sx_GetString or sx_GetDouble call up to sx_Close reads from the record that sx_Go
        ' positions on.
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        mNumber = sx_GetString("E_NUMBER")
        mCliCode = sx_GetString("E_CLIENT")
        mEncDt = xx_GetDateString("E_DATE")
        'calculo do mEnDateCCur 
        Dim mEnDateCCur As Object = sx_GetInteger("E_PRAZO")
        mPrevDt = xx_GetDateString("E_PREVISTA")
        Dim mControl As String = sx_GetString("E_CONTROL")
        mVend = sx_GetString("E_VEND")
        Dim mAutoriza As String = sx_GetString("E_AUTORIZA")
        mStatus = sx_GetString("E_STATUS")
        mMoeda = sx_GetString("E_MOEDA")
        mCambio = sx_GetDouble("E_CAMBIO")
        Dim mTaxa As String = sx_GetString("E_TAXA")
        mRound = sx_GetInteger("E_ROUND")
        mENCNUM = sx_GetString("E_ENCNUM")
        mLocalX = sx_GetString("E_LOCAL")
        sx_Close()
        XUSE(fPCFCLI, "SHARE")
        ' The client is found by seeking mCliCode on tag PCFCLI1.
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        ' A zero from sx_Eof means the seek found a record. When the client is missing, the class
        ' becomes two spaces and both limits become zero.
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
        Else
            mCliClass = Space(2)
            mPlafond = 0
            mPlafInt = 0
        End If
        sx_Close()
        sPrevista.Text = mPrevDt

        ' The first entry of each pick list is three spaces, so the field can start blank. With
        ' MaxVisible at 5, all five unit rows show without scrolling.
        Dim mDim(4) As String
        sUn.AllHeaderCaptions = "Units"
        sUn.MaxVisible = 5 ' number of lines to be shown
        mDim(0) = "   "
        mDim(1) = "Mts"
        mDim(2) = "Km "
        mDim(3) = "Lts"
        mDim(4) = "Hr "

        For i As Integer = 0 To 4
            sUn.AddRow()
            sUn.set_ItemText(i, 0, mDim(i))
        Next

        sUn.EditText = mDim(0)


        Dim mDim1(3) As String
        sPack.AllHeaderCaptions = "Packaging"
        sPack.MaxVisible = 4 ' number of lines to be shown
        mDim1(0) = "   "
        mDim1(1) = "BOB"
        mDim1(2) = "PEC"
        mDim1(3) = "ROL"

        For i As Integer = 0 To 3
            sPack.AddRow()
            sPack.set_ItemText(i, 0, mDim1(i))
        Next

        ' mDim(0) and mDim1(0) both hold three spaces, so the packaging field starts blank.
        sPack.EditText = mDim(0)

        ' The array has eleven slots, but the loop below adds only indexes 0 to 9, so ten rows are
        ' listed.
        Dim mDim3(10) As String
        sCorte.AllHeaderCaptions = "Corte de"
        sCorte.MaxVisible = 4 ' number of lines to be shown
        mDim3(0) = "   "
        mDim3(1) = "B16"
        mDim3(2) = "B14"
        mDim3(3) = "B13"
        mDim3(4) = "B12"
        mDim3(5) = "B10"
        mDim3(6) = "B08"
        mDim3(7) = "B06"
        mDim3(8) = "PEC"
        mDim3(9) = "ROL"

        For i As Integer = 0 To 9
            sCorte.AddRow()
            sCorte.set_ItemText(i, 0, mDim3(i))
        Next

        sCorte.EditText = mDim3(0)

        Dim mDim2(3) As String
        sTaxaIva.AllHeaderCaptions = "VAT Rates"
        sTaxaIva.MaxVisible = 4 ' number of lines to be shown
        '13 / 23
        If mUserCountry = "POR" Then
            ' mEncDt must parse with DateValue. Dates from mIva6Changed up to, but not including,
            ' mIva7Changed list 21 as the top rate; other dates list 23.
            If DateValue(mEncDt) >= mIva6Changed And DateValue(mEncDt) < mIva7Changed Then
                mDim2(0) = 0
                mDim2(1) = 6
                mDim2(2) = 13
                mDim2(3) = 21
            Else
                mDim2(0) = 0
                mDim2(1) = 6
                mDim2(2) = 13
                mDim2(3) = 23
            End If
            sTaxaIva.EditText = mDim2(3)
        ElseIf mUserCountry = "SPA" Then
            mDim2(0) = 0
            mDim2(1) = 7
            mDim2(2) = 16
            mDim2(3) = 20
            sTaxaIva.EditText = mDim2(2)
        ElseIf mUserCountry = "MAD" Then
            mDim2(0) = 0
            mDim2(1) = 5
            mDim2(2) = 13
            mDim2(3) = 0
            sTaxaIva.EditText = mDim2(2)
        Else
            mDim2(0) = 0
            mDim2(1) = 0
            mDim2(2) = 0
            mDim2(3) = 0
            sTaxaIva.EditText = mDim2(0)
        End If

        For i As Integer = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.set_ItemText(i, 0, mDim2(i))
        Next


        '----------------------------------------------------------------------
        ' obter ultima linha e atribuir a proxima de forma a poder sugerir
        '----------------------------------------------------------------------
        mLinha = Space(3)
        ' The loop walks every item of this number in PCFICLA order and keeps the last I_LINHA
        ' that is neither blank nor "999".
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICLA"))
        sx_Seek(mNumber)
        Do While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                mLinha = sx_GetString("I_LINHA")
            End If
            sx_Skip(1)
        Loop

        sx_Close()

        ' With no items, the suggestion is "002". Otherwise it is the last line plus 2,
        ' zero-padded: "007" gives 7+1002=1009, and Mid from position 2 for 3 characters gives
        ' "009". A last line of "998" gives 2000, which becomes "000".
        If mLinha = Space(3) Then
            mLinha = "002"
        Else
            mLinha = Mid(CStr(CInt(mLinha) + 1002), 2, 3)
        End If

        sLinha.Text = mLinha
        '----------------------------------------------------------------------

        Dim Col As DataColumn
        ' The grid settings below refer to these column names, so a renamed column must be renamed
        ' there too.
        Col = New DataColumn("Product", GetType(String))
        Col.MaxLength = 16
        DT1.Columns.Add(Col)

        Col = New DataColumn("Name", GetType(String))
        Col.MaxLength = 35
        DT1.Columns.Add(Col)

        ' xShowProducts fills Stock with P_STK_INI plus P_STK_QUA.
        Col = New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(Col)

        Col = New DataColumn("Price1", GetType(Double))
        DT1.Columns.Add(Col)

        Col = New DataColumn("Price2", GetType(Double))
        DT1.Columns.Add(Col)

        Col = New DataColumn("Price3", GetType(Double))
        DT1.Columns.Add(Col)

        Col = New DataColumn("Price4", GetType(Double))
        DT1.Columns.Add(Col)

        Col = New DataColumn("Price5", GetType(Double))
        DT1.Columns.Add(Col)

        Col = New DataColumn("Price6", GetType(Double))
        DT1.Columns.Add(Col)

        ' Recno holds the fPCFPRO record number of each row. It is hidden in the grid.
        Col = New DataColumn("Recno", GetType(Int32))
        DT1.Columns.Add(Col)

        Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price3").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price4").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price5").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Price6").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Hidden = True

        ' mDec also sets the decimal digits of sUnit and sCusto at the end of this method. A value
        ' of 5 gives five decimals; any other value gives two.
        If mDec = 5 Then
            Grid1.DisplayLayout.Bands(0).Columns("Price1").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price2").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price3").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price4").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price5").Format = "##,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Price6").Format = "##,##0.00000"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Price1").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price2").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price3").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price4").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price5").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Price6").Format = "###,##0.00"
        End If

        ' DT2 gets untyped columns, and this code adds no rows to it.
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Matricula")
        DT2.Columns.Add("Local")
        DT2.Columns.Add("Inicial")
        DT2.Columns.Add("Cuts")
        DT2.Columns.Add("Actual")
        DT2.Columns.Add("Date")
        DT2.Columns.Add("Supplier")
        DT2.Columns.Add("Pas")
        DT2.Columns.Add("Typ")
        DT2.Columns.Add("Recno")

        mProdButton = "off"
        Me.Focus()
        sProduct.Focus()

        ' Only the product field is left enabled for input at load.
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sPack.Enabled = False
        sCorte.Enabled = False
        sUnit.Enabled = False
        sCusto.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False
        sPrevista.Enabled = False
        sNotes.Enabled = False
        sLinha.Enabled = False
        ' A blank mBobId hides NicePanel3 and makes NicePanel2 and Grid1 taller to fill the space.
        If Trim(mBobId) = "" Then  ' Bobines
            NicePanel2.Height = 688
            Grid1.Height = 648
            NicePanel3.Hide()
        End If

        mDesct1 = 0
        mDesct2 = 0
        mDesct3 = 0
        mDesct4 = 0

        mIvaTp = "+"

        ' sKm starts checked only when the trimmed mContrib is exactly "500000000".
        If Trim(mContrib) = "500000000" Then
            sKm.Checked = True
        End If

        ' Regional detection is turned off, so the controls use mDecSym and mDecSep. The temporary
        ' "~" grouping symbol is replaced by mDecSep two lines later.
        sUnit.NumberDetectRegionalOptions = False
        sUnit.NumberDigitGroupingSymbol = "~"
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec


    End Sub

    Private Sub cmdReturn_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'here closes form throw ESCape
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Has no return type or return value. It reports its results only through DT1 and Grid1.
    ''' </summary>
    Public Function xShowProducts()
        Dim mFind As Object
        Dim mLen As Object
        Dim mCode As String
        Dim mName As String
        Dim mPrice As Object

        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")
        ' Any other mFilter value keeps the file's current order.
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        ' Seeks on the trimmed text and keeps its length for prefix comparison. For example, "AB"
        ' gives mLen 2, so P_PRODUCT "ABC123" yields "AB" and matches. Empty text gives mLen 0 and
        ' an empty mFind, so every record from the seek position to the end of the file is listed.
        sx_Seek(Trim(sProduct.Text))
        mLen = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case "Fam"
                mFind = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case "Gen"
                mFind = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case "Nom"
                mFind = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select

        ' Because the file is read in index order, matching keys are contiguous, and the first
        ' record that does not match ends the scan.
        Do While (mFind = Trim(sProduct.Text) And Not sx_Eof())
            Dim mLinha As DataRow = DT1.NewRow
            mCode = sx_GetString("P_PRODUCT")
            mName = sx_GetString("P_NAME")
            mPrice = sx_GetDouble("P_VEN1E")
            mLinha("Product") = sx_GetString("P_PRODUCT")
            mLinha("Name") = sx_GetString("P_NAME")
            mLinha("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            mLinha("Price1") = sx_GetDouble("P_VEN1E")
            mLinha("Price2") = sx_GetDouble("P_VEN2E")
            mLinha("Price3") = sx_GetDouble("P_VEN3E")
            mLinha("Price4") = sx_GetDouble("P_VEN4E")
            mLinha("Price5") = sx_GetDouble("P_VEN5E")
            mLinha("Price6") = sx_GetDouble("P_VEN6E")
            ' sx_RecNo is read before sx_Skip, so Recno belongs to this row's record.
            mLinha("Recno") = sx_RecNo()
            DT1.Rows.Add(mLinha)
            sx_Skip(1)
            ' At end of file, mFind is not reread and the loop stops on its sx_Eof test.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mFind = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                    Case "Gen"
                        mFind = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                    Case "Nom"
                        mFind = Mid(sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If
        Loop

        sx_Close()

        ' After binding, the first row, if any, is made active and selected so keyboard navigation
        ' starts at the top.
        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Calls xCalcEncCli for the current number before resetting mAlreadyAsked and mFilter and
        ' disposing the form.
        xCalcEncCli(mNumber)
        mAlreadyAsked = False
        mFilter = ""
        Me.Dispose()
    End Sub
End Class
