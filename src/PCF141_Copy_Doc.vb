' Creates a new invoice by copying an existing one under a new number and date. On load, the
' source invoice is read at mPointer1, shown, and its record number is kept in mInvRec. On save,
' the input is checked first, then xCreateHeader and then xCopyItems run. Each one copies rows
' into a temporary DBF, rewrites their key, date and rate fields, and appends the rows back to the
' live table. getExchangeRate sets the shared mCambio, and both copy steps write that rate into
' the new rows.
Imports Apollo.ApolloAPI

Public Class PCF141_Copy_Doc
    Dim mInvRec As Int32
    Dim mOldNumber As String = ""
    Dim mNewNumber As String = ""

    Private Sub PCF141_Copy_Doc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call xLoadDocumentData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If MsgBox("Are you sure you want to create a new Invoice from this one?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' The number is trimmed before its length is checked, so surrounding spaces don't
            ' count. For example, "1234567" has 7 characters and is rejected.
            If Len(Trim(sNewNumber.Text)) <> 8 Then
                MsgBox("New Invoice number must be 8 characters.", MsgBoxStyle.Information)
                Exit Sub
            End If

            mOldNumber = sOldNumber.Text
            mNewNumber = sNewNumber.Text
            'CHECK IF NEW NUMBER ALREADY EXISTS
            Call XUSE(fPCFFCT, "SHARE")
            ' The new number is looked up on the PCFFCT1 tag. sx_Found = -1 means an invoice with
            ' that number already exists.
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            sx_Seek(mNewNumber)
            If sx_Found = -1 Then
                MsgBox("That Invoice Number already exists.", MsgBoxStyle.Information)
                Exit Sub
            End If
            sx_Close()

            Dim mEndDate
            Call XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            ' The last record in PCFFCT1 order supplies the latest document date. When the table
            ' is empty, both BOF and EOF are true, and the fallback is "00000000".
            sx_GoBottom()
            If sx_Bof() And sx_Eof() Then
                mEndDate = "00000000"
            Else
                mEndDate = DTOS(xx_GetDateString("F_INV_DT"))
            End If
            sx_Close()

            mInvDt = DTOS(sNewInvoiceDate.Text)
            ' The dates are compared as strings. The empty-table fallback "00000000" sorts below
            ' any digit string, so any entered date passes.
            If mEndDate > mInvDt Then
                mMsg = mMsg & "Date prior to the date of the last Document (CORRECT DATE)" & vbCrLf

                sNewInvoiceDate.Enabled = True
                sNewInvoiceDate.Focus()
                Exit Sub
            End If
            If Len(Trim(sNotes.Text)) > 120 Then
                MsgBox("Maximum lenght of the remarks on this screen is 120 characters", MsgBoxStyle.Information)
                Exit Sub
            End If

        Else
            Exit Sub
        End If

        ' The header is written first because xCreateHeader calls getExchangeRate, which sets the
        ' mCambio that xCopyItems then writes into every copied item.
        Call xCreateHeader()
        Call xCopyItems(mOldNumber, mNewNumber)

        MsgBox("New Invoice has been created. Please confirm and close that invoice.", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()

    End Sub
    Function xCreateHeader() As Object
        Dim mCont, mDiasPP, mMetodo, mPTlName, mAddr1, mAddr2, mCity, mPostal, mCountry, mSin, mCompReg As Object

        Call XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        ' Contact, payment days, address and registration fields are read only when the client
        ' code is found. Without a match they stay unset, yet they are still written to the new
        ' header below.
        If sx_Found = -1 Then

            mCont = sx_GetString("C_CONTACT")
            mDiasPP = sx_GetDouble("C_DAYS_PP")
            mMetodo = sx_GetString("C_METHOD")
            mVend = sx_GetString("C_VEND")

            mSin = sx_GetString("C_SIN")
            mCompReg = sx_GetString("C_COMP_REG")
            mAddr1 = sx_GetString("C_ADDR_1")
            mAddr2 = sx_GetString("C_ADDR_2")
            mCity = sx_GetString("C_CITY")
            mPostal = sx_GetString("C_POSTAL")
            mPTlName = sx_GetString("C_PTL_NM")
            mCountry = sx_GetString("C_COUNTRY")

            Dim m1, m2, m3, m4 As String
            m1 = sx_GetString("C_PHONE1")
            m2 = sx_GetString("C_PHONE2")
            m3 = sx_GetString("C_PHONE3")
            m3 = m3.ToLower
            m4 = sx_GetString("C_PHONE4")

            Try
                ' A failed rate lookup is only reported to the user. mCambio keeps whatever value
                ' it already had, and the copy goes on.
                Call getExchangeRate()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, mSystemName)
            End Try

        End If
        sx_Close()

        Call XUSE(fPCFFCT, "SHARE")
        ' The temp table gets the same field layout as the invoice table. This is what allows the
        ' field-by-field copy below to match fields by their position.
        sx_CopyStructure(mTempFolder & "TMPFCT.dbf", "fTemp")
        sx_CloseAll()
        Dim Recno, FF, TF As Object
        Dim o As Long = code4init()
        Dim p As Long = d4open(o, fPCFFCT)
        sx_Go(mInvRec)
        Dim t As Long = d4open(o, mTempFolder & "TMPFCT")
        Dim EndRec, Loop1 As Integer, Ptr, Field As Long
        Dim FldName As String
        Recno = mInvRec
        ' This moves to the source invoice remembered at load time and starts one new row in the
        ' temp table.
        Dim Tmp As Short = d4go(p, Recno)
        d4appendStart(t, 0)
        EndRec = d4numFields(p)
        ' Each field's raw text is copied into the field at the same index in the temp table, so
        ' field 1 goes to field 1, and so on.
        For Loop1 = 1 To EndRec
            Ptr = d4fieldJ(p, Loop1)
            Tmp = f4nCpy(Ptr, FldName, f4len(Ptr))
            Field = d4fieldJ(t, Loop1)
            f4assign(Field, FldName)
        Next
        d4append(t)
        ' This closes both low-level handles so the temp file can then be reopened exclusively by
        ' the sx_ layer.
        code4close(o)
        code4initUndo(o)

        sx_Use(mTempFolder & "TMPFCT.dbf", "fTemp", OPEN_EXCLUSIVE, SDEFOX)
        Do While Not sx_Eof()
            sx_PutString("F_NUMBER", mNewNumber)
            sx_PutDateString("F_INV_DT", sNewInvoiceDate.Text)
            ' The due date is the new invoice date plus the client's payment days. For example,
            ' 01/03 plus 30 days gives 31/03.
            sx_PutDateString("F_PREV_DT", DateAdd(DateInterval.Day, mDiasPP, CDate(sNewInvoiceDate.Text)))

            sx_PutDouble("F_CAMBIO", mCambio)

            sx_PutString("F_ADDR_1", mAddr1)
            sx_PutString("F_ADDR_2", mAddr2)
            sx_PutString("F_CITY", mCity)
            sx_PutString("F_POSTAL", mPostal)
            sx_PutString("F_PTL_NM", mPTlName)
            sx_PutString("F_COUNTRY", mCountry)

            sx_PutString("F_SIN", mSin)
            sx_PutString("F_COMP_REG", mCompReg)

            ' The copy gets status "A" and fresh entry and status stamps, so it does not inherit
            ' the source invoice's state.
            sx_PutDateString("F_ENTRY_DT", Today.ToShortDateString)
            sx_PutString("F_STATUS", "A")
            sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
            sx_PutString("F_STAT_HR", Now.ToLongTimeString)
            sx_PutString("F_STAT_OP", mOper)

            sx_Skip(1)
        Loop
        sx_Close()

        Call XUSE(fPCFFCT, "RW")
        ' Only the rewritten temp rows are appended. The source invoice stays unchanged.
        sx_AppendFrom(mTempFolder & "TMPFCT.dbf", SDEFOX, 0)
        sx_Close()

        If Trim(sNotes.Text) <> "" Then
            Call xSaveNotes("F", mNewNumber, Trim(sNotes.Text))
        End If

    End Function
    ''' <summary>
    ''' Item lines are copied with the same temp-table round trip as the header. This time there can
    ''' be several rows, and each one is retagged with the new number, date and rate.
    ''' </summary>
    Function xCopyItems(ByVal mOldNumber, ByVal mNewNumber) As Object

        Dim FF As Object = XUSE(fPCFMOV, "SHARE")
        sx_CopyStructure(mTempFolder & "TMPMOV.dbf", "fTemp")
        sx_CloseAll()

        '--------------
        'COPY FROM fPCFMOV TO fTemp

        Dim o As Long = code4init()
        Dim p As Long = d4open(o, fPCFMOV)
        ' The PCFMOVB tag orders records by type followed by number, so seeking "2" plus the
        ' number lands on the first matching row.
        Tag = d4tag(p, "PCFMOVB")
        d4tagSelect(p, Tag)
        Dim vType, vNumber, TF As Object
        vType = d4field(p, "A_TYPE")
        vNumber = d4field(p, "A_NUMBER")
        Dim t As Long = d4open(o, mTempFolder & "TMPMOV")
        d4seek(p, "2" & mNumber)
        Dim Recno As Object
        Dim EndRec, Loop1 As Integer, Ptr, Field As Long
        Dim FldName As String
        ' The loop stops at the first record whose type is not "2" or whose number differs, or at
        ' end of file. Because the tag groups matching rows together, this picks up all of them.
        Do While f4str(vType) = "2" And f4str(vNumber) = mNumber And d4eof(p) = 0
            Recno = d4recNo(p)
            Dim Tmp As Short = d4go(p, Recno)
            d4appendStart(t, 0)
            EndRec = d4numFields(p)
            For Loop1 = 1 To EndRec
                Ptr = d4fieldJ(p, Loop1)
                Tmp = f4nCpy(Ptr, FldName, f4len(Ptr))
                Field = d4fieldJ(t, Loop1)
                f4assign(Field, FldName)
            Next
            d4append(t)
            d4skip(p, 1)
        Loop

        code4close(o)
        code4initUndo(o)

        sx_Use(mTempFolder & "TMPMOV.dbf", "fTemp", OPEN_EXCLUSIVE, SDEFOX)
        Do While Not sx_Eof()
            sx_PutString("A_NUMBER", mNewNumber)
            sx_PutDateString("A_DATE", sNewInvoiceDate.Text)

            sx_PutDouble("A_CAMBIO", mCambio)

            sx_PutString("A_UOPER", mOper)
            sx_PutString("A_UTERM", mTermId)
            sx_PutDateString("A_UDATE", Now.ToShortDateString)
            sx_PutString("A_UTIME", Now.ToShortTimeString)
            ' The update stamp names this screen as the program that created these rows.
            sx_PutString("A_UPROG", "W/141")

            sx_Skip(1)
        Loop
        sx_Close()

        FF = XUSE(fPCFMOV, "RW")
        sx_AppendFrom(mTempFolder & "TMPMOV.dbf", SDEFOX, 0)
        sx_Close()

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Function xLoadDocumentData() As Object

        Call XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        mCliCode = sx_GetString("F_CLIENT")
        mCliName = sx_GetString("F_NAME")
        mOldNumber = sx_GetString("F_NUMBER")
        mInvDt = xx_GetDateString("F_INV_DT")

        mTotLiq = sx_GetDouble("F_TOTLIQ")
        ' This mCambio is local to the method. It only feeds the displayed converted total and
        ' does not set the rate used when copying.
        Dim mCurr, mCambio, mTotal

        mCurr = sx_GetString("F_MOEDA")
        mCambio = sx_GetDouble("F_CAMBIO")
        ' The converted total is the net amount times the stored rate. For example, 100 at a rate
        ' of 1.25 is shown as 125.00.
        mTotal = mTotLiq * mCambio

        mVend = sx_GetString("F_VEND")

        ' The record number is saved so that xCreateHeader can go straight back to this record.
        mInvRec = sx_RecNo()

        sx_Close()

        sCliCode.Text = mCliCode
        sCliName.Text = mCliName
        sOldNumber.Text = mOldNumber
        sInvDt.Text = mInvDt
        ' The format adds thousands separators and two decimals. For example, 1234.5 is shown as
        ' "1,234.50".
        sInvAmt1.Text = Format(mTotLiq, "###,###,##0.00")
        sInvCurr.Text = mCurr
        sInvAmt2.Text = Format(mTotal, "###,###,##0.00")

    End Function
    Public Function getExchangeRate() As String        ' This subroutine gets the current currency exchange rate


        Select Case sInvCurr.Text
            ' Invoices in GBP need no lookup, and their rate is 1.
            Case "GBP"
                mCambio = 1.0
            Case Else

                Dim mRate

                Dim currencyURL As String = "https://download.finance.yahoo.com/d/quotes.csv?s=" & Uri.EscapeDataString(sInvCurr.Text) & "GBP=X&f=sl1d1t1c1ohgv&e=.csv"
                Dim str As IO.Stream
                Dim strm As IO.StreamReader
                Dim data As String
                Dim resultsArray() As String

                Dim response As System.Net.WebResponse

                Dim request As System.Net.WebRequest = System.Net.WebRequest.Create(currencyURL)
                request.Credentials = System.Net.CredentialCache.DefaultCredentials
                response = request.GetResponse()
                str = response.GetResponseStream()
                strm = New IO.StreamReader(str)
                data = strm.ReadToEnd()

                strm.Close() : response.Close()
                ' The CSV reply is split on commas, and the second field holds the rate. For a
                ' reply like "USDGBP=X",0.79,..., the rate text is "0.79".
                resultsArray = Split(data, ",")
                If resultsArray Is Nothing OrElse resultsArray.Length < 2 Then
                    Throw New FormatException("Exchange rate response is not in the expected format.")
                End If

                'se nao li a virgula muda para ponto...
                mRate = Trim(resultsArray(1))
                ' When the locale uses a comma as the decimal mark, "0.79" becomes "0,79" so that
                ' Double.TryParse reads it correctly.
                If mDecPoint = "," Then
                    mRate = Replace(mRate, ".", ",")
                End If

                Dim parsedRate As Double
                ' A rate is rejected if it fails to parse or is NaN, infinite, zero or negative.
                ' The resulting exception is reported by the caller in xCreateHeader.
                If Not Double.TryParse(CStr(mRate), parsedRate) OrElse Double.IsNaN(parsedRate) OrElse Double.IsInfinity(parsedRate) OrElse parsedRate <= 0 Then
                    Throw New FormatException("Exchange rate response is not a valid rate.")
                End If

                mCambio = parsedRate

        End Select

    End Function

End Class
