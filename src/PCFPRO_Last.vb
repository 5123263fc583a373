Imports Apollo.ApolloAPI

''' <summary>
''' Last product code: for each family (whose code starts the product codes) the number of products,
''' the highest code and the next free one (the code's number part plus one), and the same for the
''' whole file, so a new product gets the next code of its family.
''' </summary>
Public Class PCFPRO_Last

    Private Sub PCFPRO_Last_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Dim aF = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Select(aF)
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim mFam As String = Trim(sx_GetString("F_CODE")), mName As String = sx_GetString("F_NAME")
            Dim n As Integer = 0, mLast As String = ""
            If mFam <> "" Then
                sx_Select(aP)
                sx_Seek(mFam)
                Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")).StartsWith(mFam)
                    n += 1 : mLast = Trim(sx_GetString("P_PRODUCT"))
                    sx_Skip(1)
                Loop
                sx_Select(aF)
            End If
            Grid1.AddItem(vbTab & mFam & vbTab & mName & vbTab & n & vbTab & mLast & vbTab & xNextCode(mLast, mFam))
            sx_Skip(1)
        Loop
        sx_Select(aP)
        Dim mTot As Integer = 0
        sx_GoTop()
        Do While sx_Eof() = 0 : mTot += 1 : sx_Skip(1) : Loop
        sx_GoBottom()
        Dim mAll As String = IIf(sx_Eof(), "", Trim(sx_GetString("P_PRODUCT")))
        sx_CloseAll()
        Grid1.AddItem(vbTab & "*" & vbTab & xLang("Todos os produtos", "All products", "Todos los productos", "???") & vbTab & mTot & vbTab & mAll & vbTab & xNextCode(mAll, ""))
        lHeader.Text = xLang("Último código: ", "Last code: ", "Último código: ", "???") & mAll
    End Sub

    ''' <summary>"AB0099" gives "AB0100": the trailing digits plus one, same width; "" when none.</summary>
    Private Function xNextCode(ByVal mLast As String, ByVal mFam As String) As String
        If mLast = "" Then
            If mFam = "" Or mProdlen <= Len(mFam) Then Return ""
            Return mFam & New String("0"c, mProdlen - Len(mFam) - 1) & "1"
        End If
        Dim k As Integer = Len(mLast)
        Do While k > 0 AndAlso Char.IsDigit(mLast(k - 1)) : k -= 1 : Loop
        If k = Len(mLast) Then Return ""
        Dim mDigits As String = mLast.Substring(k)
        Return mLast.Substring(0, k) & (CLng(mDigits) + 1).ToString(New String("0"c, mDigits.Length))
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
