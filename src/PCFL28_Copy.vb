' Copies the line items of another order or quotation into the document currently open in
' RobotNet.mNumber. On load, the form labels the source type from RobotNet.mFunction. OK validates
' the typed source number, checks that it exists, asks for confirmation and then hands the copy to
' xCopyItems.
Imports Apollo.ApolloAPI

Partial Public Class PCFL28_Copy

    Dim xDoc As String   'Doc to Copy

    Private Sub PCFL28_Copy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any function other than "Orç" is labelled as an order.
        If RobotNet.mFunction = "Orç" Then
            xDoc = "Quotation"
        Else
            xDoc = "Order"
        End If
        Label1.Text = xDoc
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim x As Object

        If Trim(sFromNum.Text) = "" Then
            MsgBox("Please, entre o número de " & xDoc, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Stops a document from being copied onto itself, using an exact text comparison.
        If sFromNum.Text = RobotNet.mNumber Then
            MsgBox("Não pode Copyr Documento para si mesmo", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Opens the header table shared and seeks the number on its index tag; Eof after the seek
        ' means no match. The table is closed on both paths before copying.
        If RobotNet.mFunction = "Enc" Then
            XUSE(RobotNet.fPCFECL, "SHARE")
            sx_SetOrder(sx_TagArea("PCFECL1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof() Then
                MsgBox("Encomenda does not exist", MsgBoxStyle.Exclamation)
                sx_Close()
                Exit Sub
            End If
            sx_Close()
        ElseIf RobotNet.mFunction = "Orç" Then
            XUSE(RobotNet.fPCFORC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFORC1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof() Then
                MsgBox("Orçamento does not exist", MsgBoxStyle.Exclamation)
                sx_Close()
                Exit Sub
            End If
            sx_Close()
        End If

        Dim y As Object
        ' Any answer other than No goes ahead with the copy.
        If MsgBox("Copy " & xDoc & sFromNum.Text & " para a " & RobotNet.mDocName & RobotNet.mNumber & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.No Then

            If RobotNet.mFunction = "Enc" Then
                y = xCopyEnc()
            ElseIf RobotNet.mFunction = "Orç" Then
                y = xCopyOrc()
            End If

            ' y is shown as the number of items copied.
            MsgBox(y & "items de " & xDoc & sFromNum.Text & " foram Copydos para o Documento " & RobotNet.mNumber)
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Each wrapper passes xCopyItems the item table, its index tag and a field name for its
    ''' document type.
    ''' </summary>
    Function xCopyEnc()
        Return xCopyItems(fPCFICL, "PCFICL1", "I_NUMBER")
    End Function

    Function xCopyOrc()
        Return xCopyItems(fPCFITE, "PCFITE1", "I_ORCAM")
    End Function


End Class
