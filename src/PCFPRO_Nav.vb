Imports Apollo.ApolloAPI

''' <summary>
''' What the product screens opened from PCFPRO_Lista share: the product at record mPointerP2,
''' stepping to the next or previous one in the list's order (mSeqP), and numbers typed by the user.
''' </summary>
Friend Module PCFPRO_Nav

    ''' <summary>Reads the product at mPointerP2 into mProduct and mProdName; False when there is none.</summary>
    Function xProLoad() As Boolean
        If mPointerP2 <= 0 Then Return False
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        Dim mOk As Boolean = (sx_Eof() = 0)
        If mOk Then
            mProduct = Trim(sx_GetString("P_PRODUCT"))
            mProdName = Trim(sx_GetString("P_NAME"))
        End If
        sx_Close()
        Return mOk
    End Function

    ''' <summary>Moves mPointerP2 one product forward (1) or back (-1) in the order of the list.</summary>
    Function xProSkip(ByVal mDir As Integer) As Boolean
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO" & IIf(mSeqP >= 1 And mSeqP <= 4, mSeqP, 1)))
        sx_Go(mPointerP2)
        sx_Skip(mDir)
        Dim mOk As Boolean = Not (sx_Eof() Or sx_Bof())
        If mOk Then mPointerP2 = sx_RecNo()
        sx_Close()
        If Not mOk Then
            MsgBox(IIf(mDir > 0, xLang("Fim do ficheiro", "End of File", "Fin del fichero", "???"), _
                   xLang("Início do ficheiro", "Beginning of File", "Inicio del fichero", "???")), MsgBoxStyle.Information)
            Return False
        End If
        Return xProLoad()
    End Function

    ''' <summary>A number typed in the user's format; 0 when the text is not a number.</summary>
    Function xNumP(ByVal s As Object) As Double
        Dim t As String = Trim(CStr(IIf(s Is Nothing, "", s)))
        If IsNumeric(t) Then Return CDbl(t)
        Return 0
    End Function

    ''' <summary>
    ''' Shows report mRpt of the reports folder through CRPrint with title mTitle; the report reads
    ''' the temporary table the caller filled in the temp folder.
    ''' </summary>
    Function xPrintMap(ByVal mRpt As String, ByVal mTitle As String) As Boolean
        mReport = mPath8 & mRpt
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Return False
        End If
        mPrtFilter = "" : mSubRep = "" : mSubFilter = "" : mSelectedSort = ""
        mChangeSeq = False
        mRepName = mTitle
        Dim f As New CRPrint
        f.ShowDialog()
        Return True
    End Function

    ''' <summary>Open client (PCFICL) or supplier (PCFEIT) order quantity still to deliver of mProd.</summary>
    Function xPendente(ByVal mFile As String, ByVal mTag As String, ByVal mProd As String) As Double
        Dim v As Double = 0
        XUSE(mFile, "SHARE")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek("A" & mProd)
        Do While sx_Eof() = 0 AndAlso sx_GetString("I_STATUS") = "A" AndAlso Trim(sx_GetString("I_PRODUCT")) = mProd
            v += sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE")
            sx_Skip(1)
        Loop
        sx_Close()
        Return v
    End Function

    ''' <summary>Quantity format of the product screens.</summary>
    Function xFmtQ(ByVal v As Double) As String
        Return Format(v, "###,###,##0.###")
    End Function

    ''' <summary>Price format: mDec decimals.</summary>
    Function xFmtP(ByVal v As Double) As String
        Return Format(v, IIf(mDec = 2, "###,##0.00", "###,##0.00000"))
    End Function

End Module
