Imports Apollo.ApolloAPI

''' <summary>
''' Test 1, code generation: makes the EAN-13 bar code of a product (country prefix 560 and the
''' digits of the product code, with its check digit), draws its bars and can keep it in P_BARRAS.
''' </summary>
Public Class Teste_01_Gera_Codigo
    ''' <summary>
    ''' Holds the last generated 13-digit code; it stays empty until Generate succeeds, and the save
    ''' button does nothing while it is empty.
    ''' </summary>
    Private mCode As String = ""
    ''' <summary>
    ''' Left-hand odd-parity (L) patterns of EAN-13 for digits 0 to 9, seven modules each; xModules
    ''' derives the G and right-hand patterns from them.
    ''' </summary>
    Private Shared ReadOnly L() As String = {"0001101", "0011001", "0010011", "0111101", "0100011", "0110001", "0101111", "0111011", "0110111", "0001011"}
    ''' <summary>
    ''' Indexed by the first digit, which is not drawn but sets which of the six left digits use L
    ''' or G; with prefix 560 the row is "LGGLLG".
    ''' </summary>
    Private Shared ReadOnly Parity() As String = {"LLLLLL", "LLGLGG", "LLGGLG", "LLGGGL", "LGLLGG", "LGGLLG", "LGGGLL", "LGLGLG", "LGLGGL", "LGGLGL"}

    Private Sub Teste_01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 1 - Generate Code" : Label1.Text = "Product" : Label2.Text = "EAN-13"
        sText2.ReadOnly = True : btnGo.Text = "Generate" : btnGo2.Text = "Save in product"
        sOut.Visible = False : Pic.Visible = True : Pic.BackColor = Color.White
    End Sub

    ''' <summary>Check digit of 12 digits: weights 1 and 3 from the left.</summary>
    Friend Shared Function xCheckDigit(ByVal d12 As String) As Integer
        Dim s As Integer = 0
        ' Mod binds before minus, and the outer Mod turns 10 into 0. Example: 560000000123 sums
        ' 5+18+3+2+9 = 37, giving (10 - 7) Mod 10 = 3.
        For i As Integer = 0 To 11 : s += CInt(d12.Substring(i, 1)) * IIf(i Mod 2 = 0, 1, 3) : Next
        Return (10 - s Mod 10) Mod 10
    End Function

    ''' <summary>The 95 modules of an EAN-13 code ("1" bar, "0" space).</summary>
    Friend Shared Function xModules(ByVal c As String) As String
        Dim p As String = Parity(CInt(c.Substring(0, 1))), m As String = "101"
        For i As Integer = 1 To 6
            Dim b As String = L(CInt(c.Substring(i, 1)))
            ' Complementing an L pattern gives the right-hand pattern, and reversing that gives
            ' the G pattern.
            If p.Substring(i - 1, 1) = "G" Then b = StrReverse(b.Replace("0", "x").Replace("1", "0").Replace("x", "1"))
            m &= b
        Next
        m &= "01010"
        ' Right-hand digits use the complement of L with no reversal.
        For i As Integer = 7 To 12 : m &= L(CInt(c.Substring(i, 1))).Replace("0", "x").Replace("1", "0").Replace("x", "1") : Next
        ' 3 + 42 + 5 + 42 + 3 gives the 95 modules.
        Return m & "101"
    End Function

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim d As String = ""
        For Each ch As Char In sText1.Text
            If Char.IsDigit(ch) Then d &= ch
        Next
        If d = "" Then MsgBox("The product code has no digits", MsgBoxStyle.Exclamation) : Exit Sub
        ' Only the last nine digits are kept, zero-padded on the left, so "ABC-123" becomes
        ' 560000000123 and mCode 5600000001233.
        d = "560" & Strings.Right(StrDup(9, "0"c) & d, 9)
        mCode = d & xCheckDigit(d)
        sText2.Text = mCode
        Dim bmp As New Bitmap(Pic.Width, Pic.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            ' Each module is w pixels wide, at least 1, inside 20-pixel margins; a 325-pixel box
            ' gives 285 \ 95 = 3.
            Dim m As String = xModules(mCode), w As Integer = Math.Max(1, (Pic.Width - 40) \ 95)
            For i As Integer = 0 To 94
                If m.Substring(i, 1) = "1" Then g.FillRectangle(Brushes.Black, 20 + i * w, 20, w, Pic.Height - 70)
            Next
            g.DrawString(mCode, New Font("Courier New", 14), Brushes.Black, 20, Pic.Height - 45)
        End Using
        Pic.Image = bmp
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        If mCode = "" Then Exit Sub
        XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' An exact compare of the trimmed code follows the seek, so end of file or a different key
        ' both count as a missing product.
        sx_Seek(Trim(sText1.Text))
        If sx_Eof() <> 0 OrElse Trim(sx_GetString("P_PRODUCT")) <> Trim(sText1.Text) Then
            sx_Close() : MsgBox("Product does not exist", MsgBoxStyle.Exclamation) : Exit Sub
        End If
        sx_Rlock(sx_RecNo()) : sx_PutString("P_BARRAS", mCode) : sx_Commit() : sx_Unlock(sx_RecNo())
        sx_Close()
        MsgBox("Bar code " & mCode & " kept in product " & Trim(sText1.Text), MsgBoxStyle.Information)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
