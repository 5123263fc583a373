Imports System.Globalization

''' <summary>
''' Desk calculator opened from every list's Utilities menu: digits, decimal point, + - * /, =,
''' C (clear), back-space and sign change, by mouse or keyboard. Operations chain left to right
''' (2 + 3 * 4 = 20), as on a pocket calculator. Decimal arithmetic, so 0.1 + 0.2 shows 0.3.
''' </summary>
Public Class PCFCAL

    Dim mAcc As Decimal = 0          ' value left of the pending operator
    Dim mOp As String = ""           ' pending operator, "" when none
    Dim mNewEntry As Boolean = True  ' the next digit starts a new number
    Dim mError As Boolean = False
    Dim inv As CultureInfo = CultureInfo.InvariantCulture

    Private Function xValue() As Decimal
        Return Decimal.Parse(sDisplay.Text, NumberStyles.Float, inv)
    End Function

    Private Sub xShow(ByVal v As Decimal)
        ' Round to 12 decimals and drop trailing zeros: 10 / 4 shows 2.5.
        v = Math.Round(v, 12)
        sDisplay.Text = v.ToString("0.############", inv)
    End Sub

    Private Sub xDigit(ByVal d As String)
        If mError Then xClear()
        If mNewEntry Then
            sDisplay.Text = IIf(d = ".", "0.", d)
            mNewEntry = False
        ElseIf d = "." Then
            If InStr(sDisplay.Text, ".") = 0 Then sDisplay.Text &= "."
        ElseIf sDisplay.Text = "0" Then
            sDisplay.Text = d
        ElseIf Len(sDisplay.Text) < 20 Then
            sDisplay.Text &= d
        End If
    End Sub

    ''' <summary>
    ''' Applies the pending operator to the accumulator and the display. Division by zero or an
    ''' overflow shows "Error" until the next key.
    ''' </summary>
    Private Function xCompute() As Boolean
        Dim v As Decimal = xValue()
        Try
            Select Case mOp
                Case "+" : mAcc = mAcc + v
                Case "-" : mAcc = mAcc - v
                Case "*" : mAcc = mAcc * v
                Case "/" : mAcc = mAcc / v
                Case Else : mAcc = v
            End Select
            xShow(mAcc)
            Return True
        Catch ex As Exception When TypeOf ex Is DivideByZeroException OrElse TypeOf ex Is OverflowException
            sDisplay.Text = "Error"
            mError = True
            mOp = ""
            mNewEntry = True
            Return False
        End Try
    End Function

    Private Sub xOperator(ByVal op As String)
        If mError Then Exit Sub
        ' Pressing two operators in a row only replaces the pending one.
        If Not (mNewEntry And mOp <> "") Then
            If Not xCompute() Then Exit Sub
        End If
        mOp = IIf(op = "=", "", op)
        mNewEntry = True
    End Sub

    Private Sub xClear()
        mAcc = 0 : mOp = "" : mNewEntry = True : mError = False
        sDisplay.Text = "0"
    End Sub

    Private Sub xBack()
        If mError Or mNewEntry Then Exit Sub
        Dim t As String = sDisplay.Text
        t = Mid(t, 1, Len(t) - 1)
        If t = "" Or t = "-" Then t = "0"
        sDisplay.Text = t
    End Sub

    Private Sub Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        xDigit(CType(sender, Button).Text)
    End Sub

    Private Sub Operator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click, btnSub.Click, btnMul.Click, btnDiv.Click, btnEq.Click
        xOperator(CType(sender, Button).Text)
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        xClear()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        xBack()
    End Sub

    Private Sub btnSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSign.Click
        If mError Then Exit Sub
        xShow(-xValue())
        ' After "=" the sign change works on the result, which then stands as a new entry.
        If mOp = "" Then mAcc = xValue()
    End Sub

    ''' <summary>
    ''' Keyboard: digits, "." or ",", + - * /, Enter or "=", Escape (clear), Back-space.
    ''' </summary>
    Private Sub PCFCAL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim c As String = e.KeyChar
        If c >= "0" And c <= "9" Then
            xDigit(c)
        ElseIf c = "." Or c = "," Then
            xDigit(".")
        ElseIf InStr("+-*/=", c) > 0 Then
            xOperator(c)
        ElseIf c = vbCr Then
            xOperator("=")
        ElseIf c = Chr(27) Then
            xClear()
        ElseIf c = vbBack Then
            xBack()
        Else
            Exit Sub
        End If
        e.Handled = True
    End Sub

    Private Sub PCFCAL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        xClear()
        ' Keeps Enter from "clicking" the focused button as well as computing.
        btnEq.Select()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Enter would otherwise click the focused button instead of reaching KeyPress.
        If keyData = Keys.Enter Then
            xOperator("=")
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
