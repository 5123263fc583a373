Imports Apollo.ApolloAPI

''' <summary>
''' Search by client (or supplier, mFindInd "For") for the list that opened it (mModulo): finds the
''' first document of that client in the list's client order and hands it back as mPointer, with
''' mSeq = 3 (client order). The code or the start of the name may be given.
''' </summary>
Public Class PCFL85_Pesquisa_Cliente

    ' Table, client-order tag and client field of each list's documents.
    Private Function xDocTable(ByRef mTag As String, ByRef mField As String) As String
        Select Case mModulo
            Case "PCFL80" : mTag = "PCFECL5" : mField = "E_CLIENT" : Return fPCFECL
            Case "PCFK80" : mTag = "PCFORC2" : mField = "K_CLIENT" : Return fPCFORC
            Case "PCF180" : mTag = "PCFFCT2" : mField = "F_CLIENT" : Return fPCFFCT
            Case "PCF580" : mTag = "PCFREC1" : mField = "R_CLIENT" : Return fPCFREC
            Case "PCF280" : mTag = "PCFENT2" : mField = "F_CLIENT" : Return fPCFENT
            Case "PCF780" : mTag = "PCFPAG1" : mField = "R_ACCOUNT" : Return fPCFPAG
        End Select
        Return ""
    End Function

    Private Sub PCFL85_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = IIf(mFindInd = "For", "Find a Supplier", "Find a Client")
        ToolTip1.SetToolTip(tbCode, "Enter the code, or the first letters of the name")
    End Sub

    ''' <summary>Code of the client/supplier given by code or by the start of its name ("" if none).</summary>
    Private Function xFindCode(ByVal mText As String) As String
        Dim mFor As Boolean = (mFindInd = "For")
        XUSE(IIf(mFor, fPCFFOR, fPCFCLI), "SHARE")
        Dim fCode As String = IIf(mFor, "F_SUPPLIER", "C_CLIENT"), fName As String = IIf(mFor, "F_NAME", "C_NAME")
        sx_SetOrder(sx_TagArea(IIf(mFor, "PCFFOR1", "PCFCLI1")))
        sx_Seek(mText)
        Dim mCode As String = ""
        If sx_Eof() = 0 AndAlso Trim(sx_GetString(fCode)) = mText Then
            mCode = sx_GetString(fCode)
        Else
            sx_SetOrder(sx_TagArea(IIf(mFor, "PCFFOR2", "PCFCLI2")))
            sx_SetSoftSeek(-1) : sx_Seek(mText) : sx_SetSoftSeek(0)
            If sx_Eof() = 0 AndAlso UCase(sx_GetString(fName)).StartsWith(mText) Then mCode = sx_GetString(fCode)
        End If
        If mCode <> "" Then lblName.Text = Trim(sx_GetString(fName))
        sx_Close()
        Return mCode
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mText As String = Trim(tbCode.Text)
        If mText = "" Then tbCode.Focus() : Exit Sub
        Dim mTag As String = "", mField As String = ""
        Dim mFile As String = xDocTable(mTag, mField)
        If mFile = "" Then
            MsgBox("Search by client in " & mModulo & " not implemented yet") : Me.Dispose() : Exit Sub
        End If
        Dim mCode As String = xFindCode(mText)
        If mCode = "" Then MsgBox("does not exist", 48) : tbCode.Focus() : Exit Sub
        XUSE(mFile, "SHARE")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek(mCode)
        If sx_Eof() <> 0 OrElse sx_GetString(mField) <> mCode Then
            sx_Close()
            MsgBox(Trim(mCode) & " " & lblName.Text & ": no documents", 48)
            Exit Sub
        End If
        ' The list shows from mPointer in client order.
        mPointer = sx_RecNo()
        mSeq = 3
        sx_Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
