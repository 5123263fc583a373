' Builds a discount map: the user picks a map type (clients, suppliers or both), an optional
' client range and an optional family, and the form writes the matching discount records to a
' temporary DBF for a report viewer. Load fills the two client combo boxes and the family grid
' from the client and family tables. Print checks the range, then calls xCriaTempFile to recreate
' the temp table and its index, and xExtraiDados to fill it. It then sets shared RobotNet report
' fields and opens CRPrint. w_file carries the temp path between these steps, so xCriaTempFile
' must run before xExtraiDados.
Imports System.IO
Imports Apollo.ApolloAPI
Imports ElteVan.RobotNetX
Public Class PCFMAP_DES_Descontos

    Private mWid1 As Integer = 104
    Private mWid2 As Integer = 312
    Private mTop1 As Integer = 80
    Private mTop2 As Integer = 104
    Private mLef As Integer = 208
    Private mRig As Integer = 412
    ''' <summary>
    ''' Temp table path without extension, set in btnPrint_Click and read by xExtraiDados to open
    ''' the table it just created.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFMAP_DES_Descontos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(RobotNet.mLang)

        ' Index 0 is the type that xExtraiDados treats as clients ("C"), 1 as suppliers ("F") and
        ' 2 as both.
        rbMapType.CheckedIndex = 0

        sDesde.Items.Clear()
        sAte.Items.Clear()

        ' Both range boxes get the same client codes in PCFCLI1 order, and the table is closed
        ' before the family table is opened.
        xUse(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        While sx_Eof() = 0
            sDesde.Items.Add(sx_GetString("C_CLIENT"))
            sAte.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        xUse(RobotNet.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        sFam.MaxVisible = 8

        sx_GoTop()
        Dim I = 0
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.set_ItemText(I, 0, sx_GetString("F_CODE"))
            sFam.set_ItemText(I, 1, sx_GetString("F_NAME"))

            I = I + 1
            sx_Skip(1)
        End While
        sx_Close()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' And binds tighter than Or, so the range is valid when both boxes are empty (no client
        ' filter) or both are filled; a single filled box is rejected.
        If Trim(sDesde.Text) = "" And Trim(sAte.Text) = "" Or _
           Trim(sDesde.Text) <> "" And Trim(sAte.Text) <> "" Then

        Else
            MsgBox("Clients desde/until invalids", MsgBoxStyle.Critical, RobotNet.mSystemName)
            Exit Sub
        End If

        ' The name is fixed, so each print replaces the previous temp table in the temp folder.
        w_file = RobotNet.mTempFolder & "T0000DES"
        xCriaTempFile(w_file)

        xExtraiDados()

        RobotNet.mReport = RobotNet.mPath8 & "CR_PCFDES.rpt"
        RobotNet.mSubRep = ""
        RobotNet.mSubRep2 = ""
        ' Report options are passed to the viewer through RobotNet fields rather than parameters.
        RobotNet.mChangeSeq = True
        RobotNet.mSelectedSort = "FAM"
        RobotNet.mPrtFilter = ""

        If rbMapType.CheckedIndex = 0 Then
            RobotNet.mRepName = "Table of Descontos - Clientes"
        ElseIf rbMapType.CheckedIndex = 1 Then
            RobotNet.mRepName = "Table of Descontos - Suppliers"
        ElseIf rbMapType.CheckedIndex = 2 Then
            RobotNet.mRepName = "Descontos de Clientes e Suppliers"
        End If

        ' This check runs after extraction, so the temp table is already rebuilt even when the
        ' report file is missing.
        If Not File.Exists(RobotNet.mReport) Then
            MsgBox("Report " & RobotNet.mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mRep As CRPrint
        mRep = New CRPrint
        mRep.ShowDialog()
        mRep.Dispose()
        ' The form closes itself once the viewer dialog returns.
        Me.Dispose()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Function xCriaTempFile(ByRef w_file As String)
        ' Old table and index are removed first so sx_CreateNew starts from an empty file;
        ' File.Delete does nothing when the file is absent.
        File.Delete(w_file & ".DBF")
        Dim w_cdx = w_file & ".CDX"
        File.Delete(w_cdx)

        Dim mn1, mn2

        Dim m_dbf = sx_CreateNew(w_file & ".DBF", "Tmp", RobotNet.SDEFOX, 21)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLASSE", "C", 3, 0)
        sx_CreateField("NIVEL", "C", 3, 0)

        ' Discounts keep one decimal and prices five; COMB holds the combined discount computed in
        ' xExtraiDados.
        sx_CreateField("DESCT1", "N", 12, 1)
        sx_CreateField("DESCT2", "N", 12, 1)
        sx_CreateField("DESCT3", "N", 12, 1)
        sx_CreateField("DESCT4", "N", 12, 1)
        sx_CreateField("COMB", "N", 12, 1)
        sx_CreateField("INICIO", "D", 8, 0)
        sx_CreateField("FIM", "D", 8, 0)

        sx_CreateField("PROD1", "C", 16, 0)
        sx_CreateField("PRC1", "N", 12, 5)
        sx_CreateField("PROD2", "C", 16, 0)
        sx_CreateField("PRC2", "N", 12, 5)
        sx_CreateField("PROD3", "C", 16, 0)
        sx_CreateField("PRC3", "N", 12, 5)
        sx_CreateField("PROD4", "C", 16, 0)
        sx_CreateField("PRC4", "N", 12, 5)

        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAM", "C", 40, 0)

        sx_CreateExec()
        ' The new table is closed and reopened exclusively so the CDX tag can be built on it.
        sx_Close()

        Dim m_dbf2 = sx_Use(w_file, "Tmp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        ' Key orders rows by type, client, class and then start date; DTOS gives yyyymmdd text, so
        ' dates sort chronologically.
        Dim m_idx = sx_IndexTag(w_cdx, "TmpCdx1", "TIPO+CLIENTE+CLASSE+DTOS(INICIO)", 0, 0, "")
        sx_Close()


    End Function

    Function xExtraiDados()
        Dim m_tag, g_tag, nome, fam, rec, tagC, sfilt

        ' Four work areas stay open together; their handles let sx_Select switch between source,
        ' temp table and the two lookup tables.
        m_tag = xUse(RobotNet.fPCFDES, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDES1"))

        g_tag = sx_Use(w_file, "Temp", RobotNet.OPEN_EXCLUSIVE, RobotNet.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        tagC = xUse(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))

        rec = xUse(RobotNet.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        sx_Select(m_tag)

        ' For one type the scan starts at the seek position but still runs to end of file, so
        ' later records of the other type are dropped by the D_TYPE check below rather than ending
        ' the loop.
        If rbMapType.CheckedIndex = 0 Then
            sx_Seek("C")
        ElseIf rbMapType.CheckedIndex = 1 Then
            sx_Seek("F")
        Else
            sx_GoTop()
        End If

        sfilt = 0
        While sx_Eof() = 0
            RobotNet.mType = sx_GetString("D_TYPE")
            Dim mClient = sx_GetString("D_CLIENT")
            RobotNet.mDesctCd = sx_GetString("D_DESCT_CD")
            Dim w_ok = True


            If rbMapType.CheckedIndex = 0 Then 'Cliente
                If RobotNet.mType <> "C" Then w_ok = False
            ElseIf rbMapType.CheckedIndex = 1 Then 'Suppliers
                If RobotNet.mType <> "F" Then w_ok = False
            ElseIf rbMapType.CheckedIndex = 2 Then 'Ambos
            End If

            If Trim(sDesde.Text) <> "" Then
                ' Comparison is on untrimmed strings, so with range "100" to "200" the code "1500"
                ' also passes because it sorts between them.
                If mClient < sDesde.Text Or mClient > sAte.Text Then w_ok = False
            End If

            If Trim(sFam.EditText) <> "" Then
                ' An empty family cell means no family filter; otherwise the trimmed discount code
                ' must match exactly.
                If Trim(RobotNet.mDesctCd) <> Trim(sFam.EditText) Then w_ok = False
            End If

            If w_ok = True Then
                sfilt = sfilt + 1
                RobotNet.mNivel = sx_GetString("D_NIVEL")
                RobotNet.mDesct1 = sx_GetDouble("D_DESCT")
                RobotNet.mDesct2 = sx_GetDouble("D_DESCT2")
                RobotNet.mDesct3 = sx_GetDouble("D_DESCT3")
                RobotNet.mDesct4 = sx_GetDouble("D_DESCT4")
                Dim mInicio = xx_GetDateString("D_INICIO")
                Dim mFim = xx_GetDateString("D_FIM")

                Dim mProd1 = sx_GetString("D_PROD1")
                Dim mPreco1 = sx_GetDouble("D_PRE1")
                Dim mProd2 = sx_GetString("D_PROD2")
                Dim mPreco2 = sx_GetDouble("D_PRE2")
                Dim mProd3 = sx_GetString("D_PROD3")
                Dim mPreco3 = sx_GetDouble("D_PRE3")
                Dim mProd4 = sx_GetString("D_PROD4")
                Dim mPreco4 = sx_GetDouble("D_PRE4")

                ' Name lookups fall back to an empty string when the seek leaves the area at end
                ' of file.
                sx_Select(tagC)
                sx_Seek(mClient)
                If sx_Eof() = 0 Then
                    nome = sx_GetString("C_NAME")
                Else
                    nome = ""
                End If
                sx_Select(rec)
                sx_Seek(RobotNet.mDesctCd)
                If sx_Eof() = 0 Then
                    fam = sx_GetString("F_NAME")
                Else
                    fam = ""
                End If

                Dim mComb

                sx_Select(g_tag)
                sx_AppendBlank()
                sx_PutString("TIPO", RobotNet.mType)
                sx_PutString("CLIENTE", mClient)
                sx_PutString("CLASSE", RobotNet.mDesctCd)
                sx_PutString("NIVEL", RobotNet.mNivel)
                sx_PutDouble("DESCT1", RobotNet.mDesct1)
                sx_PutDouble("DESCT2", RobotNet.mDesct2)
                sx_PutDouble("DESCT3", RobotNet.mDesct3)
                sx_PutDouble("DESCT4", RobotNet.mDesct4)
                ' Discounts are chained, each applied to what remains: 10 and 5 give 100-10=90,
                ' 90-4.5=85.5, so COMB=14.5. All four zero skips the math and stores 0.
                If RobotNet.mDesct1 = 0 And RobotNet.mDesct2 = 0 And RobotNet.mDesct3 = 0 And RobotNet.mDesct4 = 0 Then
                    mComb = 0
                Else
                    mComb = 100 - 100 * RobotNet.mDesct1 / 100
                    mComb = mComb - mComb * RobotNet.mDesct2 / 100
                    mComb = mComb - mComb * RobotNet.mDesct3 / 100
                    mComb = mComb - mComb * RobotNet.mDesct4 / 100
                    mComb = RobotNet.Round(100 - mComb, 1)
                End If
                sx_PutDouble("COMB", mComb)
                sx_PutDateString("INICIO", mInicio)
                sx_PutDateString("FIM", mFim)
                sx_PutString("PROD1", mProd1)
                sx_PutDouble("PRC1", mPreco1)
                sx_PutString("PROD2", mProd2)
                sx_PutDouble("PRC2", mPreco2)
                sx_PutString("PROD3", mProd3)
                sx_PutDouble("PRC3", mPreco3)
                sx_PutString("PROD4", mProd4)
                sx_PutDouble("PRC4", mPreco4)

                sx_PutString("NOME", nome)
                sx_PutString("FAM", fam)
            End If


            ' The lookups and the append changed the selected area, so the source table must be
            ' reselected before skipping.
            sx_Select(m_tag)
            sx_Skip(1)
        End While

        ' Closing every area, including the exclusive temp table, leaves it free for the report to
        ' open.
        sx_CloseAll()
    End Function


    Function set_prompts(ByVal mLang As String)
        ' Only "e" and "s" are handled; any other language keeps the designer texts.
        If mLang = "e" Then
            Me.Text = "RobotNet - Selection Criteria"
            UltraLabel1.Text = "Discounts Table"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            GroupBox1.Text = "Map Type"
            rbMapType.Items(0).DisplayText = "Client"
            rbMapType.Items(1).DisplayText = "Suppliers"
            rbMapType.Items(2).DisplayText = "All"
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Criterio de Seleccion"
            UltraLabel1.Text = "Table of Descuentos"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Client"
            GroupBox1.Text = "Tipo de Listado"
            rbMapType.Items(0).DisplayText = "Clients"
            rbMapType.Items(1).DisplayText = "Provedores"
            rbMapType.Items(2).DisplayText = "All"

        End If

    End Function


    Private Sub PCFMAP_DES_Descontos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way Cancel does.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
End Class
