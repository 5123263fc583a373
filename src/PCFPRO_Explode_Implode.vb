Imports Apollo.ApolloAPI

''' <summary>
''' Bills of material of the product at mPointerP2. "Explode" (mFunction) lists its components, the
''' lines of PCFEDI whose I_ESTRUCT is the product, and with All levels the components of those
''' that have a bill of their own, quantities multiplied down the levels; "Implode" lists the bills
''' that use the product (I_PROD1), and the bills that use those.
''' </summary>
Public Class PCFPRO_Explode_Implode

    Private mExplode As Boolean
    ' Every line of PCFEDI: structure, component, quantity, unit price, cost.
    Private mLines As New List(Of Object())
    Private aP As Integer

    Private Sub PCFPRO_Explode_Implode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        mExplode = (mFunction <> "Implode")
        XUSE(fPCFEDI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            mLines.Add(New Object() {Trim(sx_GetString("I_ESTRUCT")), Trim(sx_GetString("I_PROD1")), sx_GetDouble("I_QUANT"), sx_GetDouble("I_UNIT"), sx_GetDouble("I_CUSTO")})
            sx_Skip(1)
        Loop
        sx_Close()
        ' Ticking All levels shows the list.
        cbLevels.Checked = True
    End Sub

    Private Sub Show_Data()
        Grid1.Rows.Count = 1
        If Not xProLoad() Then Exit Sub
        lHeader.Text = IIf(mExplode, xLang("Componentes de ", "Components of ", "Componentes de ", "???"), xLang("Utilizações de ", "Usages of ", "Utilizaciones de ", "???")) & mProduct & " - " & mProdName
        aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        xLevel(mProduct, 1, 1, New List(Of String) From {mProduct})
        sx_Close()
        If Grid1.Rows.Count = 1 Then
            Grid1.AddItem(vbTab & "" & vbTab & "" & vbTab & IIf(mExplode, xLang("Sem estrutura", "No bill of materials", "Sin estructura", "???"), xLang("Não é usado em estruturas", "Not used in any bill of materials", "No se usa en estructuras", "???")))
        End If
    End Sub

    ''' <summary>One level below (explode) or above (implode) mCode; mPath stops a bill that contains itself.</summary>
    Private Sub xLevel(ByVal mCode As String, ByVal mLevel As Integer, ByVal mMult As Double, ByVal mPath As List(Of String))
        For Each l As Object() In mLines
            Dim mNext As String = IIf(mExplode, l(1), l(0))
            If CStr(IIf(mExplode, l(0), l(1))) <> mCode Then Continue For
            Dim q As Double = l(2)
            Dim mName As String = "???", mStock As Double = 0
            sx_Seek(mNext)
            If sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = mNext Then
                mName = Trim(sx_GetString("P_NAME")) : mStock = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            End If
            Grid1.AddItem(vbTab & mLevel & vbTab & New String(" "c, 2 * (mLevel - 1)) & mNext & vbTab & mName & vbTab & xFmtQ(q) & vbTab & _
                          xFmtQ(q * mMult) & vbTab & xFmtP(l(3)) & vbTab & xFmtP(l(4)) & vbTab & xFmtQ(mStock))
            If cbLevels.Checked AndAlso Not mPath.Contains(mNext) AndAlso mLevel < 20 Then
                mPath.Add(mNext)
                ' Explosion multiplies the quantities down; implosion shows each bill's own quantity.
                xLevel(mNext, mLevel + 1, IIf(mExplode, mMult * q, 1), mPath)
                mPath.Remove(mNext)
            End If
        Next
    End Sub

    Private Sub cbLevels_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLevels.CheckedChanged
        Show_Data()
    End Sub

    Private Sub btnSwap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwap.Click
        mExplode = Not mExplode
        Show_Data()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
