' Database creation: one xCreate<TABLE> procedure per table the program opens. PCFSYS_Registo calls
' xCreateAllTables for a new database; Login1 calls xCreatePCFOPP when PCFOPP is missing.
' Fields, types and sizes follow the code that reads and writes them; the index tags are the ones
' the code names (sx_TagArea, d4tag, sx_IndexTag), with the key the code seeks on right after.
' Each table is fPCFxxx & ".DBF" (paths set by xSetPath) and its tags go to fPCFxxx & ".CDX".
Imports Apollo.ApolloAPI

Partial Module RobotNet

    ''' <summary>
    ''' Writes table mFile (path without extension) with the fields in mFields, "NAME,type,length,decimals"
    ''' separated by ";", then one index tag per mTags entry, "TAG=key expression". An existing table
    ''' of that name is replaced by an empty one.
    ''' </summary>
    Sub xCreateTable(ByVal mFile As String, ByVal mFields As String, ByVal ParamArray mTags() As String)
        ' Each entry of mFields must hold name, type letter, length and decimals, because all four
        ' parts are read; the number of entries is the field count passed to sx_CreateNew.
        Dim mList() As String = mFields.Split(";"c)
        ' The alias is the last part of the path, and backslashes become slashes first so either
        ' separator works: "C:\DATA\PCFFAM" gives "PCFFAM".
        Dim mAlias As String = System.IO.Path.GetFileName(Replace(mFile, "\", "/"))
        ' The field count declared here matches the number of sx_CreateField calls below because
        ' both come from mList.
        sx_CreateNew(mFile & ".DBF", mAlias, SDEFOX, mList.Length)
        For Each mField As String In mList
            Dim p() As String = mField.Split(","c)
            ' Only the name is trimmed; length and decimals go through CInt, so a non-numeric part
            ' throws before the table is written.
            sx_CreateField(Trim(p(0)), p(1), CInt(p(2)), CInt(p(3)))
        Next
        ' The DBF is written here, once all fields are declared; the index tags are built on the
        ' created table, so they come after this.
        sx_CreateExec()
        For Each mTag As String In mTags
            ' Each tag entry is cut at its first "=": the left part is the tag name and the rest
            ' the key expression. An entry with no "=" gives k = -1, and Substring throws.
            Dim k As Integer = mTag.IndexOf("=")
            ' Every tag goes into the one compound index named after the table, so
            ' "PCFFAM1=F_CODE" makes tag PCFFAM1 in fPCFFAM & ".CDX".
            sx_IndexTag(mFile & ".CDX", mTag.Substring(0, k), mTag.Substring(k + 1), 0, 0, "")
        Next
        ' Closing releases the table so that the next xCreate call, or a later open, can use it.
        sx_Close()
    End Sub

    ''' <summary>Creates every table of a new database, all empty (the folders must exist).</summary>
    Sub xCreateAllTables()
        ' Each call overwrites its table with an empty one. xCreatePCFENG is not in this list.
        xCreatePCF999() : xCreatePCFACT() : xCreatePCFALT() : xCreatePCFARM() : xCreatePCFBAN() : xCreatePCFBOB()
        xCreatePCFCAI() : xCreatePCFCAM() : xCreatePCFCBA() : xCreatePCFCLI() : xCreatePCFCMB() : xCreatePCFCNF()
        xCreatePCFCNF2() : xCreatePCFCOR() : xCreatePCFCUR() : xCreatePCFDCT() : xCreatePCFDES() : xCreatePCFDPT()
        xCreatePCFECL() : xCreatePCFECO() : xCreatePCFEDI() : xCreatePCFEDP() : xCreatePCFEIT() : xCreatePCFENC()
        xCreatePCFENT() : xCreatePCFFAM() : xCreatePCFFCT() : xCreatePCFFLU() : xCreatePCFFOR() : xCreatePCFICL()
        xCreatePCFITE() : xCreatePCFLCL() : xCreatePCFLET() : xCreatePCFMEM() : xCreatePCFMET() : xCreatePCFMKT()
        xCreatePCFMOV() : xCreatePCFNTF() : xCreatePCFOBR() : xCreatePCFOPE() : xCreatePCFOPP() : xCreatePCFORC()
        xCreatePCFPAG() : xCreatePCFPAY() : xCreatePCFPED() : xCreatePCFPRO() : xCreatePCFREC() : xCreatePCFREG()
        xCreatePCFRPG() : xCreatePCFTAB() : xCreatePCFTCA() : xCreatePCFTER() : xCreatePCFTIP() : xCreatePCFVEN()
        xCreatePCFXPP() : xCreatePSIBAR() : xCreateOperatorTemplates()
    End Sub

    ''' <summary>
    ''' The operator's own tables in mPath2 (F0000COL, PHO, AGE, EXT with a tag each, GR1 to GR4):
    ''' PCFOPE_new copies them for each new operator under his id. Nothing reads them yet, so each
    ''' holds only its key.
    ''' </summary>
    Sub xCreateOperatorTemplates()
        ' Each name gives a file F0000 plus that name in mPath2, each with the single field F_CODE
        ' of 10 characters.
        For Each mName As String In New String() {"COL", "PHO", "AGE", "EXT", "GR1", "GR2", "GR3", "GR4"}
            ' The four GR tables get no tag; the others get one named after them plus "1", so
            ' "COL" makes F0000COL with tag COL1 on F_CODE.
            If Mid(mName, 1, 2) = "GR" Then
                xCreateTable(mPath2 & "F0000" & mName, "F_CODE,C,10,0")
            Else
                xCreateTable(mPath2 & "F0000" & mName, "F_CODE,C,10,0", mName & "1=F_CODE")
            End If
        Next
    End Sub

    ''' <summary>
    ''' The start-up table PCFENG (fPCFDIR): the nine folders of the database, one record. Login1 copies
    ''' it from the JalvoTro folder; this makes it when it is missing.
    ''' </summary>
    Sub xCreatePCFENG()
        ' Nine character fields of 60, one per folder path, D_PATH1 to D_PATH9.
        xCreateTable(fPCFDIR, "D_PATH1,C,60,0;D_PATH2,C,60,0;D_PATH3,C,60,0;D_PATH4,C,60,0;D_PATH5,C,60,0;" & _
                     "D_PATH6,C,60,0;D_PATH7,C,60,0;D_PATH8,C,60,0;D_PATH9,C,60,0")
        ' xCreateTable leaves the table closed and empty, so it is opened again exclusively to add
        ' the single record, with every path blank.
        sx_Use(fPCFDIR, "PCFENG", OPEN_EXCLUSIVE, SDEFOX)
        sx_AppendBlank()
        ' Commit writes the appended record before the table is closed.
        sx_Commit()
        sx_Close()
    End Sub

    ''' <summary>Name and address of the occasional client (code 99999999), kept per document number.</summary>
    Sub xCreatePCF999()
        ' PCF9992 keys the occasional client's data on C_NUMBER, 8 characters like the document
        ' numbers in F_NUMBER.
        xCreateTable(fPCF999, _
            "C_ADDR_1,C,35,0;C_ADDR_2,C,35,0;C_CITY,C,25,0;C_COMP_REG,C,14,0;C_COUNTRY,C,20,0;C_DATE,D,8,0;" & _
            "C_NAME,C,35,0;C_NUMBER,C,8,0;C_POSTAL,C,10,0;C_PTL_NM,C,25,0;C_SIN,C,14,0", _
            "PCF9992=C_NUMBER")
    End Sub

    ''' <summary>Activities registered from the activities list (PCFR91).</summary>
    Sub xCreatePCFACT()
        ' The 8-character O_NUMBER is the only tag key.
        xCreateTable(fPCFACT, _
            "O_CLIENT,C,8,0;O_CLI_NM,C,35,0;O_DATE,D,8,0;O_DESCR,C,60,0;O_NUMBER,C,8,0;O_PROCESS,C,10,0;" & _
            "O_STATUS,C,1,0;O_STAT_DT,D,8,0;O_TYPE,C,2,0", _
            "PCFACT1=O_NUMBER")
    End Sub

    ''' <summary>Delivery addresses of the clients (A_LOCAL per client).</summary>
    Sub xCreatePCFALT()
        ' PCFALT1 joins client (8) and local (2), so a seek on a padded client code plus a local
        ' code finds one address, and a seek on the client code alone reaches that client's first
        ' address.
        xCreateTable(fPCFALT, _
            "A_ADDR_1,C,35,0;A_ADDR_2,C,35,0;A_CITY,C,25,0;A_CLIENT,C,8,0;A_COUNTRY,C,20,0;A_LOCAL,C,2,0;" & _
            "A_LOC_NM,C,30,0;A_POSTAL,C,10,0;A_PTL_NM,C,25,0", _
            "PCFALT1=A_CLIENT+A_LOCAL")
    End Sub

    ''' <summary>Warehouses.</summary>
    Sub xCreatePCFARM()
        ' Created with no index tag; only code and name are kept.
        xCreateTable(fPCFARM, _
            "A_CODE,C,2,0;A_NAME,C,30,0")
    End Sub

    ''' <summary>Banks.</summary>
    Sub xCreatePCFBAN()
        ' B_CODE has 6 characters, the length of the bank fields in PCFCBA, PCFPAG and PCFREC.
        xCreateTable(fPCFBAN, _
            "B_CODE,C,6,0;B_NAME,C,35,0", _
            "PCFBAN1=B_CODE")
    End Sub

    ''' <summary>Rolls (bobines) of each product.</summary>
    Sub xCreatePCFBOB()
        ' PCFBOB3 puts the 12-character product before the roll, so each product's rolls sit
        ' together in roll order.
        xCreateTable(fPCFBOB, _
            "B_BOBINE,C,15,0;B_CORTES,N,12,3;B_DATE,D,8,0;B_FORN,C,8,0;B_LOCAL,C,2,0;B_PASSAGEM,C,15,0;" & _
            "B_PRODUCT,C,12,0;B_QTY_INI,N,12,3;B_RES,C,15,0;B_STATUS,C,1,0;B_TYPE,C,1,0", _
            "PCFBOB3=B_PRODUCT+B_BOBINE")
    End Sub

    ''' <summary>Clients picked for a CRM campaign.</summary>
    Sub xCreatePCFCAI()
        ' No tag; C_VEND has 4 characters, like the salesman codes of PCFVEN.
        xCreateTable(fPCFCAI, _
            "C_CAMPAIGN,C,8,0;C_CLIENT,C,8,0;C_CONTACT,C,35,0;C_NAME,C,35,0;C_SEL,C,1,0;C_VEND,C,4,0")
    End Sub

    ''' <summary>CRM campaigns.</summary>
    Sub xCreatePCFCAM()
        ' PCFCAM1 is on the 8-character campaign code; C_TIPO_CLI (2) and C_REGION (4) have the
        ' code lengths of PCFTIP and PCFREG.
        xCreateTable(fPCFCAM, _
            "C_AFTER,D,8,0;C_CAMPAIGN,C,8,0;C_CAMP_NM,C,35,0;C_COMPRAS,N,14,2;C_DATE,D,8,0;C_DESCR,C,60,0;" & _
            "C_FAMILIAS,C,60,0;C_FOLLOW,C,1,0;C_ITEMS,N,5,0;C_LIMIT,D,8,0;C_OPER,C,4,0;C_REGION,C,4,0;" & _
            "C_STATUS,C,1,0;C_TIPO_ACT,C,3,0;C_TIPO_CLI,C,2,0;C_VEND,C,4,0", _
            "PCFCAM1=C_CAMPAIGN")
    End Sub

    ''' <summary>Cheques and transfers of the payments received.</summary>
    Sub xCreatePCFCBA()
        ' No tags are made, so this table can only be read in record order.
        xCreateTable(fPCFCBA, _
            "C_AMOUNT,N,14,2;C_BANK,C,6,0;C_CHEQUE,C,15,0;C_COMM_1,C,60,0;C_COMM_2,C,60,0;C_COMM_3,C,60,0;" & _
            "C_DESCR,C,60,0;C_ENTRY_DT,D,8,0;C_MODO,C,4,0;C_OPER,C,4,0;C_PAYEE,C,35,0;C_PAY_DT,D,8,0;" & _
            "C_STAT_DT,D,8,0;C_TRANSF,C,10,0;C_TYPE,C,1,0")
    End Sub

    ''' <summary>Clients.</summary>
    Sub xCreatePCFCLI()
        ' Three tags: by client code, by name and by C_SIN. C_CLIENT has 8 characters, the length
        ' of the client fields in the document, order and movement tables.
        xCreateTable(fPCFCLI, _
            "C_CLIENT,C,8,0;C_NAME,C,35,0;C_ADDED,D,8,0;C_ADDR_1,C,35,0;C_ADDR_2,C,35,0;C_CCNUM,C,20,0;" & _
            "C_CITY,C,25,0;C_CLASS,C,2,0;C_COMP_REG,C,14,0;C_CONTACT,C,35,0;C_CONTACT1,C,35,0;C_CONTACT2,C,35,0;" & _
            "C_CONTACT3,C,35,0;C_COUNTRY,C,20,0;C_DATE_ADD,D,8,0;C_DAYS_PP,N,5,0;C_DEPT,C,2,0;C_DEPT1,C,2,0;" & _
            "C_DEPT2,C,2,0;C_DEPT3,C,2,0;C_DOWN,N,14,2;C_DPT,C,2,0;C_EMAIL1,C,60,0;C_EMAIL2,C,60,0;" & _
            "C_EMAIL3,C,60,0;C_GRUPO,C,3,0;C_METHOD,C,4,0;C_MOEDA,C,3,0;C_NIVEL,C,1,0;C_PHONE1,C,20,0;" & _
            "C_PHONE2,C,20,0;C_PHONE3,C,20,0;C_PHONE4,C,20,0;C_PLAFOND,N,14,2;C_PLAF_INT,N,14,2;C_PLAF_MOE,C,3,0;" & _
            "C_POSTAL,C,10,0;C_PTL_NM,C,25,0;C_REGION,C,4,0;C_SIN,C,14,0;C_STATUS,C,1,0;C_TEL1,C,20,0;" & _
            "C_TEL2,C,20,0;C_TEL3,C,20,0;C_TELMOV1,C,20,0;C_TELMOV2,C,20,0;C_TELMOV3,C,20,0;C_TITLE,C,10,0;" & _
            "C_TYPE,C,1,0;C_VEND,C,4,0;C_WARN,C,1,0", _
            "PCFCLI1=C_CLIENT", "PCFCLI2=C_NAME", "PCFCLI3=C_SIN")
    End Sub

    ''' <summary>Currencies.</summary>
    Sub xCreatePCFCMB()
        ' Currency codes have 3 characters, the length of the _MOEDA fields of the other tables.
        xCreateTable(fPCFCMB, _
            "C_MOEDA,C,3,0;C_NAME,C,30,0")
    End Sub

    ''' <summary>Company record and number counters: one record, read by xLoadCompanyData.</summary>
    Sub xCreatePCFCNF()
        ' Created without records: unlike xCreatePCFENG, nothing here appends the single record.
        xCreateTable(fPCFCNF, _
            "R_COMPANY1,C,80,0;R_COMPANY2,C,35,0;R_ACTIVNUM,C,8,0;R_ACT_STK,C,1,0;R_ADDR_1,C,50,0;" & _
            "R_ADDR_2,C,50,0;R_ADDR_3,C,50,0;R_BOB_ID,C,4,0;R_CALC_TP,C,1,0;R_CARG,C,30,0;R_CLASS,N,2,0;" & _
            "R_COMM_1,C,60,0;R_COMM_2,C,60,0;R_COMM_3,C,60,0;R_CONTRIB,C,14,0;R_COUNTRY,C,20,0;R_DCARG,C,30,0;" & _
            "R_DEC,C,1,0;R_EMAIL,C,60,0;R_FOR_CLO,D,8,0;R_LETNUM,C,8,0;R_LOC,C,2,0;R_MTH_CLO,D,8,0;" & _
            "R_OPER_ID,C,4,0;R_PAGNUM,C,8,0;R_PHONES,C,40,0;R_PMC_DT,D,8,0;R_PRODLEN,N,2,0;R_RCB_TP,C,1,0;" & _
            "R_RECNUM,C,8,0;R_REG_1,C,14,0;R_SIGLA,C,40,0;R_TRANSP,C,30,0;R_WARNING,C,1,0")
    End Sub

    ''' <summary>Company record, second part: one record.</summary>
    Sub xCreatePCFCNF2()
        ' Also created without records; R_IBAN holds 34 characters and R_SWIFT 11.
        xCreateTable(fPCFCNF2, _
            "R_ACCOUNT,C,40,0;R_ACTNUM,C,8,0;R_BANK,C,40,0;R_ECOPROD,C,12,0;R_FORM_FCT,C,40,0;R_IBAN,C,34,0;" & _
            "R_NIB,C,25,0;R_ORCCUS,C,1,0;R_ORCVEN,C,1,0;R_SWIFT,C,11,0;R_TEMPNUM,C,8,0;R_WEBSITE,C,50,0")
    End Sub

    ''' <summary>Cuts, by order number.</summary>
    Sub xCreatePCFCOR()
        ' Only the order number is kept, and PCFCOR3 is on it.
        xCreateTable(fPCFCOR, _
            "C_ENCNUM,C,8,0", _
            "PCFCOR3=C_ENCNUM")
    End Sub

    ''' <summary>Clients' current account movements.</summary>
    Sub xCreatePCFCUR()
        ' DTOS gives YYYYMMDD text, so PCFCUR1 sorts each client's movements by date; PCFCUR2
        ' finds a movement by type and document.
        xCreateTable(fPCFCUR, _
            "C_BALANCE,N,14,2;C_CAMBIO,N,12,6;C_CLIENT,C,8,0;C_DOCUM,C,8,0;C_ENTRY_DT,D,8,0;C_MODO,C,4,0;" & _
            "C_OBS_1,C,60,0;C_OBS_2,C,60,0;C_REF,C,15,0;C_TYPE,C,1,0;C_VALUE,N,14,2", _
            "PCFCUR1=C_CLIENT+DTOS(C_ENTRY_DT)", "PCFCUR2=C_TYPE+C_DOCUM")
    End Sub

    ''' <summary>Data dictionary: D_TYPE "1" file entries, "2" field entries (PCFUTL_Report_Gen1).</summary>
    Sub xCreatePCFDCT()
        ' PCFDCT1 puts D_TYPE first, so the "1" file entries and the "2" field entries form two
        ' runs, with the fields grouped by file.
        xCreateTable(fPCFDCT, _
            "D_FIELD,C,10,0;D_FILE,C,8,0;D_NOME,C,35,0;D_TYPE,C,1,0", _
            "PCFDCT1=D_TYPE+D_FILE+D_FIELD")
    End Sub

    ''' <summary>Discounts by client (D_TYPE "C") or supplier ("F").</summary>
    Sub xCreatePCFDES()
        ' PCFDES1 seeks "C" plus a client code or "F" plus a supplier code, both of 8 characters.
        xCreateTable(fPCFDES, _
            "D_CLIENT,C,8,0;D_DESCT,N,6,2;D_DESCT2,N,6,2;D_DESCT3,N,6,2;D_DESCT4,N,6,2;D_DESCT_CD,C,6,0;" & _
            "D_FIM,D,8,0;D_INICIO,D,8,0;D_NIVEL,C,1,0;D_PRE1,N,15,5;D_PRE2,N,15,5;D_PRE3,N,15,5;D_PRE4,N,15,5;" & _
            "D_PROD1,C,12,0;D_PROD2,C,12,0;D_PROD3,C,12,0;D_PROD4,C,12,0;D_TYPE,C,1,0", _
            "PCFDES1=D_TYPE+D_CLIENT")
    End Sub

    ''' <summary>Departments.</summary>
    Sub xCreatePCFDPT()
        ' Department codes have 2 characters, the length of the C_DEPT, F_DEPT and O_DEPT fields.
        xCreateTable(fPCFDPT, _
            "A_CODE,C,2,0;A_NAME,C,30,0", _
            "PCFDPT1=A_CODE")
    End Sub

    ''' <summary>Client orders, header.</summary>
    Sub xCreatePCFECL()
        ' PCFECL1 finds an order by number, PCFECL2 walks orders by date then number, and PCFECL5
        ' walks one client's orders by date.
        xCreateTable(fPCFECL, _
            "E_AUTORIZA,C,4,0;E_CAMBIO,N,12,6;E_CLIENT,C,8,0;E_CONTACT,C,35,0;E_CONTROL,C,4,0;E_DATE,D,8,0;" & _
            "E_ENCNUM,C,15,0;E_LOCAL,C,2,0;E_MOEDA,C,3,0;E_NAME,C,35,0;E_NUMBER,C,8,0;E_PRAZO,N,5,0;" & _
            "E_PREVISTA,D,8,0;E_ROUND,N,4,0;E_STATUS,C,1,0;E_TAXA,C,3,0;E_TOTAL,N,14,2;E_VEND,C,4,0", _
            "PCFECL1=E_NUMBER", "PCFECL2=DTOS(E_DATE)+E_NUMBER", "PCFECL5=E_CLIENT+DTOS(E_DATE)")
    End Sub

    ''' <summary>Eco-values of the products, by start date.</summary>
    Sub xCreatePCFECO()
        ' Seeking a product code on PCFECO1 reaches its first eco-value, and the rest follow in
        ' start-date order.
        xCreateTable(fPCFECO, _
            "E_ECOVALOR,N,15,5;E_FROM,D,8,0;E_PRODUCT,C,12,0", _
            "PCFECO1=E_PRODUCT+DTOS(E_FROM)")
    End Sub

    ''' <summary>Structures (bills of materials), lines.</summary>
    Sub xCreatePCFEDI()
        ' PCFEDI1 groups all lines of a structure under its 12-character code.
        xCreateTable(fPCFEDI, _
            "I_CUSTO,N,15,5;I_ESTRUCT,C,12,0;I_MO,C,1,0;I_PROD1,C,12,0;I_QUANT,N,12,3;I_UNIT,N,15,5", _
            "PCFEDI1=I_ESTRUCT")
    End Sub

    ''' <summary>Structures, header.</summary>
    Sub xCreatePCFEDP()
        ' PCFEDP1 adds DTOS(E_DATE) to the structure code, so one structure can have headers of
        ' several dates, kept in date order.
        xCreateTable(fPCFEDP, _
            "E_COMM1,C,60,0;E_CUSTO,N,15,5;E_DATE,D,8,0;E_ESTRUCT,C,12,0;E_GRUPO,C,3,0;E_TABELA,N,15,5;" & _
            "E_TIPO,C,1,0", _
            "PCFEDP1=E_ESTRUCT+DTOS(E_DATE)")
    End Sub

    ''' <summary>Supplier order lines.</summary>
    Sub xCreatePCFEIT()
        ' The code names the delivered quantity I_DELIVERED (11 letters); a DBF field name holds 10.
        xCreateTable(fPCFEIT, _
            "I_CABO,C,15,0;I_CAMBIO,N,12,6;I_CENTRO,C,15,0;I_CLASS,C,2,0;I_CUSTO,N,15,5;I_DATE,D,8,0;" & _
            "I_DELIVERE,N,12,3;I_DESCT,N,6,2;I_DESCT2,N,6,2;I_DESCT3,N,6,2;I_DESCT4,N,6,2;I_DESC_1,C,40,0;" & _
            "I_DESC_2,C,40,0;I_DESC_3,C,40,0;I_DESC_4,C,40,0;I_DOC,C,8,0;I_DOC_DT,D,8,0;I_ENCNUM,C,15,0;" & _
            "I_FLAG,C,1,0;I_IVA,N,6,2;I_IVA_TP,C,1,0;I_KM,C,10,0;I_LINHA,C,3,0;I_LOCAL,C,2,0;I_MAP,C,1,0;" & _
            "I_MOEDA,C,3,0;I_NUMBER,C,8,0;I_OBRA,C,10,0;I_PACK,C,20,0;I_PRAZO,N,4,0;I_PREVISTA,D,8,0;" & _
            "I_PRODUCT,C,12,0;I_QUANT,N,12,3;I_REMARKS,C,60,0;I_ROUND,N,4,0;I_STATUS,C,1,0;I_SUPPLIER,C,8,0;" & _
            "I_TAXA,C,3,0;I_UN,C,3,0;I_UNIT,N,15,5;I_VEND,C,4,0", _
            "PCFEIT5=I_NUMBER+I_LINHA+I_PRODUCT", "PCFEIT7=I_STATUS+I_SUPPLIER", _
            "PCFEIT8=I_STATUS+I_PRODUCT", "PCFEITA=I_NUMBER+I_LINHA", "PCFEITB=I_SUPPLIER+I_NUMBER")
    End Sub

    ''' <summary>Supplier orders, header.</summary>
    Sub xCreatePCFENC()
        ' The same three lookups as the client orders: by number, by date then number, and by
        ' supplier then date.
        xCreateTable(fPCFENC, _
            "E_AUTORIZA,C,4,0;E_CAMBIO,N,12,6;E_CONTROL,C,4,0;E_DATE,D,8,0;E_ENCNUM,C,15,0;E_LOCAL,C,2,0;" & _
            "E_MOEDA,C,3,0;E_NAME,C,35,0;E_NUMBER,C,8,0;E_OBS_1,C,60,0;E_PRAZO,N,5,0;E_PREVISTA,D,8,0;" & _
            "E_ROUND,N,4,0;E_STATUS,C,1,0;E_SUPPLIER,C,8,0;E_TAXA,C,3,0;E_TOTAL,N,14,2;E_VEND,C,4,0", _
            "PCFENC1=E_NUMBER", "PCFENC2=DTOS(E_DATE)+E_NUMBER", "PCFENC3=E_SUPPLIER+DTOS(E_DATE)")
    End Sub

    ''' <summary>Supplier documents, header.</summary>
    Sub xCreatePCFENT()
        ' PCFENTC and PCFENTD lead with the one-letter F_TYPE, so a seek on them takes the type
        ' letter before the supplier or the number.
        xCreateTable(fPCFENT, _
            "F_CAMBIO,N,12,6;F_CLASS,C,2,0;F_CLIENT,C,8,0;F_CONTA,C,8,0;F_DESCT_PP,N,6,2;F_DIV,N,14,2;F_DOWN,N,14,2;F_DOWN_TP,C,1,0;F_GUIA,C,8,0;" & _
            "F_HASH,C,172,0;F_INSUR,N,14,2;F_INV_DT,D,8,0;F_IVA,N,14,2;F_MOEDA,C,3,0;F_NAME,C,35,0;" & _
            "F_NUMBER,C,8,0;F_PREV_DT,D,8,0;F_ROUND,N,4,0;F_STATUS,C,1,0;F_STOCK_TP,C,1,0;F_TOTAL,N,14,2;" & _
            "F_TOTLIQ,N,14,2;F_TYPE,C,1,0;F_VEND,C,4,0", _
            "PCFENT2=F_CLIENT+DTOS(F_INV_DT)", "PCFENT3=DTOS(F_INV_DT)+F_NUMBER", "PCFENT6=F_NUMBER", _
            "PCFENTC=F_TYPE+F_CLIENT", "PCFENTD=F_TYPE+F_NUMBER")
    End Sub

    ''' <summary>Product families.</summary>
    Sub xCreatePCFFAM()
        ' F_CODE 6 and F_NAME 35 are the lengths PCFTAB_Familias sets in mCodeLen and mNameLen.
        xCreateTable(fPCFFAM, _
            "F_CODE,C,6,0;F_NAME,C,35,0", _
            "PCFFAM1=F_CODE")
    End Sub

    ''' <summary>Client documents (invoices, credit notes, shipping documents...), header.</summary>
    Sub xCreatePCFFCT()
        ' PCFFCTA joins two single characters, F_STATUS+F_TYPE, so the receivables totals seek "B"
        ' plus "F", "D" or "C" and read one status and type at a time, using F_CLIENT, F_TOTLIQ,
        ' F_RECVD and F_CAMBIO.
        xCreateTable(fPCFFCT, _
            "F_TYPE,C,1,0;F_NUMBER,C,8,0;F_CLIENT,C,8,0;F_COMP_REG,C,14,0;F_NAME,C,35,0;F_INV_DT,D,8,0;F_ADDR_1,C,35,0;" & _
            "F_ADDR_2,C,35,0;F_AGRUPA,C,8,0;F_CAMBIO,N,12,6;F_CAMBIOX,N,12,6;F_CARG,C,30,0;F_CARG_DT,D,8,0;" & _
            "F_CARG_HR,C,11,0;F_CASH,N,14,2;F_CC_NUM,C,20,0;F_CITY,C,25,0;F_CLASS,C,2,0;F_COMM_1,C,60,0;" & _
            "F_COMM_2,C,60,0;F_COMM_3,C,60,0;F_CONDIT,C,4,0;F_COND_NM,C,30,0;F_CONTACT,C,35,0;F_COUNTRY,C,20,0;" & _
            "F_C_REC,C,1,0;F_DATE,D,8,0;F_DAYS_PP,N,5,0;F_DCARG,C,30,0;F_DCARG_DT,D,8,0;F_DCARG_HR,C,11,0;" & _
            "F_DEPT,C,2,0;F_DESCT_PP,N,6,2;F_DIV,N,14,2;F_DIV_I,N,14,2;F_DOCUM,C,8,0;F_DOWN,N,14,2;" & _
            "F_DOWN_TP,C,1,0;F_DOWN_X,C,30,0;F_ENTREGA,C,2,0;F_ENTRY_DT,D,8,0;F_GROUP,C,3,0;F_HASH,C,172,0;" & _
            "F_HASH_STR,C,200,0;F_INCID00,N,14,2;F_INCID05,N,14,2;F_INCID06,N,14,2;F_INCID12,N,14,2;" & _
            "F_INCID13,N,14,2;F_INCID14,N,14,2;F_INCID15,N,14,2;F_INCID16,N,14,2;F_INCID17,N,14,2;" & _
            "F_INCID18,N,14,2;F_INCID19,N,14,2;F_INCID20,N,14,2;F_INCID21,N,14,2;F_INCID23,N,14,2;F_INSUR,N,14,2;" & _
            "F_IVA,N,14,2;F_LADDR_1,C,35,0;F_LADDR_2,C,35,0;F_LCITY,C,25,0;F_LCOUNTRY,C,20,0;F_LET_IND,C,1,0;" & _
            "F_LIM_PP,N,14,2;F_LOCAL,C,2,0;F_LPOSTAL,C,10,0;F_LPTL_NM,C,25,0;F_METHOD,C,4,0;F_MOEDA,C,3,0;" & _
            "F_MOTIVO,C,60,0;F_NIVEL,C,1,0;F_OBRA,C,10,0;F_OPER,C,4,0;F_PED_MTV,C,60,0;F_POSTAL,C,10,0;" & _
            "F_PRAZO,N,5,0;F_PREV_DT,D,8,0;F_PRINT,N,5,0;F_PROFORMA,N,14,2;F_PTL_NM,C,25,0;F_RATE,N,12,6;" & _
            "F_RECNUM,C,8,0;F_RECONC,C,1,0;F_RECVD,N,14,2;F_RECVD_DT,D,8,0;F_RECVD_DX,C,10,0;F_REF,C,15,0;" & _
            "F_REGION,C,4,0;F_ROUND,N,5,0;F_SIN,C,14,0;F_STATUS,C,1,0;F_STAT_DT,D,8,0;F_STAT_HR,C,11,0;" & _
            "F_STAT_OP,C,4,0;F_STOCK_TP,C,1,0;F_SUS,N,14,2;F_TAXA,C,3,0;F_TEMPNUM,C,8,0;F_TERMID,C,2,0;" & _
            "F_TIME,C,11,0;F_TOTAL,N,14,2;F_TOTCUS,N,14,2;F_TOTLIQ,N,14,2;F_TRANSP,C,30,0;F_VEND,C,4,0;" & _
            "F_WEIGHT,N,12,3", _
            "PCFFCT1=F_NUMBER", "PCFFCT2=F_CLIENT+DTOS(F_INV_DT)", "PCFFCT3=DTOS(F_INV_DT)+F_NUMBER", _
            "PCFFCT5=F_STATUS+F_CLIENT", "PCFFCT6=F_TYPE+DTOS(F_INV_DT)", "PCFFCT7=DTOS(F_RECVD_DT)", _
            "PCFFCTA=F_STATUS+F_TYPE", "PCFFCTC=F_TYPE+F_CLIENT", "PCFFCTD=F_TYPE+F_NUMBER")
    End Sub

    ''' <summary>Quotation follow-ups.</summary>
    Sub xCreatePCFFLU()
        ' No tag; F_ORCAM is the 8-character quotation number of PCFORC.
        xCreateTable(fPCFFLU, _
            "F_CLIENT,C,8,0;F_CONTACT,C,35,0;F_DATE,D,8,0;F_HOUR,C,11,0;F_MEIO,C,20,0;F_OBS,C,60,0;F_OPER,C,4,0;" & _
            "F_ORCAM,C,8,0;F_RESULT,C,20,0;F_SDATE,D,8,0;F_SEGUE,C,20,0;F_TEL,C,20,0")
    End Sub

    ''' <summary>Suppliers.</summary>
    Sub xCreatePCFFOR()
        ' PCFF24_AddItem reads C_CLASS and C_PLAFOND from the supplier record, so they are here too.
        xCreateTable(fPCFFOR, _
            "F_SUPPLIER,C,8,0;F_NAME,C,35,0;C_CLASS,C,2,0;C_PLAFOND,N,14,2;F_ADDR_1,C,35,0;F_ADDR_2,C,35,0;" & _
            "F_CITY,C,25,0;F_CLASS,C,2,0;F_CONTACT,C,35,0;F_COUNTRY,C,20,0;F_PHONE1,C,20,0;F_PLAFOND,N,14,2;" & _
            "F_POSTAL,C,10,0;F_PTL_NM,C,25,0;F_REGION,C,4,0;F_SIN,C,14,0;F_STATUS,C,1,0;F_TYPE,C,1,0;F_VEND,C,4,0", _
            "PCFFOR1=F_SUPPLIER", "PCFFOR2=F_NAME", "PCFFOR3=F_SIN")
    End Sub

    ''' <summary>Client order lines.</summary>
    Sub xCreatePCFICL()
        ' The code names the delivered quantity I_DELIVERED (11 letters); a DBF field name holds 10.
        xCreateTable(fPCFICL, _
            "I_CAMBIO,N,12,6;I_CLIENT,C,8,0;I_CORTE,C,15,0;I_CUSTO,N,15,5;I_CUSTOS,N,15,5;I_DATE,D,8,0;" & _
            "I_DELIVERE,N,12,3;I_DESCT,N,6,2;I_DESCT2,N,6,2;I_DESCT3,N,6,2;I_DESCT4,N,6,2;I_DESC_1,C,40,0;" & _
            "I_DESC_2,C,40,0;I_DESC_3,C,40,0;I_DESC_4,C,40,0;I_DOC,C,8,0;I_DOC_DT,D,8,0;I_ECOVALOR,N,15,5;" & _
            "I_ENCCLI,C,15,0;I_ENCNUM,C,8,0;I_FLAG,C,1,0;I_IVA,N,6,2;I_IVA_TP,C,1,0;I_KM,C,10,0;I_LINHA,C,3,0;" & _
            "I_LOCAL,C,2,0;I_MOEDA,C,3,0;I_NUMBER,C,8,0;I_OBS,C,60,0;I_PACK,C,20,0;I_PRAZO,N,5,0;" & _
            "I_PRAZOENT,N,5,0;I_PREVISTA,D,8,0;I_PRODUCT,C,12,0;I_QUANT,N,12,3;I_REMARKS,C,60,0;I_ROUND,N,4,0;" & _
            "I_STATUS,C,1,0;I_TAXA,C,3,0;I_UN,C,3,0;I_UNIT,N,15,5;I_VEND,C,4,0", _
            "PCFICL1=I_NUMBER+I_LINHA", "PCFICL3=I_CLIENT+I_NUMBER", "PCFICL4=I_STATUS+I_CLIENT", _
            "PCFICL5=I_NUMBER+I_LINHA", "PCFICL8=I_STATUS+I_PRODUCT", "PCFICLA=I_NUMBER+I_LINHA", _
            "PCFICLD=I_DOC")
    End Sub

    ''' <summary>Quotation lines.</summary>
    Sub xCreatePCFITE()
        ' PCFITE1 orders lines by quotation, line and product; PCFITE2 by product and date;
        ' PCFITE3 by client and product.
        xCreateTable(fPCFITE, _
            "I_CAMBIO,N,12,6;I_CLIENT,C,8,0;I_CUSTO,N,15,5;I_DATE,D,8,0;I_DESCT,N,6,2;I_DESCT2,N,6,2;" & _
            "I_DESCT3,N,6,2;I_DESCT4,N,6,2;I_DESC_1,C,40,0;I_DESC_2,C,40,0;I_DESC_3,C,40,0;I_DESC_4,C,40,0;" & _
            "I_ECOVALOR,N,15,5;I_FLAG,C,1,0;I_IVA,N,6,2;I_IVA_TP,C,1,0;I_KM,C,10,0;I_LINHA,C,3,0;I_MOEDA,C,3,0;" & _
            "I_OBS,C,60,0;I_OBS_EXT,C,120,0;I_ORCAM,C,8,0;I_PACK,C,20,0;I_PRAZOENT,N,5,0;I_PRODUCT,C,12,0;" & _
            "I_QUANT,N,12,3;I_ROUND,N,5,0;I_STATUS,C,1,0;I_TAXA,C,3,0;I_TYPE,C,1,0;I_UN,C,3,0;I_UNIT,N,15,5;" & _
            "I_VEND,C,4,0", _
            "PCFITE1=I_ORCAM+I_LINHA+I_PRODUCT", "PCFITE2=I_PRODUCT+DTOS(I_DATE)", "PCFITE3=I_CLIENT+I_PRODUCT")
    End Sub

    ''' <summary>Clients' bills of exchange.</summary>
    Sub xCreatePCFLCL()
        ' The one tag orders by client and entry date; the receivables totals read without it and
        ' test L_STATUS, L_VENC_DT and L_CLIENT on every record.
        xCreateTable(fPCFLCL, _
            "L_CAMBIO,N,12,6;L_CLIENT,C,8,0;L_ENTRY_DT,D,8,0;L_IS_RATE,N,12,6;L_MODO,C,4,0;L_NUMBER,C,8,0;" & _
            "L_REF,C,15,0;L_SEL,C,1,0;L_STATUS,C,1,0;L_VALUE,N,14,2;L_VENC_DT,D,8,0", _
            "PCFLCL1=L_CLIENT+DTOS(L_ENTRY_DT)")
    End Sub

    ''' <summary>Bills of exchange.</summary>
    Sub xCreatePCFLET()
        ' No tag; L_TYPE and L_DOCUM tie each bill to a document.
        xCreateTable(fPCFLET, _
            "L_CAMBIO,N,12,6;L_CLIENT,C,8,0;L_DOCUM,C,8,0;L_ENTRY_DT,D,8,0;L_MODO,C,4,0;L_TYPE,C,1,0;" & _
            "L_VALUE,N,14,2;L_VENC_DT,D,8,0")
    End Sub

    ''' <summary>Notes of any record, keyed by type and key (xGetNotes / xSaveNotes).</summary>
    Sub xCreatePCFMEM()
        ' xGetNotes reads the last field of the record as the note, so the memo stands last.
        xCreateTable(fPCFMEM, _
            "A_TYPE,C,1,0;A_CHAVE,C,12,0;A_MEMO,M,10,0", _
            "PCFMEM1=A_TYPE+A_CHAVE")
    End Sub

    ''' <summary>Payment methods.</summary>
    Sub xCreatePCFMET()
        ' C_CODE 4 and C_NAME 30 are the lengths PCFTAB_Metodos_Pag uses; no tag is made.
        xCreateTable(fPCFMET, _
            "C_CODE,C,4,0;C_NAME,C,30,0")
    End Sub

    ''' <summary>CRM activities.</summary>
    Sub xCreatePCFMKT()
        ' PCFMKT1 finds an activity by its 8-character number; K_CAMPAIGN ties it to PCFCAM.
        xCreateTable(fPCFMKT, _
            "K_ASSUNTO,C,60,0;K_ASSUNTO1,C,60,0;K_CAMPAIGN,C,8,0;K_CAMP_NM,C,35,0;K_CLIENT,C,8,0;" & _
            "K_CONTACT,C,35,0;K_DATE,D,8,0;K_EMAIL,C,60,0;K_ENTRY_DT,D,8,0;K_FIM,C,5,0;K_FLUP_IND,C,1,0;" & _
            "K_FOLLOW,D,8,0;K_INICIO,C,5,0;K_LIMITE,D,8,0;K_NAME,C,35,0;K_NUMBER,C,8,0;K_OPER,C,4,0;" & _
            "K_PEDE_DT,D,8,0;K_PHONE,C,20,0;K_STATUS,C,1,0;K_STAT_DT,D,8,0;K_TYPE_ACT,C,3,0;K_VEND,C,3,0", _
            "PCFMKT1=K_NUMBER")
    End Sub

    ''' <summary>Document lines and stock movements (A_TYPE "1" supplier, "2" client).</summary>
    Sub xCreatePCFMOV()
        ' PCFMOV5 starts with DTOS(A_DATE), so the bonus screen can soft-seek the start date and
        ' read forward until A_DATE passes the end date; A_BONUS holds the percent and A_BONUS1
        ' the bonus value, both N 14,2.
        xCreateTable(fPCFMOV, _
            "A_TYPE,C,1,0;A_NUMBER,C,8,0;A_LINHA,C,3,0;A_CLIENT,C,8,0;A_PRODUCT,C,12,0;A_DATE,D,8,0;" & _
            "A_BOBINE,C,15,0;A_BONUS,N,14,2;A_BONUS1,N,14,2;A_CABO,C,15,0;A_CAMBIO,N,12,6;A_CLASS,C,2,0;" & _
            "A_CLIENC,C,15,0;A_CONTA,C,8,0;A_CONTRIB,C,14,0;A_CREDLIN,C,3,0;A_CREDNUM,C,8,0;A_CR_DT,D,8,0;" & _
            "A_CUSTOS,N,15,5;A_DATE_DOC,D,8,0;A_DEPT,C,2,0;A_DESCT,N,6,2;A_DESCT2,N,6,2;A_DESCT3,N,6,2;" & _
            "A_DESCT4,N,6,2;A_DESC_1,C,40,0;A_DESC_2,C,40,0;A_DESC_3,C,40,0;A_DESC_4,C,40,0;A_DOC_TP,C,1,0;" & _
            "A_DOWN,N,14,2;A_DOWN_TP,C,1,0;A_ECOVALOR,N,15,5;A_ENCCLI,C,15,0;A_ENCLIN,C,15,0;A_ENCNUM,C,8,0;" & _
            "A_FACTNUM,C,8,0;A_GROUP,C,3,0;A_GRP,C,3,0;A_GRUPO_P,C,4,0;A_INV_CR,C,8,0;A_IVA,N,6,2;A_IVA_TP,C,1,0;" & _
            "A_KM,C,10,0;A_LOC,C,2,0;A_MOEDA,C,3,0;A_OBRA,C,10,0;A_OBS,C,60,0;A_OPER,C,4,0;A_ORCAM,C,8,0;" & _
            "A_PACK,C,20,0;A_PESO,N,12,3;A_PESO2,N,12,3;A_PMC,N,15,5;A_QUANT,N,12,3;A_RATE,N,12,6;A_REGION,C,4,0;" & _
            "A_ROUND,N,5,0;A_STATUS,C,1,0;A_STOCK_TP,C,1,0;A_STSTUS,C,1,0;A_TAXA,C,3,0;A_TERMID,C,2,0;" & _
            "A_TYPECLI,C,2,0;A_UDATE,D,8,0;A_UN,C,3,0;A_UNIT,N,15,5;A_UOPER,C,10,0;A_UPROG,C,10,0;A_UTERM,C,10,0;" & _
            "A_UTIME,C,11,0;A_VEND,C,4,0", _
            "PCFMOV1=A_TYPE+A_CLIENT+A_NUMBER+A_DOC_TP", "PCFMOV2=A_TYPE+A_NUMBER+A_PRODUCT", _
            "PCFMOV3=A_PRODUCT+DTOS(A_DATE)", "PCFMOV4=A_TYPE+A_CLIENT+A_PRODUCT", _
            "PCFMOV5=DTOS(A_DATE)+A_NUMBER+A_LINHA", "PCFMOV7=A_TYPE+A_CLIENT+DTOS(A_DATE)", _
            "PCFMOVA=A_NUMBER+A_LINHA", "PCFMOVB=A_TYPE+A_NUMBER+A_LINHA", "PCFMOVJ=A_FACTNUM")
    End Sub

    ''' <summary>Requests to the notification service.</summary>
    Sub xCreatePCFNTF()
        ' No tag, and the field names carry no letter prefix, unlike the other tables.
        xCreateTable(fPCFNTF, _
            "DATA,D,8,0;DATEFROM,D,8,0;DATETO,D,8,0;FAM,C,6,0;HORA,C,8,0;OPER,C,4,0;STATUS,C,1,0;TIPO,C,2,0")
    End Sub

    ''' <summary>Works (obras).</summary>
    Sub xCreatePCFOBR()
        ' Works are coded in 10 characters, the length of the _OBRA fields of documents and lines.
        xCreateTable(fPCFOBR, _
            "O_NAME,C,35,0;O_OBRA,C,10,0")
    End Sub

    ''' <summary>Operators and their rights.</summary>
    Sub xCreatePCFOPE()
        ' PCFOPE_Modify and PCFOPE_new write the rights as PCF0xx while Login1 reads O_PCF0xx: both sets are here.
        xCreateTable(fPCFOPE, _
            "O_OPER,C,4,0;O_OPER_ID,C,4,0;O_NAME,C,35,0;O_PASS,C,8,0;O_AUTH01,C,2,0;O_AUTH02,C,2,0;" & _
            "O_AUTH03,C,2,0;O_AUTH04,C,2,0;O_AUTH05,C,2,0;O_AUTH07,C,2,0;O_AUTH09,C,2,0;O_AUTH15,C,2,0;" & _
            "O_AUTH20,C,2,0;O_AUTH21,C,2,0;O_AUTH23,C,2,0;O_AUTH27,C,2,0;O_AUTH28,C,2,0;O_AUTH_BOB,C,1,0;" & _
            "O_AUTH_CLI,C,1,0;O_AUTH_COB,C,1,0;O_AUTH_CRE,C,1,0;O_AUTH_ENC,C,1,0;O_AUTH_FOR,C,1,0;" & _
            "O_AUTH_OPE,C,1,0;O_AUTH_PAG,C,1,0;O_AUTH_PRO,C,1,0;O_AUTH_REN,C,1,0;O_DEPT,C,2,0;O_ECL_FMT,C,40,0;" & _
            "O_ECL_TPL,C,40,0;O_ECL_TX1,C,60,0;O_ECL_TX2,C,60,0;O_EXT,C,10,0;O_INICIO,D,8,0;O_LABEL1,C,20,0;" & _
            "O_LABEL2,C,20,0;O_LABEL3,C,20,0;O_LABEL4,C,20,0;O_LABEL5,C,20,0;O_LABEL6,C,20,0;O_MASTER,C,2,0;" & _
            "O_ML_ADDR,C,60,0;O_ML_PASS,C,20,0;O_ML_SMTP,C,40,0;O_ML_USER,C,40,0;O_OPER_LIM,C,1,0;" & _
            "O_ORC_FMT,C,40,0;O_ORC_TPL,C,40,0;O_ORC_TX1,C,60,0;O_ORC_TX2,C,60,0;O_PASS_ENC,C,8,0;O_PCF061,C,1,0;" & _
            "O_PCF062,C,1,0;O_PCF064,C,1,0;O_PCF067,C,1,0;O_PCF0M1,C,1,0;O_PCF0M2,C,1,0;O_PCF0M4,C,1,0;" & _
            "O_PCF0M6,C,1,0;O_PCF0O4,C,1,0", _
            "PCFOPE=O_OPER", "PCFOPE1=O_NAME")
    End Sub

    ''' <summary>Operators' profile: start module (O_PCF01).</summary>
    Sub xCreatePCFOPP()
        ' PCFOPP is on O_OPER, the 4-character operator code that PCFOPE is also keyed on.
        xCreateTable(fPCFOPP, _
            "O_NAME,C,35,0;O_OPER,C,4,0;O_PC,C,20,0;O_PCF01,C,6,0;O_PHOTO,C,60,0;O_SUPP_INV,C,1,0", _
            "PCFOPP=O_OPER")
    End Sub

    ''' <summary>Quotations, header.</summary>
    Sub xCreatePCFORC()
        ' PCFORC1 and PCFORC4 share the key K_ORCAM under two names, so code that names either tag
        ' finds it; PCFORC6 seeks the 15-character reference.
        xCreateTable(fPCFORC, _
            "K_ASSUNTO,C,60,0;K_ASSUNTO1,C,60,0;K_AUTORIZA,C,4,0;K_CAMBIO,N,12,6;K_CLIENT,C,8,0;K_COMM_1,C,60,0;K_COMM_2,C,60,0;K_COMM_3,C,60,0;" & _
            "K_CONTACT,C,35,0;K_DEPT,C,2,0;K_EMAIL,C,60,0;K_FAX,C,20,0;K_IVA,N,6,2;K_ML_DATE,D,8,0;" & _
            "K_ML_HOUR,C,11,0;K_ML_MAIL,C,60,0;K_ML_OPER,C,4,0;K_ML_ST,C,1,0;K_MOEDA,C,3,0;K_NAME,C,35,0;" & _
            "K_ORCAM,C,8,0;K_ORC_DT,D,8,0;K_PEDE_DT,D,8,0;K_PHONE,C,20,0;K_PRAZOENT,N,5,0;K_REF,C,15,0;" & _
            "K_ROUND,N,4,0;K_STATUS,C,1,0;K_SUBM_DT,D,8,0;K_SUBM_OPE,C,4,0;K_TAXA,C,3,0;K_TOTCUSTO,N,14,2;" & _
            "K_TOTLIQ,N,14,2;K_VALID,N,4,0;K_VEND,C,4,0", _
            "PCFORC1=K_ORCAM", "PCFORC2=K_CLIENT+DTOS(K_ORC_DT)", "PCFORC3=DTOS(K_ORC_DT)+K_ORCAM", _
            "PCFORC4=K_ORCAM", "PCFORC6=K_REF")
    End Sub

    ''' <summary>Payments to suppliers.</summary>
    Sub xCreatePCFPAG()
        ' Five tags: account then date, document, date, type then document, and type then account.
        xCreateTable(fPCFPAG, _
            "R_ACCOUNT,C,8,0;R_BANK,C,6,0;R_DESCT,N,14,2;R_DOCUM,C,8,0;R_ENTRY_DT,D,8,0;R_FACTNUM,C,8,0;R_METHOD,C,4,0;" & _
            "R_NAME,C,35,0;R_REF,C,15,0;R_TYPE,C,1,0;R_VALUE,N,14,2", _
            "PCFPAG1=R_ACCOUNT+DTOS(R_ENTRY_DT)", "PCFPAG2=R_DOCUM", "PCFPAG3=DTOS(R_ENTRY_DT)", _
            "PCFPAG4=R_TYPE+R_DOCUM", "PCFPAG5=R_TYPE+R_ACCOUNT")
    End Sub

    ''' <summary>Supplier payables.</summary>
    Sub xCreatePCFPAY()
        ' PCFPAY1 walks a supplier's payables by date, PCFPAY3 the payables of one type by date,
        ' and PCFPAY4 finds them by document.
        xCreateTable(fPCFPAY, _
            "P_ACCOUNT,C,8,0;P_DATE,D,8,0;P_DATE_PAY,D,8,0;P_DISCOUNT,N,14,2;P_DOCUM,C,8,0;P_METHOD,C,4,0;" & _
            "P_MODO,C,4,0;P_NAME,C,35,0;P_PAID,N,14,2;P_PER,N,6,2;P_SCHED_DT,D,8,0;P_TOTAL,N,14,2;P_TYPE,C,1,0;" & _
            "P_VENC_DT,D,8,0", _
            "PCFPAY1=P_ACCOUNT+DTOS(P_DATE)", "PCFPAY2=DTOS(P_DATE)", "PCFPAY3=P_TYPE+DTOS(P_DATE)", _
            "PCFPAY4=P_DOCUM")
    End Sub

    ''' <summary>Requests to the warehouse.</summary>
    Sub xCreatePCFPED()
        ' PCFPED1 finds a request by its number, P_PED_NUM.
        xCreateTable(fPCFPED, _
            "P_BOB_DEST,C,15,0;P_BOB_SUGE,C,15,0;P_CLIENT,C,8,0;P_CLINAME,C,35,0;P_DESC,C,40,0;P_ENCCLI,C,15,0;" & _
            "P_ENCLIN,C,15,0;P_ENCNUM,C,8,0;P_LOCAL,C,2,0;P_LOC_SUGE,C,10,0;P_NIVEL,C,1,0;P_PACK,C,20,0;" & _
            "P_PED_DT,D,8,0;P_PED_HR,C,11,0;P_PED_NUM,C,8,0;P_PED_STA,C,1,0;P_PROC_DT,D,8,0;P_PROC_HR,C,11,0;" & _
            "P_PROC_OP,C,4,0;P_PRODUCT,C,12,0;P_QTY_PED,N,12,3;P_TRANSP,C,30,0;P_ZONA,C,4,0", _
            "PCFPED1=P_PED_NUM")
    End Sub

    ''' <summary>Products.</summary>
    Sub xCreatePCFPRO()
        ' Four lookups: product code, name, reference and generic reference; the product code has
        ' 12 characters, the length of every _PRODUCT field.
        xCreateTable(fPCFPRO, _
            "P_PRODUCT,C,12,0;P_NAME,C,35,0;P_ADDED,D,8,0;P_BARRAS,C,13,0;P_CABO,C,15,0;P_CUSTO,N,15,5;" & _
            "P_DESCT_CD,C,6,0;P_ECOVALOR,N,15,5;P_ENC_CLI,N,12,3;P_ENC_FOR,N,12,3;P_EPMC,N,15,5;P_GRUPO,C,3,0;" & _
            "P_HABITUAL,C,1,0;P_INIT_A,N,12,3;P_INIT_B,N,12,3;P_INIT_C,N,12,3;P_INIT_D,N,12,3;P_INIT_E,N,12,3;" & _
            "P_INIT_F,N,12,3;P_INIT_G,N,12,3;P_INIT_H,N,12,3;P_IVA,N,6,2;P_IVA_TP,C,1,0;P_KM,C,10,0;" & _
            "P_LAST_BUY,D,8,0;P_LAST_CLO,D,8,0;P_LAST_DT,D,8,0;P_LAST_PRC,N,15,5;P_LAST_VEN,N,15,5;" & _
            "P_MATSER,C,1,0;P_MO,C,1,0;P_NAME2,C,35,0;P_NAME3,C,35,0;P_NAME4,C,35,0;P_NAME_ENG,C,40,0;" & _
            "P_ORDER,N,12,3;P_PHOTO,C,60,0;P_PMC,N,15,5;P_PMC_DT,D,8,0;P_PONTOS,N,5,0;P_QUAN_A,N,12,3;" & _
            "P_QUAN_B,N,12,3;P_QUAN_C,N,12,3;P_QUAN_D,N,12,3;P_QUAN_E,N,12,3;P_QUAN_F,N,12,3;P_QUAN_G,N,12,3;" & _
            "P_QUAN_H,N,12,3;P_QUAN_I,N,12,3;P_QUAN_J,N,12,3;P_REF,C,15,0;P_REF_GEN,C,12,0;P_SPEC,C,254,0;" & _
            "P_STATUS,C,1,0;P_STAT_C1,N,14,2;P_STAT_C2,N,14,2;P_STAT_C3,N,14,2;P_STAT_C4,N,14,2;P_STAT_Q1,N,12,3;" & _
            "P_STAT_Q2,N,12,3;P_STAT_Q3,N,12,3;P_STAT_Q4,N,12,3;P_STAT_W1,N,14,2;P_STAT_W2,N,14,2;" & _
            "P_STAT_W3,N,14,2;P_STAT_W4,N,14,2;P_STK_IN,N,12,3;P_STK_INI,N,12,3;P_STK_MIN,N,12,3;" & _
            "P_STK_OUT,N,12,3;P_STK_QUA,N,12,3;P_STK_VAL,N,14,2;P_UN,C,3,0;P_VEN1E,N,15,5;P_VEN2E,N,15,5;" & _
            "P_VEN3E,N,15,5;P_VEN4E,N,15,5;P_VEN5E,N,15,5;P_VEN6E,N,15,5;P_VEND,C,4,0;P_VMIN,N,15,5;P_WARN,C,1,0;" & _
            "P_WEIGHT,N,12,3;P_WEIGHT2,N,12,3", _
            "PCFPRO1=P_PRODUCT", "PCFPRO2=P_NAME", "PCFPRO3=P_REF", "PCFPRO4=P_REF_GEN")
    End Sub

    ''' <summary>Receipts and collections from clients.</summary>
    Sub xCreatePCFREC()
        ' PCFREC6 is R_TYPE+DTOS(R_ENTRY_DT), which the receivables totals seek with "P" to reach
        ' the post-dated cheques; PCFREC4 finds a receipt by number.
        xCreateTable(fPCFREC, _
            "R_BANK,C,6,0;R_CAMBIO,N,12,6;R_CLIENT,C,8,0;R_COMM_1,C,60,0;R_COMM_2,C,60,0;R_COMM_3,C,60,0;" & _
            "R_DESC,N,14,2;R_DESCR,C,60,0;R_DESCT,N,14,2;R_DOCNUM,C,15,0;R_DOCUM,C,8,0;R_ENTRY_DT,D,8,0;" & _
            "R_IVA,N,14,2;R_IVACX,C,1,0;R_MODO,C,4,0;R_NAME,C,35,0;R_RECNUM,C,8,0;R_REF,C,15,0;R_STATUS,C,1,0;" & _
            "R_TRANSF,C,1,0;R_TYPE,C,1,0;R_UDATE,D,8,0;R_UOPER,C,10,0;R_UPROG,C,10,0;R_UTERM,C,10,0;" & _
            "R_UTIME,C,11,0;R_VALUE,N,14,2;R_VENC_DT,D,8,0;R_VEND,C,4,0", _
            "PCFREC1=R_CLIENT+DTOS(R_ENTRY_DT)", "PCFREC4=R_RECNUM", "PCFREC5=DTOS(R_ENTRY_DT)+R_RECNUM", _
            "PCFREC6=R_TYPE+DTOS(R_ENTRY_DT)")
    End Sub

    ''' <summary>Regions.</summary>
    Sub xCreatePCFREG()
        ' R_CODE 4 and R_NAME 30 are the lengths PCFTAB_Regions uses; no tag is made.
        xCreateTable(fPCFREG, _
            "R_CODE,C,4,0;R_NAME,C,30,0")
    End Sub

    ''' <summary>Documents settled by each receipt.</summary>
    Sub xCreatePCFRPG()
        ' PCFRPG1 gathers the settled documents of one receipt, and PCFRPG4 the receipts that
        ' settled one document.
        xCreateTable(fPCFRPG, _
            "R_AMOUNT,N,14,2;R_CAMBIO,N,12,6;R_CAMBIO_F,N,12,6;R_CLIENT,C,8,0;R_DATE,D,8,0;R_DOCUM,C,8,0;" & _
            "R_DOC_DT,D,8,0;R_DOC_TP,C,1,0;R_GRUPO,C,3,0;R_INCID00,N,14,2;R_INCID05,N,14,2;R_INCID06,N,14,2;" & _
            "R_INCID12,N,14,2;R_INCID13,N,14,2;R_INCID14,N,14,2;R_INCID15,N,14,2;R_INCID16,N,14,2;" & _
            "R_INCID17,N,14,2;R_INCID18,N,14,2;R_INCID19,N,14,2;R_INCID20,N,14,2;R_INCID21,N,14,2;" & _
            "R_INCID23,N,14,2;R_MOEDA,C,3,0;R_MOEDA_F,C,3,0;R_RECNUM,C,8,0;R_TOTLIQ,N,14,2;R_TYPE,C,1,0", _
            "PCFRPG1=R_RECNUM", "PCFRPG4=R_DOCUM")
    End Sub

    ''' <summary>Small code tables, keyed by table letter and code.</summary>
    Sub xCreatePCFTAB()
        ' PCFTAB1 puts the one-letter T_TABELA before T_CODE, so each table letter, such as "A"
        ' for PCFTAB_Referencias, forms its own run; T_CODE 12 and T_DESCR 40 are that screen's
        ' lengths.
        xCreateTable(fPCFTAB, _
            "T_CODE,C,12,0;T_DESCR,C,40,0;T_TABELA,C,1,0", _
            "PCFTAB1=T_TABELA+T_CODE")
    End Sub

    ''' <summary>Capacities.</summary>
    Sub xCreatePCFTCA()
        ' PCFTCA1 is on the 12-character T_DESCR.
        xCreateTable(fPCFTCA, _
            "T_DESCR,C,12,0;T_PACK,C,12,0", _
            "PCFTCA1=T_DESCR")
    End Sub

    ''' <summary>Terminals.</summary>
    Sub xCreatePCFTER()
        ' Terminals are keyed by the 2-character T_TERMID, the length of F_TERMID and A_TERMID.
        xCreateTable(fPCFTER, _
            "T_DOWNLOAD,N,10,2;T_LOCAL,C,30,0;T_TERMID,C,2,0;T_UPLOAD,N,10,2", _
            "PCFTER1=T_TERMID")
    End Sub

    ''' <summary>Client types.</summary>
    Sub xCreatePCFTIP()
        ' T_CODE 2 and T_NAME 35 are the lengths of PCFTAB_Tipos_Cli; C_TIPO_CLI in PCFCAM and
        ' A_TYPECLI in PCFMOV also hold 2 characters.
        xCreateTable(fPCFTIP, _
            "T_CODE,C,2,0;T_NAME,C,35,0", _
            "PCFTIP1=T_CODE")
    End Sub

    ''' <summary>Salesmen.</summary>
    Sub xCreatePCFVEN()
        ' A_CODE 4 and A_NAME 30 are the lengths of PCFTAB_Salesmen; the _VEND fields of the
        ' document, order and line tables hold 4 characters too.
        xCreateTable(fPCFVEN, _
            "A_CODE,C,4,0;A_NAME,C,30,0", _
            "PCFVEN1=A_CODE")
    End Sub

    ''' <summary>Document classes (C_GRUPO "C").</summary>
    Sub xCreatePCFXPP()
        ' No tag; C_CLASSE holds 2 characters, the length of the F_CLASS and A_CLASS fields.
        xCreateTable(fPCFXPP, _
            "C_CLASSE,C,2,0;C_DESCR,C,40,0;C_GRUPO,C,3,0")
    End Sub

    ''' <summary>Bar codes of the products.</summary>
    Sub xCreatePSIBAR()
        ' PSIBAR1 finds a product by its 13-character bar code, and PSIBAR2 by B_REF, which has 12
        ' characters like the product code.
        xCreateTable(fPSIBAR, _
            "B_BARRAS,C,13,0;B_COR,C,20,0;B_NOME,C,35,0;B_PACK,C,20,0;B_REF,C,12,0", _
            "PSIBAR1=B_BARRAS", "PSIBAR2=B_REF")
    End Sub

End Module
