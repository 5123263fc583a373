''' <summary>
''' Deletes the received payment at record mPointer1 of PCFREC: the PCF592_View_Item_Recebido screen
''' showing it (without moving to other payments) with a Delete button. Deleting reopens the
''' documents it paid and removes its lines, current account entry, cheque and bill
''' (rcUndoReceipt).
''' </summary>
Public Class PCF583_Delete_Received_Payment
    Inherits PCF592_View_Item_Recebido

    Private Sub PCF583_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnNext.Visible = False
        btnPrev.Visible = False
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim mMsg As String = "Delete payment " & Trim(sRecibo.Text) & " of " & Trim(sCliName.Text) & ", " & Trim(sValue.Text) & "?" & vbCrLf &
                             "The documents it paid become open again."
        If MsgBox(mMsg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        If rcUndoReceipt(CInt(mPointer1), False, Today, "") Then
            MsgBox("Payment deleted.", MsgBoxStyle.Information, mSystemName)
            mPointer = 0
        Else
            MsgBox("Payment not found.", MsgBoxStyle.Exclamation, mSystemName)
        End If
        Me.Close()
    End Sub

End Class
