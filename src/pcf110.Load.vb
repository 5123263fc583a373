' Prepares a new sales document form: on load it reserves the next number from a shared counter
' record and sets stock, commission and transport defaults from configuration by document type. It
' also checks that the number is not already in the documents table. It then fills lookup lists
' and, through xLoadData, either fixed cash-client values or the chosen client's record, currency
' and payment terms. The document type in mDocTp steers the branches, and mCliCode must name the
' client before loading for every type except "$". Each table is opened with XUSE and closed with
' sx_Close before the next one is opened.
Imports System
Imports Apollo.ApolloAPI
Imports ElteVan.RobotNet

Partial Public Class pcf110

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cash sales put the cursor on the name, because only that type leaves the client name and
    ''' address editable; other types start at the reference.
    ''' </summary>
    Private Sub pcf110_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If mDocTp = "$" Then
            sName.Focus()
        Else
            sRef.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Runs once when the form opens. The While loop keeps drawing numbers from the counter until
    ''' one is not found in the documents index; a taken number only sets mMsg, and the next pass
    ''' takes the following number. A date before 2011 or an unknown document type leaves the sub
    ''' early, before mLoaded is set.
    ''' </summary>
    Private Sub PCFL21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()
        Dim mTempNumSufix
        Dim mDocNumber
        Dim mOK As Boolean = True

        If mEnvironment = "Desenvolvimento" Then
            sDate.Text = Today
        Else
            sDate.Text = Today
        End If

        mInvDt = sDate.Text

        While mOK
            ' Compares, as text, the first four characters of the DTOS form of the invoice date
            ' with "2010", so only years after 2010 get a number.
            If Mid(DTOS(mInvDt), 1, 4) > "2010" Then  'does not create document if date is below 01-Jan-2011
                XUSE(fPCFCNF2, "RW")
                sx_GoTop()
                Dim mTempNum = sx_GetString("R_TEMPNUM")    'picks up current seq number
                sx_Rlock(sx_RecNo())
                ' An empty counter is seeded with "ZZ000000" both in the table and locally, so the
                ' first document becomes "ZZ000001".
                If Len(Trim(CStr(mTempNum))) = 0 Then
                    sx_PutString("R_TEMPNUM", "ZZ000000") : mTempNum = "ZZ000000"
                End If
                mTempNumSufix = CInt(Mid(CStr(mTempNum), 4, 5))   'extracts number
                ' Keeps the three-character prefix and adds one to the five-digit suffix; adding
                ' 100001 and dropping the leading digit pads with zeros. For example, "ABC00042"
                ' gives suffix 42, then 100043, then "00043", so the result is "ABC00043". A
                ' suffix of 99999 gives 200000 and wraps to "00000".
                mDocNumber = Mid(CStr(mTempNum), 1, 3) & Mid(CStr(100001 + mTempNumSufix), 2, 5)  'new number
                ' Written back before the number is checked for use, so the counter advances even
                ' when that number turns out to be taken.
                sx_PutString("R_TEMPNUM", CStr(mDocNumber))  'adds to current number
                sx_Close()

                ' Only the types F, G, $, C, D, P and T are accepted; any other code shows an
                ' error and disposes the form.
                If mDocTp = "F" Then
                    mDocName = "Invoice"
                ElseIf mDocTp = "G" Then
                    mDocName = "Shipping Document"
                ElseIf mDocTp = "$" Then
                    mDocName = "Cash Sale"
                ElseIf mDocTp = "C" Then
                    mDocName = "Credit Note"
                ElseIf mDocTp = "D" Then
                    mDocName = "Debit Note"
                ElseIf mDocTp = "P" Then
                    mDocName = "Proforma Invoice"
                    Label20.Text = "% Proforma"
                ElseIf mDocTp = "T" Then
                    mDocName = "Transport Document"
                Else
                    sx_Close()
                    MsgBox("Document Type Invalid: " & mDocTp, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, mSystemName)
                    Me.Dispose()
                    Exit Sub
                End If
            Else
                MsgBox("Cannot add documents with dates before Jan 1, 2011", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            sx_Close()

            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            mStkActualiza = sx_GetString("R_ACT_STK")   'checks default action with stock
            ' Stock starts at index 1. Index 0 is chosen for an invoice or shipping document when
            ' the configured R_ACT_STK matches the type, for a credit note when mStockTp is
            ' already "S", and always for cash sales.
            sStocks.CheckedIndex = 1
            If mDocTp = "F" And mStkActualiza = "F" Then
                sStocks.CheckedIndex = 0
                mStockTp = "S"
            End If
            If mDocTp = "G" And mStkActualiza = "G" Then
                sStocks.CheckedIndex = 0
                mStockTp = "S"
            End If
            If mDocTp = "C" And mStockTp = "S" Then
                sStocks.CheckedIndex = 0
            End If
            If mDocTp = "$" Then
                sStocks.CheckedIndex = 0
            End If
            ' And binds tighter than Or, so commissions 1 and 2 load for an invoice only when
            ' mStockTp is "S", but for G, $ and T regardless.
            If mDocTp = "F" And mStockTp = "S" Or mDocTp = "G" Or mDocTp = "$" Or mDocTp = "T" Then
                sComm1.Text = sx_GetString("R_COMM_1")  'brings comissions
                sComm2.Text = sx_GetString("R_COMM_2")
            End If

            sComm3.Text = sx_GetString("R_COMM_3")
            ' Transport defaults and the loading date and time are filled only for types F, G, $
            ' and T.
            If mDocTp = "F" Or mDocTp = "G" Or mDocTp = "$" Or mDocTp = "T" Then
                sTransp.Text = sx_GetString("R_TRANSP")  'brings transportation data
                sLocCarga.Text = sx_GetString("R_CARG")
                sLocDecarg.Text = sx_GetString("R_DCARG")
                sCargDt.Text = Today
                sCargHr.Text = Now.ToLongTimeString
            End If

            sx_Commit()
            sx_Close()

            'checks that the new document number is not in use
            XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            sx_Seek(mDocNumber)
            ' After the seek, end of file means no existing document has this number, so it
            ' becomes mNumber and the loop ends.
            If sx_Eof() <> 0 Then
                mNumber = mDocNumber
                sx_Close()
                mOK = False
            Else
                sx_Close()
                mMsg = "Document number already exists: " & mDocNumber
            End If
        End While

        mStatus = "A"

        sNumber.Text = mNumber
        If mDocTp = "$" Then
            NicePanel2.HeaderText = mDocName & " (" & mNumber & ")"
        Else
            NicePanel2.HeaderText = mDocName & " Client " & Trim(mCliCode) & "-" & Trim(mCliName)
        End If

        xLoadMethods()
        xLoadMoedas()

        If mDocTp = "C" Then
            sMotivo.Visible = True
            Label2.Visible = True
            btnReasons.Visible = True
        Else
            sMotivo.Visible = False
            Label2.Visible = False
            btnReasons.Visible = False
        End If

        xLoadVends()
        xLoadDepts()
        xLoadReasons()
        xLoadLocais()
        xLoadRegions()

        ' Regional detection is turned off so the exchange-rate box uses the application's decimal
        ' symbol and separator, with four decimal places.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        sCambio.NumberOfDecimalDigits = 4

        ' The receivables box is shown only for invoices, credit notes and debit notes; for other
        ' types it is unchecked.
        If mDocTp = "F" Or mDocTp = "C" Or mDocTp = "D" Then
            cbContasReceber.Visible = True
        Else
            cbContasReceber.Checked = False
        End If

        xLoadData()

        UltraTabControl1.Focus()

        If mSmallScreen Then WindowState = FormWindowState.Maximized

        ' Set as the last step, after all lists and data are loaded.
        mLoaded = True

    End Sub

    ''' <summary>
    ''' Fills the client section of the form. Cash sales get fixed values and an editable name and
    ''' address. Other types read the client by mCliCode from the client table, including delivery
    ''' address, credit limits, currency and terms, then load client notes and flag a missing VAT
    ''' number.
    ''' </summary>
    Public Function xLoadData()

        If mDocTp = "$" Then
            sName.Enabled = True
            sAddr1.Enabled = True
            sAddr2.Enabled = True
            sCity.Enabled = True
            sPostal.Enabled = True
            sPtlNm.Enabled = True
            sCountry.Enabled = True
            btnSaveCli.Visible = False
            btnCliObs.Visible = False
        Else
            sName.Enabled = False
            sAddr1.Enabled = False
            sAddr2.Enabled = False
            sCity.Enabled = False
            sPostal.Enabled = False
            sPtlNm.Enabled = False
            sCountry.Enabled = False
        End If
        sPlafond.Enabled = False
        sPlafInt.Enabled = False

        sDate.Enabled = True

        Dim mWarn

        If mDocTp = "$" Then
            sName.Text = "CASH CLIENT"
            sSin.Text = "999999990"
            sCountry.Text = "UK"
            sPrazo.Text = 0
            sMethod.EditText = "$"
            sVend.EditText = mOper
            sEntregaCountry.Text = "UK"
            sCountry.Text = "UK"
            sPlafond.Text = 0
            sPlafInt.Text = 0
            sDate.Text = Today
            sRef.Text = Space(40)
            sMoeda.EditText = "GBP"
            sCambio.Text = 1
            sDown.Text = 0
        Else
            XUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(mCliCode)
            ' sx_Found returns -1 when the seek hit; if the client is absent, the fields keep
            ' their previous contents and only the table is closed.
            If sx_Found() = -1 Then  'displays client's info
                mCliCode = sx_GetString("C_CLIENT")
                mCliName = sx_GetString("C_NAME")
                sContact.Text = sx_GetString("C_CONTACT")
                sPrazo.Text = sx_GetDouble("C_DAYS_PP")
                sMethod.EditText = sx_GetString("C_METHOD")
                sVend.EditText = ""
                If Len(Trim(sVend.EditText)) = 0 Then sVend.EditText = mOper
                sEntregaLocal.Text = "00"
                sEntregaAddr1.Text = sx_GetString("C_ADDR_1")
                sEntregaAddr2.Text = sx_GetString("C_ADDR_2")
                sEntregaCity.Text = sx_GetString("C_CITY")
                sEntregaPostal.Text = sx_GetString("C_POSTAL")
                sEntregaPtlNm.Text = sx_GetString("C_PTL_NM")
                sEntregaCountry.Text = sx_GetString("C_COUNTRY")
                sName.Text = sx_GetString("C_NAME")
                sSin.Text = sx_GetString("C_SIN")
                sReg.Text = sx_GetString("C_COMP_REG")
                sAddr1.Text = sx_GetString("C_ADDR_1")
                sAddr2.Text = sx_GetString("C_ADDR_2")
                sCity.Text = sx_GetString("C_CITY")
                sPostal.Text = sx_GetString("C_POSTAL")
                sPtlNm.Text = sx_GetString("C_PTL_NM")
                sCountry.Text = sx_GetString("C_COUNTRY")
                sPhone.Text = Trim(sx_GetString("C_PHONE1"))
                sFax.Text = Trim(sx_GetString("C_PHONE2"))
                sEmail.Text = Trim(sx_GetString("C_PHONE3").ToLower)
                sMovel.Text = Trim(sx_GetString("C_PHONE4"))

                mWarn = sx_GetString("C_WARN")  'warning messages
                mPlafond = sx_GetDouble("C_PLAFOND")
                mPlafMoe = sx_GetString("C_PLAF_MOE")
                mPlafInt = sx_GetDouble("C_PLAF_INT")
                mRegion = sx_GetString("C_REGION")
                mNivel = sx_GetString("C_NIVEL")
                sPlafond.Text = Format(mPlafond, "##,###,##0.00")
                sPlafInt.Text = Format(mPlafInt, "##,###,##0.00")
                sDate.Text = Today
                sRef.Text = Space(40)
                Dim mMoC = sx_GetString("C_MOEDA")  'checks if client has defined currency
                ' With no client currency, GBP at rate 1 is used; otherwise getExchangeRate110
                ' fills the rate, and a failure there is shown as a message while the currency
                ' code stays set.
                If Len(Trim(mMoC)) = 0 Then
                    sMoeda.EditText = "GBP"
                    sCambio.Text = 1
                Else
                    sMoeda.EditText = mMoC
                    Try
                        getExchangeRate110()
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, mSystemName)
                    End Try
                End If
                ' Payment days and down payment from the client apply to F and G. A proforma keeps
                ' the days but forces the down payment to 0, labelled as a cash advance. Other
                ' types get 0 for both.
                If mDocTp = "F" Or mDocTp = "G" Then
                    sPrazo.Text = sx_GetDouble("C_DAYS_PP")
                    sDown.Text = sx_GetDouble("C_DOWN")
                    ' sDown.Text is converted to a number for the comparison; any positive value
                    ' labels it as a C.O.D. discount.
                    If sDown.Text > 0 Then
                        sDownX.Text = "C.O.D. DISCOUNT"
                    Else
                        sDownX.Text = ""
                    End If
                ElseIf mDocTp = "P" Then
                    sPrazo.Text = sx_GetDouble("C_DAYS_PP")
                    sDown.Text = 0
                    sDownX.Text = "CASH ADVANCE"
                Else
                    sPrazo.Text = 0
                    sDown.Text = 0
                End If
            End If
            sx_Close()


            xGetNotes("C", mCliCode)

            ' Client notes are taken from mNotesText after xGetNotes runs for kind "C" and this
            ' client.
            sNotesCli.Text = mNotesText

            ' mNoContrib records whether the client has a VAT number; an empty one shows a warning
            ' and sets it True.
            If Len(Trim(sSin.Text)) = 0 Then   'Checks if client is a contributor
                MsgBox("Warning: Client without VAT Id", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
                mNoContrib = True
            Else
                mNoContrib = False
            End If

        End If


        ' Fills a payment method only when none came from the client or the cash defaults; G and T
        ' get no default.
        If Len(Trim(sMethod.EditText)) = 0 Then 'defines defualt method of payment
            If mDocTp = "$" Then
                sMethod.EditText = "$"
            ElseIf mDocTp = "F" Or mDocTp = "C" Or mDocTp = "D" Or mDocTp = "P" Then
                sMethod.EditText = "T"
            End If
        End If

        ' Payment days can be edited only for F, D and P.
        If mDocTp = "$" Or mDocTp = "C" Or mDocTp = "G" Or mDocTp = "T" Then
            sPrazo.Enabled = False
        Else
            sPrazo.Enabled = True
        End If

        ' For cash sales mWarn is never assigned; Trim of Nothing returns an empty string, so no
        ' message appears.
        If Trim(mWarn) <> "" Then
            MsgBox(mWarn, MsgBoxStyle.Information, mSystemName)
        End If

        ' The credit limit check is skipped for cash sales.
        If mDocTp <> "$" Then
            xVerificaPlafond()
        End If

    End Function

    Public Function xVerificaPlafond()

    End Function


End Class
