' Provides shared helpers for the program: reading a text file, loading the company configuration
' from PCFCNF and PCFCNF2 into public variables, detecting installed applications from the
' registry, spelling a euro amount in Portuguese words, opening tables with XUSE, and reading or
' saving notes in PCFMEM. Most state is shared through public m-prefixed variables, and the sx_
' calls act on whichever work area XUSE opened last. XUSE must therefore run before those reads,
' and sx_Close follows them. toWords returns its text and also leaves it in mExtenso. The notes
' are read through the d4 calls and written through the sx_ layer, both using tag PCFMEM1 and the
' key Tipo + Chave.
Imports Microsoft.Win32
Imports System.IO
Imports System.Globalization
Imports Apollo.ApolloAPI

Module RobotNetX

    ''' <summary>
    ''' Invariant culture, so that xx_GetDateString parses the stored yyyyMMdd dates the same way
    ''' whatever the machine's regional settings are.
    ''' </summary>
    Private provider As CultureInfo = CultureInfo.InvariantCulture

    ''' <summary>
    ''' Appends each line followed by CRLF. The append runs before the Nothing test, so the
    ''' end-of-file pass adds one more CRLF: lines a and b return a, CRLF, b, CRLF, CRLF, and an
    ''' empty file returns a single CRLF. Only FileLoadException is caught and reported; other IO
    ''' errors reach the caller, and the reader is closed only when the loop completes.
    ''' </summary>
    Function xReadTextFile(ByVal mFileName As String) As String
        Try
            Dim mReader As StreamReader
            ' Passing True lets StreamReader pick the encoding from a byte order mark when the
            ' file has one.
            mReader = New StreamReader(mFileName, True)
            Do
                Dim curLine As String = mReader.ReadLine
                xReadTextFile = xReadTextFile & curLine & vbCrLf
                If curLine Is Nothing Then
                    Exit Do
                End If
            Loop
            mReader.Close()
        Catch ex As System.IO.FileLoadException
            MsgBox("Error reading text file " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Function

    ''' <summary>
    ''' Reads the first record of PCFCNF and then of PCFCNF2 into public variables, writing default
    ''' dates back when they are blank. It then builds the header and bank lines used on forms. If
    ''' PCFCNF holds no record, the process ends. It needs fPCFCNF, fPCFCNF2, mPath8 and mNodate to
    ''' be set beforehand.
    ''' </summary>
    Function xLoadCompanyData()
        ' Load Current Company data to public variables
        ' -------------------------------------------------
        Dim DateAfter As Object
        Dim mReg1 As Object
        XUSE(fPCFCNF, "RW")
        ' With no record there is nothing to load, so the table is closed and End stops the whole
        ' application.
        If sx_RecCount = 0 Then
            sx_Close()
            MsgBox("PCFCNF damaged. Cannot continue.", MsgBoxStyle.Critical)
            End
        End If
        ' All reads below come from the first record of the work area that XUSE just opened
        ' read-write.
        sx_GoTop()
        mCompany = Trim(sx_GetString("R_COMPANY1")) + Trim(sx_GetString("R_COMPANY2"))
        mReg1 = sx_GetString("R_REG_1")
        mUserCountry = Trim(sx_GetString("R_COUNTRY"))
        mBobId = sx_GetString("R_BOB_ID")
        mContrib = Trim(sx_GetString("R_CONTRIB"))
        mProdlen = sx_GetInteger("R_PRODLEN")
        mClassLen = sx_GetInteger("R_CLASS")
        mDec = Val(sx_GetString("R_DEC"))
        ' The record is locked first so that a default date can be written into it.
        sx_Rlock(sx_RecNo())
        ' A blank stock start date defaults to one year before today. xx_GetDateString then reads
        ' the field again, after the write.
        If Trim(sx_GetString("R_PMC_DT")) = "" Then
            sx_PutDateString("R_PMC_DT", DateAdd(DateInterval.Year, -1, Today).ToShortDateString)
        End If
        mInicioStocks = xx_GetDateString("R_PMC_DT")
        ' When month close is blank, both month close and R_FOR_CLO get the same default, one year
        ' before today, and the change is committed.
        If Trim(sx_GetString("R_MTH_CLO")) = "" Then
            DateAfter = DateAdd(DateInterval.Year, -1, Today).ToShortDateString
            sx_Rlock(sx_RecNo())
            sx_PutDateString("R_MTH_CLO", DateAfter)
            sx_PutDateString("R_FOR_CLO", DateAfter)
            sx_Commit()
        End If
        mMthClo = xx_GetDateString("R_MTH_CLO")
        mForClo = xx_GetDateString("R_FOR_CLO")

        ' Compose company description for identification in the header of forms
        ' Address for the left column of reports
        mCompanyId = Trim(mCompany)
        ' Each non-blank address line goes on its own line under the company name, for example
        ' name, CRLF, street, CRLF, town. Blank lines are skipped rather than left empty.
        If Trim(sx_GetString("R_ADDR_1")) <> "" Then mCompanyId = mCompanyId + vbCrLf + Trim(sx_GetString("R_ADDR_1"))
        If Trim(sx_GetString("R_ADDR_2")) <> "" Then mCompanyId = mCompanyId + vbCrLf + Trim(sx_GetString("R_ADDR_2"))
        If Trim(sx_GetString("R_ADDR_3")) <> "" Then mCompanyId = mCompanyId + vbCrLf + Trim(sx_GetString("R_ADDR_3"))
        ' Address for the right column of reports
        mCompanyId1 = Trim(mCompany)
        ' The same fields are joined with single spaces, giving a one-line form.
        If Trim(sx_GetString("R_ADDR_1")) <> "" Then mCompanyId1 = mCompanyId1 + " " + Trim(sx_GetString("R_ADDR_1"))
        If Trim(sx_GetString("R_ADDR_2")) <> "" Then mCompanyId1 = mCompanyId1 + " " + Trim(sx_GetString("R_ADDR_2"))
        If Trim(sx_GetString("R_ADDR_3")) <> "" Then mCompanyId1 = mCompanyId1 + " " + Trim(sx_GetString("R_ADDR_3"))
        ' Complementary data from User Defined
        Dim mEmail, mWebSite, mAccount, mIBan, mSwift As Object
        mEmail = Trim(sx_GetString("R_EMAIL"))
        mWarnings = sx_GetString("R_WARNING")
        mReciboAutomatico = sx_GetString("R_RCB_TP")
        mTipodeCalculo = sx_GetString("R_CALC_TP")
        mArmazemDefeito = sx_GetString("R_LOC")
        mSigla = Trim(sx_GetString("R_SIGLA"))
        sx_Close()
        ' The second table is opened read-only. mReg1, mEmail and the values read here are
        ' combined only after both tables are closed.
        XUSE(fPCFCNF2, "SHARE")
        sx_GoTop()
        ' Orçamento Companies
        mBaseSale = sx_GetString("R_ORCVEN")
        mBaseCusto = sx_GetString("R_ORCCUS")
        mEcoProd = sx_GetString("R_ECOPROD")
        Dim mFormato As Object
        mFormato = sx_GetString("R_FORM_FCT")
        mNib = sx_GetString("R_NIB")
        mWebSite = Trim(sx_GetString("R_WEBSITE"))
        mBank = Trim(sx_GetString("R_BANK"))
        mAccount = Trim(sx_GetString("R_ACCOUNT"))
        mSwift = Trim(sx_GetString("R_SWIFT"))
        mIBan = Trim(sx_GetString("R_IBAN"))
        sx_Close()
        ' Segments are added only when non-blank, and each later one is prefixed by four spaces.
        ' With an empty email but a website, the text therefore begins with those four spaces.
        mCompanyId2 = ""
        If Trim(mEmail) <> "" Then mCompanyId2 = "Email: " & mEmail
        If Trim(mWebSite) <> "" Then mCompanyId2 = mCompanyId2 & "    Website: " & mWebSite
        If Trim(mReg1) <> "" Then mCompanyId2 = mCompanyId2 & "    Company Registration: " & mReg1
        '---------------------------------------------------------------------------------------------------------
        mCompanyId3 = ""
        ' Built the same way as mCompanyId2; IBAN goes into its own variable, mCompanyId4.
        If Trim(mBank) <> "" Then mCompanyId3 = "Bank: " & mBank
        If Trim(mAccount) <> "" Then mCompanyId3 = mCompanyId3 & "    Account Holder: " & mAccount
        If Trim(mSwift) <> "" Then mCompanyId3 = mCompanyId3 & "    SWIFT: " & mSwift
        mCompanyId4 = ""
        If Trim(mIBan) <> "" Then mCompanyId4 = "IBAN: " & mIBan
        ' Formato de impressão de invoice
        If Trim(mFormato) <> "" Then
            ' A named invoice layout is used only if that file exists under mPath8, and X marks
            ' this custom layout. Otherwise the value is 1, with a message when a name was given
            ' but the file is missing.
            If System.IO.File.Exists(mPath8 & mFormato) Then
                mFormatoInvoice = "X"
            Else
                MsgBox("Customized Invoice file " & mFormato & " does not exist.", MsgBoxStyle.Critical)
                mFormatoInvoice = "1"
            End If
        Else
            mFormatoInvoice = "1"
        End If

    End Function

    ''' <summary>
    ''' Reads the named field of the current work area, so a table must be open and positioned. A
    ''' blank field yields mNodate. Otherwise the text is parsed strictly as eight digits (year,
    ''' month, day) with the invariant culture. Any other text throws FormatException, which is not
    ''' caught here.
    ''' </summary>
    Function xx_GetDateString(ByVal mField)
        If Len(Trim(sx_GetString(mField))) = 0 Then
            xx_GetDateString = mNodate
        Else
            xx_GetDateString = DateTime.ParseExact(sx_GetString(mField), "yyyyMMdd", provider)
        End If
    End Function

    ''' <summary>
    ''' Returns True for any arguments; none of the four parameters is examined.
    ''' </summary>
    Function xVerifyUser(ByVal mUContrib, ByVal mUCountry, ByVal mUCompany, ByVal mUSigla)
        xVerifyUser = True
    End Function

    ''' <summary>
    ''' Each flag is set to 1 only when its key exists under HKEY_CLASSES_ROOT, and every key that
    ''' opens is closed again. No flag is cleared here, so an absent key leaves the flag with
    ''' whatever value it already had.
    ''' </summary>
    Function xTestApplicationsInstalled()
        ' Check for Microsoft Office applications installed
        '-----------------------------------------------------------------------------------------------------------
        Dim regKey As RegistryKey
        regKey = Registry.ClassesRoot.OpenSubKey("word.application")
        If Not (regKey Is Nothing) Then
            mWordInstalled = "1"
            regKey.Close()
        End If
        regKey = Registry.ClassesRoot.OpenSubKey("outlook.application")
        If Not (regKey Is Nothing) Then
            mOutlookInstalled = "1"
            regKey.Close()
        End If
        ' Under Mono there is no Windows registry of Office; the lists' e-mail (PCFEML) sends
        ' through the operator's SMTP account, which needs no Outlook.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then mOutlookInstalled = "1"
        regKey = Registry.ClassesRoot.OpenSubKey("excel.application")
        If Not (regKey Is Nothing) Then
            mExcelInstalled = "1"
            regKey.Close()
        End If
        regKey = Registry.ClassesRoot.OpenSubKey("acrobat")
        If Not (regKey Is Nothing) Then
            mAcrobatInstalled = "1"
            regKey.Close()
        End If

        ' Check for EmailClients
        ' We'll show Thunderbirds has temporary option !!
        regKey = Registry.ClassesRoot.OpenSubKey("ThunderbirdEML")
        If Not (regKey Is Nothing) Then
            mThunderbirdInstalled = "1"
            regKey.Close()
        End If

    End Function

    ''' <summary>
    ''' Spells an amount in Portuguese as euros and cents. The text is built in upper case from
    ''' lookup tables, rewritten by a chain of Replace calls, then put in proper case. The result is
    ''' returned and also stored in mExtenso. Above 99,999,999, mExtenso receives the number
    ''' unchanged and the function returns Nothing.
    ''' </summary>
    Function toWords(ByVal mNumero)
        Dim mUNIDADES, mDEZENAS, mCENTENAS As Object
        Dim mUM, mDOIS, mTRES, mQUATRO, mCINCO, mSEIS, mSETE, mOITO As Object
        Dim mUMU, mDOISU, mTRESU, mQUATROU, mCINCOU, mSEISU, mSETEU, mOITOU As Object
        Dim mPos1, mPos2, mPos3, mPos4, mPos5, mPos6, mPos7, mPos8 As Object
        Dim mCON, mCONU, mCENTVOU As Object
        Dim mRet, mRet1 As Object

        mCON = "Euros"
        mCONU = "Cêntimos"
        If mNumero > 99999999 Then
            mExtenso = mNumero
            Exit Function
        End If
        ' Two fixed decimals let Right(…, 2) below give the cents and Int give the whole euros;
        ' for example 1234.5 becomes 1234.50. The separator follows the current culture, and only
        ' the last two characters are used.
        mNumero = Format(mNumero, "########0.00")
        ' Each entry is 13 characters: a digit key, then its word padded to 12. InStr finds the
        ' digit, and Mid from the next position for 12 characters, trimmed, gives the word. Zero
        ' has no entry, so it yields an empty word.
        mUNIDADES = "1UM          2DOIS        3TRÊS        4QUATRO      5CINCO       6SEIS        7SETE        8OITO        9NOVE        "
        mDEZENAS = "1DEZ         2VINTE       3TRINTA      4QUARENTA    5CINQUENTA   6SESSENTA    7SETENTA     8OITENTA     9NOVENTA     "
        mCENTENAS = "1CENTO       2DUZENTOS    3TREZENTOS   4QUATROCENTOS5QUINHENTOS  6SEISCENTOS  7SETECENTOS  8OITOCENTOS  9NOVECENTOS  "

        mExtenso = ""
        mUM = ""
        mDOIS = ""
        mTRES = ""
        mQUATRO = ""
        mCINCO = ""
        mSEIS = ""
        mSETE = ""
        mOITO = ""
        mUMU = ""
        mDOISU = ""
        mTRESU = ""
        mQUATROU = ""
        mCINCOU = ""
        mSEISU = ""
        mSETEU = ""
        mOITOU = ""
        ' Str puts a leading space before a positive number, and LTrim removes it. Digits are read
        ' from the right: positions 1 to 3 give units, tens and hundreds, 4 to 6 the same for
        ' thousands, and 7 to 8 for millions. For 1234 this gives QUATRO, TRINTA, DUZENTOS and UM.
        mRet = LTrim(Str(Int(mNumero)))
        mRet1 = Len(mRet)
        If mRet1 > 0 Then
            mUM = Mid(mRet, mRet1 - 0, 1)
            mPos1 = InStr(mUNIDADES, mUM)
            If mPos1 = 0 Then
                mUMU = ""
            Else
                mUMU = Trim(Mid(mUNIDADES, mPos1 + 1, 12))
            End If
        End If
        If mRet1 > 1 Then
            mDOIS = Mid(mRet, mRet1 - 1, 1)
            mPos2 = InStr(mDEZENAS, mDOIS)
            If mPos2 = 0 Then
                mDOISU = ""
            Else
                mDOISU = Trim(Mid(mDEZENAS, mPos2 + 1, 12))
            End If
        End If
        If mRet1 > 2 Then
            mTRES = Mid(mRet, mRet1 - 2, 1)
            mPos3 = InStr(mCENTENAS, mTRES)
            If mPos3 = 0 Then
                mTRESU = ""
            Else
                mTRESU = Trim(Mid(mCENTENAS, mPos3 + 1, 12))
            End If
        End If
        If mRet1 > 3 Then
            mQUATRO = Mid(mRet, mRet1 - 3, 1)
            mPos4 = InStr(mUNIDADES, mQUATRO)
            If mPos4 = 0 Then
                mQUATROU = ""
            Else
                mQUATROU = Trim(Mid(mUNIDADES, mPos4 + 1, 12))
            End If
        End If
        If mRet1 > 4 Then
            mCINCO = Mid(mRet, mRet1 - 4, 1)
            mPos5 = InStr(mDEZENAS, mCINCO)
            If mPos5 = 0 Then
                mCINCOU = ""
            Else
                mCINCOU = Trim(Mid(mDEZENAS, mPos5 + 1, 12))
            End If
        End If
        If mRet1 > 5 Then
            mSEIS = Mid(mRet, mRet1 - 5, 1)
            mPos6 = InStr(mCENTENAS, mSEIS)
            If mPos6 = 0 Then
                mSEISU = ""
            Else
                mSEISU = Trim(Mid(mCENTENAS, mPos6 + 1, 12))
            End If
        End If
        If mRet1 > 6 Then
            mSETE = Mid(mRet, mRet1 - 6, 1)
            mPos7 = InStr(mUNIDADES, mSETE)
            If mPos7 = 0 Then
                mSETEU = ""
            Else
                mSETEU = Trim(Mid(mUNIDADES, mPos7 + 1, 12))
            End If
        End If
        If mRet1 > 7 Then
            mOITO = Mid(mRet, mRet1 - 7, 1)
            mPos8 = InStr(mDEZENAS, mOITO)
            If mPos8 = 0 Then
                mOITOU = ""
            Else
                mOITOU = Trim(Mid(mDEZENAS, mPos8 + 1, 12))
            End If
        End If

        mExtenso = ""
        ' Exactly one euro and exactly one million skip the general assembly below.
        If mNumero = 1 Then
            mExtenso = "UM " + mCON
        Else

            If mNumero = 000001000000 Then
                mExtenso = "UM MILHÃO DE " + mCON
            Else
                ' Montagem Final
                If mRet1 > 7 Then
                    ' Words are joined from the highest digit down, with E between non-empty
                    ' parts, and the hundreds step inserts MIL. Trace for 1234.50: UM, then UM MIL
                    ' DUZENTOS, then E TRINTA, then E QUATRO, then Euros.
                    mExtenso = mOITOU
                End If
                If mRet1 > 6 Then
                    If mSETEU = "UM" And mRet1 = 6 Then
                        mExtenso = "UM MILHÃO"
                    Else
                        If Len(Trim(mExtenso)) <> 0 Then
                            mExtenso = mExtenso + " E " + mSETEU + " MILHÕES"
                        Else
                            mExtenso = mSETEU + " MILHÕES"
                        End If
                    End If
                End If
                If mRet1 > 5 Then
                    If Len(Trim(mSEISU)) Then
                        If Len(Trim(mExtenso)) <> 0 Then
                            mExtenso = mExtenso + " E "
                        End If
                        mExtenso = mExtenso + mSEISU
                    End If
                End If
                If mRet1 > 4 Then
                    If Len(Trim(mCINCOU)) <> 0 Then
                        If Len(Trim(mExtenso)) <> 0 Then
                            mExtenso = mExtenso + " E "
                        End If
                        mExtenso = mExtenso + mCINCOU
                    End If
                End If
                If mRet1 > 3 Then
                    If Len(Trim(mQUATROU)) <> 0 Then
                        If Len(Trim(mExtenso)) <> 0 Then
                            mExtenso = mExtenso + " E "
                        End If
                        mExtenso = mExtenso + mQUATROU
                    End If
                End If
                If mRet1 > 2 Then
                    ' 100 (with or without cents) becomes CEM rather than CENTO.
                    If Int(mNumero) = 100 Then
                        mTRESU = "CEM"
                    End If
                    If Len(Trim(mExtenso)) <> 0 Then
                        ' MIL is added only when the thousands or millions steps already produced
                        ' text, so 234 gets no MIL.
                        mExtenso = mExtenso + " MIL "
                    End If
                    If Len(Trim(mTRESU)) Then
                        mExtenso = mExtenso + mTRESU
                    End If
                End If

                If mRet1 > 1 Then
                    If Len(Trim(mDOISU)) Then
                        If Len(Trim(mExtenso)) <> 0 Then
                            mExtenso = mExtenso + " E "
                        End If
                        mExtenso = mExtenso + mDOISU
                    End If
                End If
                If mRet1 > 0 Then
                    If Len(Trim(mUMU)) Then
                        If Len(Trim(mExtenso)) <> 0 Then
                            mExtenso = mExtenso + " E "
                        End If
                        mExtenso = mExtenso + mUMU
                    End If
                End If
                mExtenso = mExtenso + " " + mCON
            End If
        End If

        mCENTVOU = ""
        ' Cents are the last two characters of the formatted string, with tens and units joined by
        ' E. For example, 50 gives CINQUENTA and 05 gives CINCO.
        mRet = Right(mNumero, 2)
        mRet1 = Len(mRet)
        If mRet1 > 0 Then
            mUM = Mid(mRet, mRet1 - 0, 1)
            mPos1 = InStr(mUNIDADES, mUM)
            If mPos1 = 0 Then
                mUMU = ""
            Else
                mUMU = Trim(Mid(mUNIDADES, mPos1 + 1, 12))
            End If
        End If
        If mRet1 > 1 Then
            mDOIS = Mid(mRet, mRet1 - 1, 1)
            mPos2 = InStr(mDEZENAS, mDOIS)
            If mPos2 = 0 Then
                mDOISU = ""
            Else
                mDOISU = Trim(Mid(mDEZENAS, mPos2 + 1, 12))
            End If
        End If
        If mRet1 > 1 Then
            If Len(Trim(mDOISU)) Then
                mCENTVOU = mDOISU
            End If
        End If
        If mRet1 > 0 Then
            If Len(Trim(mUMU)) Then
                If Len(Trim(mCENTVOU)) Then
                    mCENTVOU = mCENTVOU + " E "
                End If
                mCENTVOU = mCENTVOU + mUMU
            End If
        End If
        ' Cents are appended only when non-zero, so 12.00 ends at Euros.
        If Len(Trim(mCENTVOU)) Then
            mCENTVOU = mCENTVOU + " " + mCONU
            mExtenso = mExtenso + " E " + mCENTVOU
        End If
        ' The digit-wise build spells 11 to 19 as DEZ E plus a unit; for example, 15 gives DEZ E
        ' CINCO, which is rewritten here as QUINZE.
        mExtenso = Replace(mExtenso, "DEZ E UM", "ONZE")
        mExtenso = Replace(mExtenso, "DEZ E DOIS", "DOZE")
        mExtenso = Replace(mExtenso, "DEZ E TRÊS", "TREZE")
        mExtenso = Replace(mExtenso, "DEZ E QUATRO", "QUATORZE")
        mExtenso = Replace(mExtenso, "DEZ E CINCO", "QUINZE")
        mExtenso = Replace(mExtenso, "DEZ E SEIS", "DEZASSEIS")
        mExtenso = Replace(mExtenso, "DEZ E SETE", "DEZASSETE")
        mExtenso = Replace(mExtenso, "DEZ E OITO", "DEZOITO")
        mExtenso = Replace(mExtenso, "DEZ E NOVE", "DEZANOVE")
        mExtenso = Replace(mExtenso, "ONZE MILHÃO", "ONZE MILHÕES", 1, 1, CompareMethod.Text)
        ' Each Replace works on the output of the ones before it, so moving a rule changes which
        ' patterns the later rules can match.
        mExtenso = Replace(mExtenso, "MIL CENTO " + mCON, "MIL E CEM " + mCON)
        mExtenso = Replace(mExtenso, "MILHÕES MIL", "MILHÕES E")
        mExtenso = Replace(mExtenso, "MILHÃO MIL", "MILHÃO E")
        ' A thousands digit of exactly one reads as MIL alone, so 1234 becomes MIL DUZENTOS E
        ' TRINTA E QUATRO Euros.
        mExtenso = Replace(mExtenso, "UM MIL ", "MIL ")
        mExtenso = Replace(mExtenso, "UM MILHÕES ", "UM MILHÃO ")
        mExtenso = Replace(mExtenso, " E UM MILHÃO ", " E UM MILHÕES ")
        mExtenso = Replace(mExtenso, "MILHÃO E", "MILHÃO ")
        mExtenso = Replace(mExtenso, "MILHÕES E", "MILHÕES ")
        mExtenso = Replace(mExtenso, "CENTO MIL", "CEM MIL")
        mExtenso = Replace(mExtenso, "CENTO E MIL", "CENTO E UM MIL")
        mExtenso = Replace(mExtenso, "ENTOS E MIL", "ENTOS E UM MIL")
        mExtenso = Replace(mExtenso, "DEZ E MIL", "ONZE MIL")
        mExtenso = Replace(mExtenso, "VINTE E MIL", "VINTE E UM MIL")
        mExtenso = Replace(mExtenso, "TRINTA E MIL", "TRINTA E UM MIL")
        mExtenso = Replace(mExtenso, "ENTA E MIL", "ENTA E UM MIL")
        mExtenso = Replace(mExtenso, " E  MILHÕES", " MILHÕES")
        ' Zero digits can leave double spaces; they are collapsed here in one pass.
        mExtenso = Replace(mExtenso, "  ", " ")
        ' ProperCase capitalises every word, including the connector E, which the next line lowers
        ' again. The traced result is Mil Duzentos e Trinta e Quatro Euros e Cinquenta Cêntimos.
        mExtenso = StrConv(mExtenso, VbStrConv.ProperCase)
        mExtenso = Replace(mExtenso, " E ", " e ")

        toWords = mExtenso
    End Function

    Function XUSE(ByVal FileId, ByVal w_useind)
        ' Specific method for the RX Systems
        '  In fact, we only set the file role in a public variable
        '  and call the file open dialog objects.
        ' -----------------------------------------------------------------
        ' Open files as SHARE if other programas are using them.
        ' Open files as EXCLUSIVE for dictionary maintenance
        ' MUSTREAD=U means Open files as SHARE to READ the records 
        '     with noreadlock character  in robotnet.h
        ' Open throught DATGUARD unless they are temporary

        Dim numero As Object
        Dim alias0 As Object

        If FileId = Nothing Then
            MsgBox("Intternal error: XUSE attempted to open a file that is not defined!", MsgBoxStyle.Critical, mSystemName)
        Else

            ' The level passed to sx_ErrorLevel depends on whether mEnvironment is
            ' Desenvolvimento.
            If mEnvironment = "Desenvolvimento" Then
                numero = sx_ErrorLevel(2)
            Else
                numero = sx_ErrorLevel(0)
            End If

            ' From here on, a runtime error shows the message at XUSE_ERR and then resumes at the
            ' statement after the one that failed.
            On Error GoTo XUSE_ERR

            ' The alias is the last 6, 7 or 8 characters, found by looking for a backslash just
            ' before them. For example, C:\DATA\PCFCNF has its backslash six characters from the
            ' end, giving the alias PCFCNF. Any other length leaves alias0 as Nothing after the
            ' message.
            If Mid(Trim(FileId), Len(FileId) - 6, 1) = "\" Then
                alias0 = Right(FileId, 6)
            Else
                If Mid(Trim(FileId), Len(FileId) - 7, 1) = "\" Then
                    alias0 = Right(FileId, 7)
                Else
                    If Mid(Trim(FileId), Len(FileId) - 8, 1) = "\" Then
                        alias0 = Right(FileId, 8)
                    Else
                        MsgBox("Internal error: FileId not standard: " & FileId & ", alias:" & alias0)
                    End If
                End If
            End If
            Dim conta = 0
            rc = 0
            ' A result of 0 counts as failure here. There are up to 10 attempts 500 ms apart,
            ' about five seconds in all. A mode other than SHARE, EXCLUSIVE or RW never calls
            ' sx_Use, so it always uses up every attempt.
            Do While rc = 0 And conta < 10
                Select Case w_useind
                    Case "SHARE"
                        rc = sx_Use(FileId, alias0, OPEN_READONLY, SDEFOX)
                    Case "EXCLUSIVE"
                        rc = sx_Use(FileId, alias0, OPEN_EXCLUSIVE, SDEFOX)
                    Case "RW"
                        rc = sx_Use(FileId, alias0, OPEN_READWRITE, SDEFOX)
                End Select
                conta = conta + 1
                If rc = 0 Then
                    Threading.Thread.Sleep(500)
                End If
            Loop
            ' After the retries fail, an existing .dbf hands the request to the AbreFicheiro
            ' dialog through mFileid, mUseind and mAlias; the function then returns Nothing. If
            ' the .dbf is missing, End stops the application.
            If rc = 0 Then
                If System.IO.File.Exists(FileId & ".dbf") Then
                    mFileid = FileId
                    mUseind = w_useind
                    mAlias = alias0
                    Dim AbreFicheiro = New ELTEVAN.AbreFicheiro
                    AbreFicheiro.ShowDialog()
                Else
                    MsgBox("Cannot open this file " & FileId & vbCrLf & "Try mapping using Utilities/Database Location!", MsgBoxStyle.Critical)
                    End
                End If
            Else
                ' On success, these two settings are applied to the area just opened, and the
                ' non-zero result is returned.
                sx_SetTranslate(-1)
                sx_SetDeleted(-1)
                Return rc
            End If

            ' Stops the normal path from running on into the error handler.
            Exit Function

            ' Check for Error
XUSE_ERR:
            MsgBox("Internal error: database error on xUSE.", MsgBoxStyle.Critical)
            Resume Next
        End If

    End Function

    ''' <summary>
    ''' Opens PCFMEM through its own session, seeks Tipo + Chave on tag PCFMEM1, and closes again.
    ''' This is the tag and key that xSaveNotes writes through. Results come back through mNotesText
    ''' and mNotesRecord, which are empty and 0 when no note exists; the function itself returns
    ''' Nothing.
    ''' </summary>
    Function xGetNotes(ByVal Tipo, ByVal Chave)
        cb = code4init
        Dim mFileHand As Object
        Dim mTagHandl As Object
        Dim mFieldHandle As Integer
        mFileHand = d4open(cb, fPCFMEM)
        mTagHandl = d4tag(mFileHand, "PCFMEM1")
        d4tagSelect(mFileHand, mTagHandl)
        rc = d4seek(mFileHand, Tipo + Chave)
        ' Only a note of this key counts: a failed seek stops on the next key, or at the eof
        If rc = 0 And Not d4eof(mFileHand) Then
            mNotesRecord = d4recNo(mFileHand)
            Dim mint As Int32
            ' Each field's memo text is assigned in turn, so mNotesText ends with the text of the
            ' last field.
            For mint = 1 To d4numFields(mFileHand)
                mFieldHandle = d4fieldJ(mFileHand, mint)
                Dim myfield As String = f4memoStr(mFieldHandle)
                mNotesText = myfield
            Next
        Else
            mNotesText = ""
            mNotesRecord = 0
        End If
        ' Closing the table and calling code4initUndo free the session created on entry; rc keeps
        ' only the last status.
        rc = d4close(mFileHand)
        rc = code4initUndo(cb)
    End Function

    ''' <summary>
    ''' Writes the note for Tipo + Chave, replacing an existing one or adding a new record. If the
    ''' record lock fails, nothing is written, but the table is still closed.
    ''' </summary>
    Function xSaveNotes(ByVal Tipo, ByVal Chave, ByVal Texto)
        ' Rotina para acrescentar um comentário a qualquer ficheiro de notas
        XUSE(fPCFMEM, "RW")
        sx_SetOrder(sx_TagArea("PCFMEM1"))
        sx_Seek(Tipo + Chave)
        ' When no record has this key, a blank one is appended and becomes current, so the writes
        ' below fill it; otherwise the note that was found is overwritten.
        If sx_Eof Then
            sx_AppendBlank()
        End If
        If sx_Rlock(sx_RecNo()) Then
            sx_PutString("A_TYPE", Tipo)
            sx_PutString("A_CHAVE", Chave)
            sx_PutMemo("A_MEMO", Texto)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        End If
        sx_Close()
    End Function

End Module
