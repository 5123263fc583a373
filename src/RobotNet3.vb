Imports Apollo.ApolloAPI

''' <summary>
''' Audit log of changes to documents, kept in the data table PCFLOG (created on first use).
''' </summary>
Partial Module RobotNet3

    ''' <summary>
    ''' Appends one entry: what was done, to what, the document number, the client (or item) key,
    ''' the product and two free notes, with date, time, operator and terminal. The work area that
    ''' was current before the call is current again after it.
    ''' </summary>
    Public Sub xLog(ByVal mAction As Object, ByVal mObject As Object, ByVal mDocNum As Object, ByVal mKey As Object,
                    ByVal mProd As Object, Optional ByVal mInfo1 As Object = "", Optional ByVal mInfo2 As Object = "")
        If Trim(fPCFLOG) = "" Then Exit Sub
        Dim xPrev As Integer = sx_Select(0)
        If Not System.IO.File.Exists(fPCFLOG & ".DBF") And Not System.IO.File.Exists(fPCFLOG & ".dbf") Then
            sx_CreateNew(fPCFLOG & ".DBF", "PCFLOG", SDEFOX, 11)
            sx_CreateField("L_DATE", "D", 8, 0)
            sx_CreateField("L_TIME", "C", 8, 0)
            sx_CreateField("L_OPER", "C", 4, 0)
            sx_CreateField("L_TERMID", "C", 2, 0)
            sx_CreateField("L_ACTION", "C", 10, 0)
            sx_CreateField("L_OBJECT", "C", 30, 0)
            sx_CreateField("L_DOC", "C", 10, 0)
            sx_CreateField("L_KEY", "C", 20, 0)
            sx_CreateField("L_PRODUCT", "C", 20, 0)
            sx_CreateField("L_INFO1", "C", 30, 0)
            sx_CreateField("L_INFO2", "C", 60, 0)
            sx_CreateExec()
            sx_Close()
        End If
        XUSE(fPCFLOG, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutDateString("L_DATE", Today)
        sx_PutString("L_TIME", Now.ToString("HH:mm:ss"))
        sx_PutString("L_OPER", mOper)
        sx_PutString("L_TERMID", mTermId)
        sx_PutString("L_ACTION", CStr(mAction))
        sx_PutString("L_OBJECT", CStr(mObject))
        sx_PutString("L_DOC", Trim(CStr(mDocNum)))
        sx_PutString("L_KEY", Trim(CStr(mKey)))
        sx_PutString("L_PRODUCT", Trim(CStr(mProd)))
        sx_PutString("L_INFO1", CStr(mInfo1))
        sx_PutString("L_INFO2", CStr(mInfo2))
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        If xPrev > 0 Then sx_Select(xPrev)
    End Sub

End Module
