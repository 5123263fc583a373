' Handles the document-header entry screen. It validates the client, date and payment fields,
' appends one header record to the document table, and then, depending on the client code, either
' writes an occasional-client record or updates the client's tax fields before handing over to the
' next screen. Table access always follows the same pattern: XUSE opens a table, the sx_ calls act
' on that open table without naming it, and sx_Close releases it before another table is opened.
' Supporting handlers fill the delivery address, fetch an exchange rate for non-GBP currencies,
' and reload the look-up combos after their maintenance dialogs close.
Imports infragistics.win.ultrawingrid
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.Marshal
Imports System.Math
Imports System.IO
Imports System.Net

Partial Public Class pcf110
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Validation adds every problem it finds to mMsg and shows them all in one message, and
    ''' nothing is written to any table unless every check passes.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        mMsg = ""
        If mDocTp = "$" And Len(Trim(sName.Text)) = 0 Then
            mMsg += "Please enter the Client Name" & vbCrLf
        End If

        ' Opens the document table shared and moves to the last record in the PCFFCT1 order to
        ' read its F_INV_DT. An empty table gives "00000000", so any entered date passes the check
        ' below.
        Dim X = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_GoBottom()
        Dim mFctDt
        If sx_Bof And sx_Eof Then
            mFctDt = "00000000"
        Else
            mFctDt = DTOS(xx_GetDateString("F_INV_DT"))
        End If
        sx_Close()
        mInvDt = DTOS(sDate.Text)
        ' Both values are strings returned by DTOS, so this check is only as reliable as that form
        ' sorts like the date. When it fails, the date field is re-enabled and focused so it can
        ' be corrected.
        If mFctDt > mInvDt Then
            mMsg += "Date prior to the date of the last Document (CORRECT DATE)" & vbCrLf
            sDate.Enabled = True
            sDate.Focus()
        End If

        If mDocTp = "F" And Len(Trim(sMethod.EditText)) = 0 Then
            mMsg += "Method of Payment must be entered" & vbCrLf
        End If
        If Trim(mMsg) <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' GBP is the base currency, so the rate is forced to 1 here. This makes F_CAMBIO hold 1
        ' even if the field still showed a rate from an earlier currency.
        If sMoeda.Text = "GBP" Then
            sCambio.Text = 1
        End If
        ' The table is reopened read-write, and a blank record is appended and locked before any
        ' field is written. The lock is released only after the commit below.
        XUSE(fPCFFCT, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("F_TYPE", mDocTp)
        sx_PutString("F_CLIENT", mCliCode)
        sx_PutString("F_NUMBER", mNumber)
        sx_PutString("F_NAME", sName.Text)
        sx_PutString("F_ADDR_1", sAddr1.Text)
        sx_PutString("F_ADDR_2", sAddr2.Text)
        sx_PutString("F_CITY", sCity.Text)
        sx_PutString("F_POSTAL", sPostal.Text)
        sx_PutString("F_PTL_NM", sPtlNm.Text)
        sx_PutString("F_COUNTRY", sCountry.Text)

        sx_PutString("F_SIN", sSin.Text)
        sx_PutDateString("F_INV_DT", sDate.Text)
        sx_PutString("F_REF", sRef.Text)
        sx_PutDouble("F_DAYS_PP", sPrazo.Text)
        sx_PutString("F_METHOD", sMethod.EditText)
        sx_PutString("F_COMM_1", sComm1.Text)
        sx_PutString("F_COMM_2", sComm2.Text)
        sx_PutString("F_COMM_3", sComm3.Text)
        sx_PutString("F_MOEDA", sMoeda.EditText)
        sx_PutDouble("F_CAMBIO", sCambio.Text)
        ' When no salesperson is chosen, the current operator mOper is recorded as F_VEND.
        If Len(Trim(sVend.EditText)) > 0 Then
            sx_PutString("F_VEND", sVend.EditText)
        Else
            sx_PutString("F_VEND", mOper)
        End If
        sx_PutString("F_TAXA", "C")
        sx_PutDouble("F_ROUND", 2)
        sx_PutString("F_STATUS", "A")
        ' The first option of sStocks maps to "S" and any other option maps to "N".
        If sStocks.CheckedIndex = 0 Then
            sx_PutString("F_STOCK_TP", "S")
        Else
            sx_PutString("F_STOCK_TP", "N")
        End If
        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
        sx_PutString("F_STAT_HR", Now.ToLongTimeString)
        sx_PutString("F_STAT_OP", mOper)
        ' The expected payment date is the document date plus the payment period in whole days,
        ' because Int drops any fraction. A period of 30 moves the date 30 calendar days forward,
        ' crossing month ends as DateAdd does.
        Dim mDias As Double = Int(sPrazo.Text)
        Dim mDoc As Date = sDate.Text
        Dim mPrev As Date = DateAdd(DateInterval.Day, mDias, mDoc)
        sx_PutDateString("F_PREV_DT", mPrev)
        sx_PutDouble("F_TOTLIQ", 0)
        sx_PutString("F_OPER", mOper)
        sx_PutDateString("F_DATE", Today.ToShortDateString)
        sx_PutString("F_TIME", Now.ToLongTimeString)
        sx_PutString("F_REGION", mRegion)
        sx_PutString("F_NIVEL", mNivel)
        ' Type "P" always gets down type "1". Other types get "2" only when sDown is non-zero.
        ' Otherwise only F_DOWN is set to 0, and F_DOWN_TP and F_DOWN_X keep the blank record's
        ' values.
        If mDocTp = "P" Then
            sx_PutString("F_DOWN_TP", "1")
            sx_PutDouble("F_DOWN", sDown.Text)
            sx_PutString("F_DOWN_X", sDownX.Text)
        Else
            If sDown.Text <> 0 Then
                sx_PutString("F_DOWN_TP", "2")
                sx_PutDouble("F_DOWN", sDown.Text)
                sx_PutString("F_DOWN_X", sDownX.Text)
            Else
                sx_PutDouble("F_DOWN", 0)
            End If
        End If
        If mDocTp = "$" Then
            sx_PutString("F_CLASS", "$")
            sx_PutString("F_CC_NUM", "DINHEIRO")
        End If
        sx_PutString("F_CONDIT", "")
        sx_PutString("F_COND_NM", "")

        sx_PutString("F_ENTREGA", "")
        sx_PutDouble("F_RATE", 0)
        sx_PutString("F_DEPT", sDept.EditText)
        sx_PutDateString("F_ENTRY_DT", Today.ToShortDateString)

        sx_PutString("F_TRANSP", sTransp.Text)
        sx_PutString("F_CARG", sLocCarga.Text)
        sx_PutDateString("F_CARG_DT", sCargDt.Text)
        sx_PutString("F_CARG_HR", sCargHr.Text)
        sx_PutString("F_DCARG", sLocDecarg.Text)
        sx_PutDouble("F_PRINT", 0)
        sx_PutString("F_GROUP", sGroup.Text)
        sx_PutString("F_TERMID", mTermId)
        sx_PutString("F_AGRUPA", "")
        sx_PutDouble("F_DIV", 0)
        sx_PutDouble("F_DIV_I", 0)
        If mDocTp = "C" Then
            sx_PutString("F_PED_MTV", sMotivo.Text)
        End If
        sx_PutString("F_LOCAL", sEntregaLocal.Text)
        ' The delivery address fields are written only when the delivery code is not "00". That is
        ' the code btnSede sets when goods go to the main address, so in that case F_LOCAL alone
        ' marks the delivery place.
        If sEntregaLocal.Text <> "00" Then
            sx_PutString("F_LADDR_1", sEntregaAddr1.Text)
            sx_PutString("F_LADDR_2", sEntregaAddr2.Text)
            sx_PutString("F_LCITY", sEntregaCity.Text)
            sx_PutString("F_LPOSTAL", sEntregaPostal.Text)
            sx_PutString("F_LPTL_NM", sEntregaPtlNm.Text)
            sx_PutString("F_LCOUNTRY", sEntregaCountry.Text)
        End If
        sx_PutDouble("F_DESCT_PP", 0)
        sx_PutDouble("F_LIM_PP", 0)
        sx_PutDouble("F_CAMBIOX", 0)
        sx_PutDouble("F_INSUR", 0)
        sx_PutDouble("F_RECVD", 0)
        sx_PutDouble("F_SUS", 0)
        sx_PutDouble("F_CASH", 0)
        sx_PutDouble("F_WEIGHT", 0)
        ' When the box is checked F_C_REC becomes "N", otherwise it becomes a single space.
        If cbContasReceber.Checked Then
            sx_PutString("F_C_REC", "N")
        Else
            sx_PutString("F_C_REC", Space(1))
        End If

        ' The record number is kept in mFctRec (taken before the commit) and in mPointer1 (taken
        ' after it), because the table is closed right away and its position would otherwise be
        ' lost.
        mFctRec = sx_RecNo()
        sx_Commit()
        sx_Unlock(sx_RecNo)
        mPointer1 = sx_RecNo()
        sx_Close()
        ' Notes are stored separately under "F" and the document number, and only when they are
        ' not blank.
        If Trim(sNotes.Text) <> "" Then
            xSaveNotes("F", mNumber, Trim(sNotes.Text))
        End If
        ' For client code "99999999", the client details typed on screen are stored in fPCF999
        ' against the document number instead of being written to the client table.
        If mCliCode = "99999999" Then
            XUSE(fPCF999, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("C_NUMBER", mNumber)
            sx_PutDateString("C_DATE", sDate.Text)
            sx_PutString("C_NAME", mCliName)
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_COMP_REG", sReg.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            sx_Commit()
            sx_Unlock(sx_RecNo)
            sx_Close()
        Else
            ' For a registered client with mNoContrib set, the tax number and company registration
            ' are copied back to the client record located by a seek on PCFCLI1.
            If mNoContrib = True Then
                'Tries to update client
                XUSE(fPCFCLI, "RW")
                sx_SetOrder(sx_TagArea("PCFCLI1"))
                sx_Seek(mCliCode)
                sx_Rlock(sx_RecNo)
                sx_PutString("C_SIN", sSin.Text)
                sx_PutString("C_COMP_REG", sReg.Text)
                sx_Commit()
                sx_Close()
            End If
        End If
        ' This form stays hidden while PCF120 runs modally, and is disposed only after that dialog
        ' returns.
        Me.Hide()
        Dim p As New PCF120
        p.ShowDialog()
        Me.Dispose()   ' hidden while the next screen was open; disposed now, as first written (Mono: a disposed owner breaks that screen's menus)
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Escape closes the form, and Tab queues a Home keystroke. Every other key is passed to
    ''' xSetKey.
    ''' </summary>
    Private Sub PCFL21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If
        If e.KeyCode = Keys.Tab Then
            SendKeys.Send("{HOME}")
            Exit Sub
        End If
        xSetKey(e.KeyCode)
    End Sub
    ''' <summary>
    ''' Attaches hint texts to the entry fields, creating a new ToolTip component on each call.
    ''' </summary>
    Public Function xSetTooltips()
        Dim Tips As New ToolTip
        Dim mDT = "Document Date"
        Dim mDRef = "Document refrence (e.g. Cliente Order 1234/99)"
        Dim mPrazo = "Agreeded payment period"
        Dim mMetodo = "Method of payment (e.g.: Cheque, Wire Transfer, Cash, etc.)"
        Dim mComiss = "Salesperson that was resposible for this sale"
        Dim mDiscount = "Global Discount"
        Dim mNotes = "Remarks about this document"
        Dim mCurrency = "GBP, EUR, USD, etc."
        Dim mRate = "For currencies that are not GBP enter the exchange rate here"
        Tips.SetToolTip(sDate, mDT)
        Tips.SetToolTip(sRef, mDRef)
        Tips.SetToolTip(sPrazo, mPrazo)
        Tips.SetToolTip(sMethod, mMetodo)
        Tips.SetToolTip(sVend, mComiss)
        Tips.SetToolTip(sDown, mDiscount)
        Tips.SetToolTip(sNotes, mNotes)
        Tips.SetToolTip(sMoeda, mCurrency)
        Tips.SetToolTip(sCambio, mRate)
    End Function
    ''' <summary>
    ''' Choosing GBP sets the rate to 1 without any network access. Any other currency fetches a
    ''' rate, and any failure (a network error or an unexpected response) is shown as a message
    ''' while the previous rate stays in the field.
    ''' </summary>
    Private Sub sMoeda_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange
        If sMoeda.EditText = "GBP" Then
            sCambio.Text = 1
            sCambio.Refresh()
        Else
            Try
                getExchangeRate110()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, mSystemName)
            End Try
            sCambio.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Finds the client's record and stores its number in mPointerP2 before the client card opens.
    ''' If the seek finds nothing, mPointerP2 keeps whatever value it held before.
    ''' </summary>
    Private Sub btnCliObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliObs.Click
        Dim X = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Found = True Then
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()
        Dim f As New PCFCLI_Ficha
        f.ShowDialog()
    End Sub
    ''' <summary>
    ''' Looks up the delivery address using the key formed by the client code followed by the
    ''' selected delivery code. The on-screen fields are overwritten only when the seek does not
    ''' leave the table at end of file.
    ''' </summary>
    Private Sub sLocal_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sLocal.SelChange
        Dim mEntrega = sLocal.EditText
        Dim X = XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode & mEntrega)
        If sx_Eof = False Then
            sEntregaLocal.Text = sx_GetString("A_LOCAL")
            sEntregaAddr1.Text = sx_GetString("A_ADDR_1")
            sEntregaAddr2.Text = sx_GetString("A_ADDR_2")
            sEntregaCity.Text = sx_GetString("A_CITY")
            sEntregaPostal.Text = sx_GetString("A_POSTAL")
            sEntregaPtlNm.Text = sx_GetString("A_PTL_NM")
            sEntregaCountry.Text = sx_GetString("A_COUNTRY")
        End If
        sx_Close()

    End Sub
    ''' <summary>
    ''' Copies the main address into the delivery fields under code "00", which means the save step
    ''' does not write the F_L address fields.
    ''' </summary>
    Private Sub btnSede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSede.Click
        sEntregaLocal.Text = "00"
        sEntregaAddr1.Text = sAddr1.Text
        sEntregaAddr2.Text = sAddr2.Text
        sEntregaCity.Text = sCity.Text
        sEntregaPostal.Text = sPostal.Text
        sEntregaPtlNm.Text = sPtlNm.Text
        sEntregaCountry.Text = sCountry.Text
    End Sub
    ''' <summary>
    ''' Writes the contact details back to the client record only when it is found. Fax goes into
    ''' C_PHONE2 and the email goes into C_PHONE3 in lower case.
    ''' </summary>
    Private Sub btnSaveCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCli.Click
        Dim X = XUSE(fPCFCLI, "RW")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Found = True Then
            sx_PutString("C_SIN", sSin.Text)
            sx_PutString("C_ADDR_1", sAddr1.Text)
            sx_PutString("C_ADDR_2", sAddr2.Text)
            sx_PutString("C_CITY", sCity.Text)
            sx_PutString("C_POSTAL", sPostal.Text)
            sx_PutString("C_PTL_NM", sPtlNm.Text)
            sx_PutString("C_COUNTRY", sCountry.Text)
            sx_PutString("C_PHONE1", sPhone.Text)
            sx_PutString("C_PHONE2", sFax.Text)
            sx_PutString("C_PHONE3", sEmail.Text.ToLower())
            sx_PutString("C_PHONE4", sMovel.Text)
            sx_Commit()
        End If
        sx_Close()
    End Sub
    ''' <summary>
    ''' For GBP the rate field is hidden and mCambio becomes 1. Otherwise a quote for the selected
    ''' currency against GBP is requested over HTTP, and the comma-separated response is read with
    ''' the second field taken as the rate.
    ''' </summary>
    Public Function getExchangeRate110()
        Dim Request As WebRequest
        Dim URL
        ' Source Currency | Target Currency

        Select Case sMoeda.EditText
            Case "GBP"
                sCambio.Visible = False
                lblCambio.Visible = False
                mCambio = 1
            Case Else
                URL = "http://download.finance.yahoo.com/d/quotes.csv?s=" + sMoeda.EditText + "GBP=X&f=sl1d1t1c1ohgv&e=.csv"

                Request = WebRequest.Create(URL)

                Request.Credentials = CredentialCache.DefaultCredentials

                Dim Response As WebResponse = Request.GetResponse()
                Dim dataStream As Stream = Response.GetResponseStream()

                Dim reader As New StreamReader(dataStream)
                Dim results As String = reader.ReadToEnd()
                reader.Close()
                Response.Close()
                ' A response with fewer than two fields makes resultsArray(1) throw, and
                ' sMoeda_SelChange catches that and shows the message.
                Dim resultsArray As String() = Split(results, ",")
                Dim myResults As String = ""
                myResults = resultsArray(1)
                ' Example: a second field of "1.2345" becomes "1,2345" when mDecPoint is ",", so
                ' that CDbl parses it under a comma-decimal locale.
                If mDecPoint = "," Then
                    myResults = Replace(myResults, ".", ",", , , vbBinaryCompare)
                End If
                Dim dblResults As Double = CDbl(myResults)
                ' Regional detection is turned off so that the field uses mDecSym and mDecSep and
                ' shows the rate with 4 decimals.
                sCambio.NumberDetectRegionalOptions = False
                sCambio.NumberDigitGroupingSymbol = "~"
                sCambio.NumberDecimalSymbol = mDecSym
                sCambio.NumberDigitGroupingSymbol = mDecSep
                sCambio.NumberOfDecimalDigits = 4
                sCambio.Text = dblResults
                lblCambio.Visible = True
                sCambio.Visible = True
        End Select
    End Function
    ''' <summary>
    ''' Each maintenance button opens its dialog modally and reloads the matching combo afterwards,
    ''' so changes made there appear without reopening this form.
    ''' </summary>
    Private Sub btnDept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDept.Click
        Dim d As New PCFTAB_Departments
        d.ShowDialog()
        xLoadDepts()
    End Sub
    Private Sub btnMethods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMethods.Click
        Dim m As New PCFTAB_Metodos_Pag
        m.ShowDialog()
        xLoadMethods()
    End Sub
    Private Sub btnVend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVend.Click
        Dim v As New PCFTAB_Salesmen
        v.ShowDialog()
        xLoadVends()
    End Sub
    ''' <summary>
    ''' mTabela is set to "M" before PCFTAB_Tabelas opens, and the reasons combo is reloaded after
    ''' it closes.
    ''' </summary>
    Private Sub btnReasons_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReasons.Click
        mTabela = "M"
        Dim m As New PCFTAB_Tabelas
        m.ShowDialog()
        xLoadReasons()
    End Sub
    Private Sub btnCurr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurr.Click
        Dim m As New PCFTAB_Currencies_Table
        m.ShowDialog()
        xLoadMoedas()
    End Sub
    Private Sub btnLocais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocais.Click
        Dim v As New PCFCLI_Addresses
        v.ShowDialog()
        xLoadLocais()
    End Sub
    ''' <summary>
    ''' Fills the payment-method combo from fPCFMET in table order, with code in column 0 and name
    ''' in column 1. MaxVisible equals the record count so the whole list shows, and an empty table
    ''' leaves the combo empty.
    ''' </summary>
    Public Function xLoadMethods()
        Dim X = XUSE(fPCFMET, "SHARE")
        Dim mReco = sx_RecCount
        sMethod.AllHeaderCaptions = "Cod" & ";" & "Method"
        sMethod.MaxVisible = sx_RecCount
        sx_GoTop()
        ' Rows are filled by index starting at 0, which matches the rows AddRow creates only if
        ' the list starts empty, so it is emptied first.
        mLinha = 0
        sMethod.Clear()
        While sx_Eof() = False
            sMethod.AddRow()
            sMethod.set_ItemText(mLinha, 0, sx_GetString("C_CODE"))
            sMethod.set_ItemText(mLinha, 1, sx_GetString("C_NAME"))
            mLinha += 1
            sx_Skip(1)
        End While
        sx_Close()
    End Function
    ''' <summary>
    ''' Follows the same pattern for salespeople. mLinha is a form-level counter shared by every
    ''' loader, so each loader resets it to 0 and clears its combo before adding rows.
    ''' </summary>
    Public Function xLoadVends()
        Dim X = XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod" & ";" & "Salesperson"
        Dim mReco = sx_RecCount
        sVend.MaxVisible = mReco
        sx_GoTop()
        mLinha = 0
        sVend.Clear()
        While sx_Eof() = False
            sVend.AddRow()
            sVend.set_ItemText(mLinha, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(mLinha, 1, sx_GetString("A_NAME"))
            mLinha += 1
            sx_Skip(1)
        End While
        sx_Close()
    End Function
    ''' <summary>
    ''' The currency combo holds the C_MOEDA code in column 0 and the name in column 1, although
    ''' only one header caption is given.
    ''' </summary>
    Public Function xLoadMoedas()
        Dim X = XUSE(fPCFCMB, "SHARE")
        Dim mReco = sx_RecCount
        sMoeda.AllHeaderCaptions = "Currency"
        sMoeda.MaxVisible = mReco
        Dim mArray(mReco) As String
        sx_GoTop()
        mLinha = 0
        sMoeda.Clear()
        While sx_Eof() = False
            sMoeda.AddRow()
            sMoeda.set_ItemText(mLinha, 0, sx_GetString("C_MOEDA"))
            sMoeda.set_ItemText(mLinha, 1, sx_GetString("C_NAME"))
            mLinha += 1
            sx_Skip(1)
        End While
        sx_Close()
    End Function
End Class
