''' <summary>
''' Routes record access through one switch, the public mApi. Each function checks mApi and, when it
''' equals "Apollo", forwards its arguments unchanged to the Apollo.ApolloAPI member of the same
''' name with the sx_ prefix. With any other mApi value, no function calls anything and each returns
''' Nothing. Navigation and write functions (xx_Go, xx_Skip, xx_PutString and the like) discard
''' Apollo's result. Query functions (xx_RLock, xx_Get*, xx_Seek, xx_Bof, xx_Eof, xx_Found,
''' xx_RecCount, xx_Select, xx_RecNo) pass it back. No state is kept here beyond mApi.
''' </summary>
Module Database

    ''' <summary>
    ''' Shared by every function below and read on each call, so changing it redirects all later
    ''' calls. Any value other than "Apollo" makes every function a no-op returning Nothing.
    ''' </summary>
    Public mApi As String = "Apollo"

    ''' <summary>
    ''' Parameters have no declared type, so RecNumber reaches sx_Go as whatever the caller passed.
    ''' The function has no Return, so callers always get Nothing.
    ''' </summary>
    Function xx_Go(ByVal RecNumber) 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_Go(RecNumber)
        End Select
    End Function

    Function xx_GoTop() 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_GoTop()
        End Select
    End Function

    Function xx_GoBottom() 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_GoBottom()
        End Select
    End Function

    Function xx_AppendBlank() 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_AppendBlank()
        End Select
    End Function

    ''' <summary>
    ''' Unlike the movement functions, this returns sx_Rlock's result, so a caller can act on the
    ''' outcome of the lock request.
    ''' </summary>
    Function xx_RLock(ByVal RecNumber)
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_Rlock(RecNumber)
        End Select
    End Function

    ''' <summary>
    ''' The field argument is passed through untouched, so it takes whatever form sx_GetString
    ''' accepts. The string comes back as Object.
    ''' </summary>
    Function xx_GetString(ByVal field)
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_GetString(field)
        End Select
    End Function

    ''' <summary>
    ''' Same pass-through as xx_GetString, but the value comes from sx_GetDouble. It is returned as
    ''' Object, so callers convert it.
    ''' </summary>
    Function xx_GetDouble(ByVal field)
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_GetDouble(field)
        End Select
    End Function

    ''' <summary>
    ''' The value is forwarded without conversion to sx_PutString. Nothing is returned, so a failed
    ''' write cannot be seen here.
    ''' </summary>
    Function xx_PutString(ByVal field, ByVal value) 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_PutString(field, value)
        End Select
    End Function

    Function xx_PutDouble(ByVal field, ByVal value) 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_PutDouble(field, value)
        End Select
    End Function

    Function xx_Close() 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_Close()
        End Select
    End Function

    Function xx_CloseAll() 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_CloseAll()
        End Select
    End Function

    Function xx_Query(ByVal Field) 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_Query(Field)
        End Select
    End Function

    ''' <summary>
    ''' Records goes to sx_Skip as given. Any meaning of its sign or size is Apollo's.
    ''' </summary>
    Function xx_Skip(ByVal Records) 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_Skip(Records)
        End Select
    End Function

    ''' <summary>
    ''' Returns sx_Seek's own result; xx_Found offers a separate query of the same API.
    ''' </summary>
    Function xx_Seek(ByVal Key)
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_Seek(Key)
        End Select
    End Function

    ''' <summary>
    ''' sx_Bof is referenced without parentheses, which Visual Basic allows for a member called with
    ''' no arguments. Its value is returned as is.
    ''' </summary>
    Function xx_Bof()
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_Bof
        End Select
    End Function

    Function xx_Eof()
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_Eof
        End Select
    End Function

    Function xx_Found()
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_Found
        End Select
    End Function

    Function xx_Commit() 
        Select Case mApi
            Case "Apollo"
                Call Apollo.ApolloAPI.sx_Commit()
        End Select
    End Function

    ''' <summary>
    ''' Returns Apollo's count unchanged. Like every function here it yields Nothing when mApi is
    ''' not "Apollo", so callers should not assume a number.
    ''' </summary>
    Function xx_RecCount()
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_RecCount
        End Select
    End Function

    ''' <summary>
    ''' Passes Area through and returns whatever sx_Select gives back.
    ''' </summary>
    Function xx_Select(ByVal Area)
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_Select(Area)
        End Select
    End Function

    Function xx_RecNo()
        Select Case mApi
            Case "Apollo"
                Return Apollo.ApolloAPI.sx_RecNo
        End Select
    End Function

    Function xx_Zap()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_Unlock()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_Index()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_PutInteger()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_GetInteger()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_PutDateString()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_PutMemo()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_GetMemo()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_SetOrder()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_TagArea()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_IndexTag()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_SetSoftSeek()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_Use()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_FieldCount()
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_FieldName(ByVal mCamp)
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_FieldType(ByVal mCamp)
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_FieldWidth(ByVal mCamp)
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

    Function xx_FieldDecimals(ByVal mCamp)
        Select Case mApi
            Case "Apollo"
        End Select
    End Function

End Module
