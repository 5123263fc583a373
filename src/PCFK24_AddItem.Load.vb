' Prepares a form for adding an item to an existing quote and fills a product picker grid. On load
' it reads the quote header at mPointer1 and the client's class, fills the unit, packaging and VAT
' dropdowns, builds the DT1 and DT2 table schemas, and disables the entry fields. It then proposes
' the next line number from the quote's existing items. xShowProducts later refills DT1 with
' products whose key, chosen by mFilter, starts with the text typed in sProduct. Both close paths
' clear mFilter before disposing the form.
Imports Apollo.ApolloAPI
Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    Private Sub PCFK24_AddItem_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()

        XUSE(fPCFORC, "SHARE")
        ' Header values come from the record at mPointer1, so that pointer must already hold the
        ' current quote's position when the form loads.
        sx_Go(mPointer1)
        mNumber = sx_GetString("K_ORCAM")
        mCliCode = sx_GetString("K_CLIENT")
        mOrcDt = xx_GetDateString("K_ORC_DT")
        Dim mOrcDias = sx_GetInteger("K_VALID")
        mPrazoEnt = sx_GetDouble("K_PRAZOENT")
        mVend = sx_GetString("K_VEND")
        mStatus = sx_GetString("K_STATUS")
        mMoeda = sx_GetString("K_MOEDA")
        mCambio = sx_GetDouble("K_CAMBIO")
        Dim mTaxa = sx_GetString("K_TAXA")
        mRound = sx_GetInteger("K_ROUND")
        sx_Close()

        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        ' If the client code is not found, the class falls back to two spaces, so later code gets
        ' a fixed-width value instead of whatever the last read left behind.
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
        Else
            mCliClass = Space(2)
        End If
        sx_Close()

        With sUn
            .AllHeaderCaptions = "Units"
            .MaxVisible = 5
            Dim xV(4) As String
            ' Each entry is padded to three characters, and the default is the first one, which is
            ' blank.
            xV(0) = "   " : xV(1) = "Mts" : xV(2) = "Km " : xV(3) = "Lts" : xV(4) = "Hr "
            For x As Integer = 0 To 4
                .AddRow()
                .ItemText(x, 0) = xV(x)
            Next
            .EditText = xV(0)
        End With

        With sPack
            .AllHeaderCaptions = "Packaging"
            .MaxVisible = 4
            Dim xV(3) As String
            xV(0) = "   " : xV(1) = "BOB" : xV(2) = "PEC" : xV(3) = "ROL"
            For x As Integer = 0 To 3
                .AddRow()
                .ItemText(x, 0) = xV(x)
            Next
            .EditText = xV(0)
        End With


        With sTaxaIva
            .AllHeaderCaptions = "VAT Rates"
            .MaxVisible = 4
            Dim xV(3) As String
            If mUserCountry = "POR" Then
                ' For Portugal the top VAT rate depends on the quote date. Dates from mIva6Changed
                ' up to but not including mIva7Changed get 21, and any other date gets 23.
                If DateValue(mOrcDt) >= mIva6Changed And DateValue(mOrcDt) < mIva7Changed Then
                    xV(0) = "0" : xV(1) = "6" : xV(2) = "13" : xV(3) = "21"
                Else
                    xV(0) = "0" : xV(1) = "6" : xV(2) = "13" : xV(3) = "23"
                End If
                .EditText = xV(3)
            ElseIf mUserCountry = "SPA" Then
                xV(0) = "0" : xV(1) = "7" : xV(2) = "16" : xV(3) = "20"
                .EditText = xV(2)
            ElseIf mUserCountry = "MAD" Then
                xV(0) = "0" : xV(1) = "5" : xV(2) = "13" : xV(3) = "0"
                .EditText = xV(2)
            Else
                xV(0) = "0" : xV(1) = "0" : xV(2) = "0" : xV(3) = "0"
                .EditText = xV(0)
            End If
            For x As Integer = 0 To 3
                .AddRow()
                .ItemText(x, 0) = xV(x)
            Next
        End With


        ' These columns match the fields xShowProducts copies into each row, and Product and Name
        ' are capped at 16 and 35 characters.
        Dim Col1 As New DataColumn("Product", GetType(String)) : Col1.MaxLength = 16 : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Name", GetType(String)) : Col1.MaxLength = 35 : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Stock", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Price1", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Price2", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Price3", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Price4", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Price5", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Price6", GetType(Double)) : DT1.Columns.Add(Col1)
        Col1 = New DataColumn("Recno", GetType(Integer)) : DT1.Columns.Add(Col1)

        ' Columns added by name only are typed as String.
        DT2.Columns.Add("Typ")
        DT2.Columns.Add("Matricula")
        DT2.Columns.Add("Date")
        DT2.Columns.Add("Local")
        DT2.Columns.Add("Supplier")
        DT2.Columns.Add("Pas")
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Inicial")
        DT2.Columns.Add("Cuts")
        DT2.Columns.Add("Actual")
        DT2.Columns.Add("Recno")

        ' All item entry fields start disabled, so nothing can be typed until other code enables
        ' them.
        mProdButton = "off"
        lblPack.Visible = False
        sPack.Visible = False
        sKm.Visible = False
        sDesc1.Enabled = False
        sDesc2.Enabled = False
        sDesc3.Enabled = False
        sDesc4.Enabled = False
        sLinha.Enabled = False
        sAlter.Enabled = False
        sQuant.Enabled = False
        sUn.Enabled = False
        sPack.Enabled = False
        sUnit.Enabled = False
        sCusto.Enabled = False
        sPrazoEnt.Enabled = False
        sDesct1.Enabled = False
        sDesct2.Enabled = False
        sDesct3.Enabled = False
        sDesct4.Enabled = False
        sTaxaIva.Enabled = False
        sObsInt.Enabled = False
        sObsExt.Enabled = False
        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberOfDecimalDigits = mDec
        ' When mBobId is blank, NicePanel4 is hidden and the grid panel grows to fill its space.
        If Trim(mBobId) = "" Then
            NicePanel3.Height = 688
            Grid1.Height = 648
            NicePanel4.Hide()
        End If

        Grid1.DisplayLayout.Bands(0).Columns.Item("Product").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns.Item("Name").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns.Item("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns.Item("Price1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns.Item("Price2").Width = 70
        ' Only mDec = 2 gets two decimals. Every other value shows five.
        If mDec = 2 Then
            Grid1.DisplayLayout.Bands(0).Columns.Item("Price1").Format = "###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns.Item("Price2").Format = "###,##0.00"
        Else
            Grid1.DisplayLayout.Bands(0).Columns.Item("Price1").Format = "###,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns.Item("Price2").Format = "###,##0.00000"
        End If

        mDesct1 = 0 : mDesct2 = 0 : mDesct3 = 0 : mDesct4 = 0
        mLinha = Space(3)
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mNumber)
        ' The scan keeps the last non-blank line number other than "999" in index order, so that
        ' number becomes the base for the next line.
        Do While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()
            If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                mLinha = sx_GetString("I_LINHA")
            End If
            sx_Skip(1)
        Loop
        sx_Close()

        If Trim(mLinha) = "" Then
            mLinha = "002"
        Else
            ' Str puts a leading space before a positive number, so characters 3 to 5 are the
            ' incremented value with zero padding. For example, "005" gives Val 5, then 1007, then
            ' " 1007", and finally "007".
            mLinha = Str(Val(mLinha) + 1002)
            mLinha = Mid(mLinha, 3, 3)
        End If
        sLinha.Text = mLinha

        sPrazoEnt.Text = mPrazoEnt
        ' The delivery date is the quote date plus the lead time, taken as whole days from the
        ' text box.
        sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), mOrcDt)

        NicePanel1.AllowDrop = True

        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberOfDecimalDigits = mDec

        If Trim(mContrib) = "502884347" Then
            sKm.Checked = True
        End If


        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' Regional detection is turned off so the symbols come from mDecSym and mDecSep. The
        ' grouping symbol ends up as mDecSep because the later assignment replaces "~".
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

    Private Sub cmdReturn_ClickEvent(sender As Object, e As System.EventArgs)
        ' mFilter is cleared before disposal so the next product search does not inherit the
        ' previous filter mode.
        mFilter = ""
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' The typed text is used as a prefix. The index and the compared field are both chosen by
    ''' mFilter: "Fam" matches product code, "Gen" matches the generic reference, and "Nom" matches
    ''' the name.
    ''' </summary>
    Public Function xShowProducts()
        DT1.Clear()

        XUSE(fPCFPRO, "SHARE")
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))

        ' V is the first L characters of the key field. For example, typing "AB" gives L = 2, so
        ' records "AB10" and "ABZ" are listed and the loop stops at the first record starting
        ' "AC".
        Dim L = Len(Trim(sProduct.Text))
        Dim V
        Select Case mFilter
            Case "Fam"
                V = Mid(sx_GetString("P_PRODUCT"), 1, L)
            Case "Gen"
                V = Mid(sx_GetString("P_REF_GEN"), 1, L)
            Case "Nom"
                V = Mid(sx_GetString("P_NAME"), 1, L)
        End Select

        Do While V = Trim(sProduct.Text) And Not sx_Eof()
            Dim DR As DataRow = DT1.NewRow
            Dim mProduct = sx_GetString("P_PRODUCT")
            Dim mName = sx_GetString("P_NAME")
            Dim mPrice1 = sx_GetDouble("P_VEN1E")
            DR("Product") = sx_GetString("P_PRODUCT")
            DR("Name") = sx_GetString("P_NAME")
            ' Stock shown is the sum of the initial stock field and the quantity field.
            DR("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            DR("Price1") = sx_GetDouble("P_VEN1E")
            DR("Price2") = sx_GetDouble("P_VEN2E")
            DR("Price3") = sx_GetDouble("P_VEN3E")
            DR("Price4") = sx_GetDouble("P_VEN4E")
            DR("Price5") = sx_GetDouble("P_VEN5E")
            DR("Price6") = sx_GetDouble("P_VEN6E")
            ' The record number is kept with each row so a grid row can be matched to its source
            ' record.
            DR("Recno") = sx_RecNo()
            DT1.Rows.Add(DR)

            sx_Skip(1)
            ' V is only re-read when not at end of file, and at end of file the Eof test alone
            ' ends the loop.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        V = Mid(sx_GetString("P_PRODUCT"), 1, L)
                    Case "Gen"
                        V = Mid(sx_GetString("P_REF_GEN"), 1, L)
                    Case "Nom"
                        V = Mid(sx_GetString("P_NAME"), 1, L)
                End Select
            End If
        Loop
        sx_Close()

        Grid1.DataSource = DT1
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()
        ' The first row is made active and selected, which the LightSteelBlue active row colour
        ' then highlights.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If
        NicePanel1.AllowDrop = True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        mFilter = ""
        MyBase.Dispose()
    End Sub


End Class
