Imports Apollo.ApolloAPI
Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the sRegion list from fPCFREG in file order, one row per record, starting at row index
    ''' 0.
    ''' </summary>
    Function xLoadRegions()
        XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Region"
        Dim i
        Dim Cont
        Cont = sx_RecCount()
        ' MaxVisible is set to the record count so every region shows without scrolling.
        sRegion.MaxVisible = Cont
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.set_ItemText(i, 0, sx_GetString("R_CODE"))
            sRegion.set_ItemText(i, 1, sx_GetString("R_NAME"))
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()
    End Function

    Function xLoadLocais()
        sLocal.AllHeaderCaptions = "Cod;Local"
        ' The file is opened exclusively because sx_Reindex rebuilds the PCFALT1 index before the
        ' seek by client code.
        XUSE(fPCFALT, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Reindex()
        sx_Seek(mCliCode)
        Dim sCont
        sCont = 0
        ' Stops at the first record of another client or at end of file. A client with no
        ' locations leaves sLocal empty and MaxVisible at 0.
        While sx_GetString("A_CLIENT") = mCliCode And sx_Eof() = 0
            sLocal.AddRow()
            sLocal.set_ItemText(sCont, 0, sx_GetString("A_LOCAL"))
            sLocal.set_ItemText(sCont, 1, sx_GetString("A_ADDR_1"))
            sCont = sCont + 1
            sx_Skip(1)
        End While
        sx_Close()
        sLocal.MaxVisible = sCont
    End Function

    Private Sub sMoeda_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMoeda.SelChange
        ' GBP sets the rate to 1 without a lookup. For other currencies a failed lookup shows its
        ' message, and sCambio keeps its previous value.
        If sMoeda.EditText = "GBP" Then
            Me.sCambio.Text = 1.0
            sCambio.Refresh()
        Else
            Try
                getExchangeRate112()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            sCambio.Refresh()
        End If
    End Sub

    Function getExchangeRate112()
        Dim mUrl As Object, mMoeda As String

        mMoeda = sMoeda.EditText
        Select Case mMoeda
            Case "GBP"
                ' For GBP the rate field and its label are hidden and mCambio is set to 1, while
                ' sCambio.Text is not changed here.
                sCambio.Visible = False
                lblCambio.Visible = False
                mCambio = 1
            Case Else
                ' The pair is the selected code followed by GBP, so EUR requests EURGBP=X.
                mUrl = "http://download.finance.yahoo.com/d/quotes.csv?s=" & mMoeda & "GBP=X&f=sl1d1t1c1ohgv&e=.csv"
                Dim objRe As System.Net.WebRequest
                objRe = System.Net.WebRequest.Create(mUrl)
                objRe.Credentials = System.Net.CredentialCache.DefaultCredentials
                Dim ResponseStream As System.IO.Stream
                Dim streamRe As System.IO.StreamReader
                Dim objResponse As System.Net.WebResponse
                objResponse = objRe.GetResponse()
                ResponseStream = objResponse.GetResponseStream()
                streamRe = New System.IO.StreamReader(ResponseStream)

                Dim contentRe As String = streamRe.ReadToEnd()
                Dim myarr() As String
                streamRe.Close()
                objResponse.Close()
                ' The reply is split on commas, and the second field is read as the rate. A reply
                ' with fewer fields throws here.
                myarr = Split(contentRe, ",")
                Dim Tmp$
                Tmp$ = ""
                Tmp = myarr(1)
                ' With a comma decimal point, "0.8512" becomes "0,8512" so that CDbl parses it.
                If mDecPoint = "," Then
                    Tmp = Replace(Tmp, ".", ",")
                End If
                Dim rate As Double
                rate = CDbl(Tmp)
                sCambio.NumberDetectRegionalOptions = False
                sCambio.NumberDigitGroupingSymbol = "~"
                sCambio.NumberDecimalSymbol = mDecSym
                sCambio.NumberDigitGroupingSymbol = mDecSep
                sCambio.NumberOfDecimalDigits = 4
                sCambio.Text = rate
                lblCambio.Visible = True
                sCambio.Visible = True
        End Select
    End Function

End Class
