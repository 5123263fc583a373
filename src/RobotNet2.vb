Imports Apollo.ApolloAPI

''' <summary>
''' Operator rights and profile, and the work values the document computations share. The
''' computations themselves are in the other part of this module.
''' </summary>
Partial Module RobotNet2

    Public mTot2, mTot3 As Double
    Public zType As String = ""     ' type of the current account entry being listed

    ''' <summary>
    ''' Sets the module rights mTab1..mTab10 ("RW", "RO" or "AD" = access denied) and the op*
    ''' rights from the operator's record in PCFOPE. Modules: 1 invoicing, 2 client orders,
    ''' 3 quotations, 4 and 5 receipts and receivables, 6 purchases, 7 supplier orders, 8 and 9
    ''' payments and payables, 10 warehouse transactions. A master operator, the special operator
    ''' (id "0000") and a right never chosen get "RW".
    ''' </summary>
    Public Sub xDefineAcessos()
        Dim xAuth(28) As String
        For n As Integer = 0 To 28
            xAuth(n) = "RW"
        Next
        If Trim(mOperID) <> "" And Trim(mOperID) <> "0000" Then
            XUSE(fPCFOPE, "SHARE")
            sx_GoTop()
            Do While sx_Eof() = False
                If sx_GetString("O_OPER_ID") = mOperID Then
                    opMaster = IIf(sx_GetString("O_MASTER") = "XX", "S", "N")
                    opReabre = sx_GetString("O_AUTH_OPE")
                    opCobra = sx_GetString("O_AUTH_COB")
                    opPag = sx_GetString("O_AUTH_PAG")
                    opRent = sx_GetString("O_AUTH_REN")
                    opCre = sx_GetString("O_AUTH_CRE")
                    opCli = sx_GetString("O_AUTH_CLI")
                    opFor = sx_GetString("O_AUTH_FOR")
                    opPro = sx_GetString("O_AUTH_PRO")
                    opDesbloqueio = sx_GetString("O_AUTH_ENC")
                    opGestBob = sx_GetString("O_AUTH_BOB")
                    opOperLim = sx_GetString("O_OPER_LIM")
                    mAutorizaRentabilidades = opRent
                    If opMaster <> "S" Then
                        For Each n As Integer In New Integer() {1, 2, 4, 5, 7, 15, 20, 21}
                            Dim x1 As String = Trim(sx_GetString("O_AUTH" & Format(n, "00")))
                            If x1 = "RO" Or x1 = "AD" Then xAuth(n) = x1
                        Next
                    End If
                    Exit Do
                End If
                sx_Skip(1)
            Loop
            sx_Close()
        End If
        mTab1 = xAuth(1)
        mTab2 = xAuth(21)
        mTab3 = xAuth(20)
        mTab4 = xAuth(5)
        mTab5 = xAuth(5)
        mTab6 = xAuth(2)
        mTab7 = xAuth(15)
        mTab8 = xAuth(7)
        mTab9 = xAuth(7)
        mTab10 = xAuth(4)
    End Sub

    ''' <summary>
    ''' Keeps the module the operator is in (mModulo) in the operator's profile (PCFOPP O_PCF01),
    ''' where Login1 reads the module to start with next time.
    ''' </summary>
    Public Sub xProfileUpd()
        If Trim(mOper) = "" Or Trim(mModulo) = "" Or Trim(mOperID) = "0000" Then Exit Sub
        XUSE(fPCFOPP, "RW")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        sx_Seek(mOper)
        If sx_Eof() Then
            sx_AppendBlank()
            sx_PutString("O_OPER", mOper)
            sx_PutString("O_NAME", mOperName)
        End If
        sx_Rlock(sx_RecNo())
        sx_PutString("O_PCF01", mModulo)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
    End Sub

End Module
