' Fills three pick lists from the type, region and salesperson tables when the form loads. On
' print, it rebuilds a temporary DBF/CDX table of the client addresses that pass the chosen
' filters and opens a report viewer. btnPrint_Click sets w_file, then xCriaTempFile recreates the
' empty table, then xExtraiDados copies the matching client rows into it, and finally the report
' file is chosen from sFormat. The sx_ calls act on whichever table was opened or selected last,
' so the order of open, select and close steps matters.
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class PCFCLI_Labels

    ''' <summary>
    ''' Temp table path without extension; set in btnPrint_Click and read by xExtraiDados when it
    ''' opens the table.
    ''' </summary>
    Private w_file As String

    Private Sub PCFCLI_Labels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Type"
        Dim w_max = sx_RecCount()
        sType.MaxVisible = w_max
        sx_GoTop()
        Dim I = 0
        ' sx_Eof returns 0 while records remain.
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(I, 0) = sx_GetString("T_CODE")
            sType.ItemText(I, 1) = sx_GetString("T_NAME")
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Region"
        w_max = sx_RecCount()
        sRegion.MaxVisible = w_max
        sx_GoTop()
        I = 0
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(I, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(I, 1) = sx_GetString("R_NAME")
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        w_max = sx_RecCount()
        sVend.MaxVisible = w_max
        sx_GoTop()
        I = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(I, 0) = sx_GetString("A_CODE")
            sVend.ItemText(I, 1) = sx_GetString("A_NAME")
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close()

        sActive.Checked = True
        ' Index 0 selects the Labels7 report in btnPrint_Click.
        sFormat.CheckedIndex = 0

    End Sub
    ''' <summary>
    ''' w_nflds must equal the number of sx_CreateField calls below.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String) As Object
        Dim w_ext
        Dim w_area

        ' File.Delete raises no error when the file is absent, so the first run also works.
        File.Delete((w_file & ".DBF"))
        w_ext = w_file & ".CDX"
        File.Delete(w_ext)
        Dim w_nflds As Integer
        w_nflds = 8
        '
        w_area = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_nflds)
        '
        sx_CreateField("CODE", "C", 8, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("ADDR1", "C", 40, 0)
        sx_CreateField("ADDR2", "C", 40, 0)
        sx_CreateField("CITY", "C", 30, 0)
        sx_CreateField("POSTAL", "C", 14, 0)
        sx_CreateField("PTL_NM", "C", 30, 0)
        sx_CreateField("COUNTRY", "C", 30, 0)
        ' The table is closed after creation so it can be reopened exclusively to build tag
        ' TmpCdx1 on NOME, which xExtraiDados sets as its order.
        sx_CreateExec()
        sx_Close()
        '
        w_area = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        w_area = sx_IndexTag(w_ext, "TmpCdx1", "NOME", 0, 0, "")
        sx_Close()
        '
    End Function
    ''' <summary>
    ''' Two work areas are in play, w_Select5 for clients and w_Select1 for the temp table.
    ''' sx_Select switches between them before each read or write.
    ''' </summary>
    Function xExtraiDados() As Object
        Dim w_Select1, w_Select5, w_ok As Object
        Dim w_addr1, w_addr2, w_city, w_postal, w_ptl_nm, w_country As Object

        w_Select5 = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        '
        w_Select1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        '
        sx_Select(w_Select5)
        sx_GoTop()
        '
        Dim I = 0
        Do While sx_Eof() = 0
            ' An empty filter imposes no restriction; a non-empty one must match exactly. Only
            ' sGrupo is trimmed before comparing.
            w_ok = True
            If sType.EditText <> "" Then
                If sType.EditText <> sx_GetString("C_TYPE") Then
                    w_ok = False
                End If
            End If
            If sRegion.EditText <> "" Then
                If sRegion.EditText <> sx_GetString("C_REGION") Then
                    w_ok = False
                End If
            End If
            If sNivel.Text <> "" Then
                If (sNivel.Text <> sx_GetString("C_NIVEL")) Then
                    w_ok = False
                End If
            End If
            If sGrupo.Text <> "" Then
                If (Trim(sGrupo.Text) <> sx_GetString("C_GRUPO")) Then
                    w_ok = False
                End If
            End If
            If sVend.EditText <> "" Then
                If sVend.EditText <> sx_GetString("C_VEND") Then
                    w_ok = False
                End If
            End If
            ' When checked, only status "A" passes.
            If sActive.Checked Then
                If sx_GetString("C_STATUS") <> "A" Then
                    w_ok = False
                End If
            End If
            '
            If w_ok = True Then
                ' The count is taken below, only for clients that get a label row, so the message
                ' matches the rows written.
                zCliCode = sx_GetString("C_CLIENT")
                zCliName = sx_GetString("C_NAME")
                w_addr1 = sx_GetString("C_ADDR_1")
                w_addr2 = sx_GetString("C_ADDR_2")
                w_city = sx_GetString("C_CITY")
                w_postal = sx_GetString("C_POSTAL")
                w_ptl_nm = sx_GetString("C_PTL_NM")
                w_country = sx_GetString("C_COUNTRY")
                ' Clients with a blank first address line pass the filters but get no row and are
                ' not counted.
                If Len(Trim(w_addr1)) > 0 Then
                    sx_Select(w_Select1)
                    I = I + 1
                    sx_AppendBlank()
                    sx_PutString("CODE", zCliCode)
                    sx_PutString("NOME", zCliName)
                    sx_PutString("ADDR1", w_addr1)
                    sx_PutString("ADDR2", w_addr2)
                    sx_PutString("CITY", w_city)
                    sx_PutString("POSTAL", w_postal)
                    sx_PutString("PTL_NM", w_ptl_nm)
                    sx_PutString("COUNTRY", w_country)
                End If
                ' The client area must be current again before sx_Skip, or the skip would move the
                ' temp table instead.
                sx_Select(w_Select5)
            End If
            sx_Skip(1)
        Loop
        ' Closing both areas releases the exclusive hold on the temp table before the report runs.
        sx_CloseAll()
        ' For example, 10 clients passing the filters with 2 blank ADDR1 values give "8 labels".
        MsgBox(I & " labels", MsgBoxStyle.Information)
    End Function
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor
        w_file = mTempFolder & "T0000LBL"
        xCriaTempFile(w_file)

        xExtraiDados()

        Me.Cursor = Cursors.Default

        ' Any index other than 0 selects Labels8.
        If sFormat.CheckedIndex = 0 Then
            mReport = mPath8 & "CR_PCFCLI_Labels7.rpt"
        Else
            mReport = mPath8 & "CR_PCFCLI_Labels8.rpt"
        End If
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "labels de Endereço"

        Me.Cursor = Cursors.Default
        ' File.Exists returns False here. The form then stays open, with the temp table already
        ' rebuilt.
        If File.Exists(mReport) = 0 Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim w_Open As CRPrint
        w_Open = New CRPrint
        w_Open.ShowDialog()
        w_Open.Dispose()
        ' Once the viewer closes, the form disposes itself, so each opening prints once.
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes without building any data.
        Me.Dispose()
    End Sub

End Class
