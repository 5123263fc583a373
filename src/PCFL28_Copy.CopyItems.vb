Imports Apollo.ApolloAPI

' The copy itself: the lines of order (or quotation) sFromNum are added to the order being edited
' (mNumber, header record mPointer1), numbered after its last line, pending and undelivered.
Partial Public Class PCFL28_Copy

    ''' <summary>
    ''' These fields are copied unchanged from each source line. Number, line, client, status,
    ''' delivery and dates are set separately from the target order.
    ''' </summary>
    Private Shared ReadOnly xTextFields() As String = {"I_PRODUCT", "I_DESC_1", "I_DESC_2", "I_DESC_3", "I_DESC_4", "I_IVA_TP", "I_KM", "I_MOEDA", "I_OBS", "I_PACK", "I_TAXA", "I_UN", "I_VEND"}
    Private Shared ReadOnly xNumFields() As String = {"I_QUANT", "I_UNIT", "I_DESCT", "I_DESCT2", "I_DESCT3", "I_DESCT4", "I_IVA", "I_CUSTO", "I_CAMBIO", "I_ECOVALOR", "I_PRAZOENT", "I_ROUND"}

    ''' <summary>Copies the lines of sFromNum from mFile (tag mTag, number field mNumField); returns how many.</summary>
    Private Function xCopyItems(ByVal mFile As String, ByVal mTag As String, ByVal mNumField As String) As Integer
        Dim mFrom As String = Trim(sFromNum.Text), mTo As String = Trim(RobotNet.mNumber)
        ' The source lines are held in memory, so the source file is closed before the order line
        ' file is opened for writing.
        Dim mLines As New List(Of Dictionary(Of String, Object))
        XUSE(mFile, "SHARE")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek(mFrom)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString(mNumField)) = mFrom
            Dim d As New Dictionary(Of String, Object)
            For Each f As String In xTextFields : d(f) = sx_GetString(f) : Next
            For Each f As String In xNumFields : d(f) = sx_GetDouble(f) : Next
            mLines.Add(d)
            sx_Skip(1)
        Loop
        sx_Close()
        ' With no source lines nothing is written, the totals are not recalculated, and 0 is
        ' returned.
        If mLines.Count = 0 Then Return 0
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        ' Client, reference, location and both dates come from the target order's header, not from
        ' the copied lines.
        Dim mCli As String = sx_GetString("E_CLIENT"), mRef As String = sx_GetString("E_ENCNUM"), mLoc As String = sx_GetString("E_LOCAL")
        Dim dEnc As Date = xx_GetDateString("E_DATE"), dPrev As Date = xx_GetDateString("E_PREVISTA")
        sx_Close()
        XUSE(fPCFICL, "RW")
        sx_SetOrder(sx_TagArea("PCFICL1"))
        Dim mLinha As Integer = 0
        sx_Seek(mTo)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mTo
            ' Line "999" is skipped when looking for the highest line number, and a non-numeric
            ' I_LINHA counts as 0 through Val.
            If sx_GetString("I_LINHA") <> "999" Then mLinha = Math.Max(mLinha, CInt(Val(sx_GetString("I_LINHA"))))
            sx_Skip(1)
        Loop
        For Each d In mLines
            mLinha += 2
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            For Each f As String In xTextFields : sx_PutString(f, d(f)) : Next
            For Each f As String In xNumFields : sx_PutDouble(f, d(f)) : Next
            sx_PutString("I_NUMBER", mTo)
            sx_PutString("I_LINHA", Format(mLinha, "000"))
            sx_PutString("I_CLIENT", mCli)
            sx_PutString("I_ENCCLI", mRef)
            sx_PutString("I_LOCAL", mLoc)
            sx_PutString("I_STATUS", "A")
            sx_PutString("I_FLAG", "C")
            sx_PutDouble("I_DELIVERE", 0)
            sx_PutDateString("I_DATE", dEnc)
            sx_PutDateString("I_PREVISTA", dPrev)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        Next
        sx_Close()
        ' Totals are recalculated once, after all lines are appended, so they include every copied
        ' line.
        xCalcEncCli(mTo)
        Return mLines.Count
    End Function
End Class
