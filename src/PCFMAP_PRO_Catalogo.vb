' Builds a product catalogue data file for printing. On load the form fills a family grid and six
' price-column pickers, and reads six column labels from the operator's record. On print, xCriaMDB
' creates an empty Jet database at w_file with a Products table. xExtraidados then fills that
' table with each product that has an existing photo file, restricted to the family prefix when
' one is typed, and sets mResult to "1" when it finishes. Only after that are the labels saved
' back, the report globals set and the temporary file deleted.
Imports System.IO
Imports System.Data.OleDb
Imports Apollo.ApolloAPI
Public Class PCFMAP_PRO_Catalogo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Path of the temporary database; set in btnPrint_Click before xCriaMDB and xExtraidados, both
    ''' of which need it.
    ''' </summary>
    Dim w_file As String

    Dim curImage As Image = Nothing
    Dim curFileName As String = Nothing
    Dim connectionString As String
    ''' <summary>
    ''' Prepares the form: family list, price-column choices with defaults, column labels from the
    ''' operator record, and the default title and description.
    ''' </summary>
    Private Sub PCFMAP_PRO_Catalogo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Families are read in PCFFAM1 order; grid column 0 holds the code that is later typed or
        ' picked into sFam.Text and used as a product-code prefix.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8

        Call sx_GoTop()

        ' i is the grid row index and must advance in step with AddRow so each record fills the
        ' row just added.
        Dim i = 0
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(i, 0) = sx_GetString("F_CODE")
            sFam.ItemText(i, 1) = sx_GetString("F_NAME")

            i = i + 1
            Call sx_Skip(1)
        End While

        sx_Close()

        ' Only entries 0 to 6 are filled; entry 0 is blank, and picking it makes xExtraidados
        ' write 0 into that price column.
        Dim x(8) As String
        x(0) = "       "
        x(1) = "Price 1"
        x(2) = "Price 2"
        x(3) = "Price 3"
        x(4) = "Price 4"
        x(5) = "Price 5"
        x(6) = "Price 6"

        sField1.Items.Clear()
        sField2.Items.Clear()
        sField3.Items.Clear()
        sField4.Items.Clear()
        sField5.Items.Clear()
        sField6.Items.Clear()

        For i = 0 To 6
            sField1.Items.Add(x(i))
            sField2.Items.Add(x(i))
            sField3.Items.Add(x(i))
            sField4.Items.Add(x(i))
            sField5.Items.Add(x(i))
            sField6.Items.Add(x(i))

        Next
        ' Default mapping is identity: report column N shows price N.
        sField1.Text = x(1)
        sField2.Text = x(2)
        sField3.Text = x(3)
        sField4.Text = x(4)
        sField5.Text = x(5)
        sField6.Text = x(6)

        ' The operator table is opened exclusively and reindexed before the seek; the key is mOper
        ' padded or cut to exactly four characters, e.g. "AB" becomes "AB  " and "ABCDE" becomes
        ' "ABCD".
        XUSE(fPCFOPE, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        Call sx_Reindex()
        Call sx_Seek(Mid(mOper & Space(4), 1, 4))

        ' If no operator record matches, the six label boxes are cleared instead of keeping old
        ' text.
        If sx_Found() <> 0 Then
            sCol1.Text = sx_GetString("O_LABEL1")
            sCol2.Text = sx_GetString("O_LABEL2")
            sCol3.Text = sx_GetString("O_LABEL3")
            sCol4.Text = sx_GetString("O_LABEL4")
            sCol5.Text = sx_GetString("O_LABEL5")
            sCol6.Text = sx_GetString("O_LABEL6")
            sx_Close()
        Else
            Call sx_Close()
            sCol1.Text = ""
            sCol2.Text = ""
            sCol3.Text = ""
            sCol4.Text = ""
            sCol5.Text = ""
            sCol6.Text = ""


        End If

        Label1.Text = "Esta opção permite imprimir um catálogo de produtos com imagens, textos descritivos e preços"
        sImagem.Checked = True

        sMapName.Text = "Catálogo de Produtos"
        UltraProgressBar1.Visible = False

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs the export, then persists the labels and checks the report. Both buttons stay disabled
    ''' while it works so the temporary file is not rebuilt or the form closed midway.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        btnPrint.Enabled = False
        btnReturn.Enabled = False


        w_file = mTempFolder & "T0000PR4.mdb"

        ' Order matters: the database and its Products table must exist before xExtraidados opens
        ' it at w_file.
        xCriaMDB(w_file)
        xExtraidados()

        ' Any result other than "1" means the extraction did not finish, so the print is abandoned
        ' here.
        If mResult <> "1" Then
            btnPrint.Enabled = True
            btnReturn.Enabled = False
            Exit Sub
        End If

        ' The label texts are copied into shared variables and then written to the operator record
        ' found by the same padded four-character key used on load, so the next load shows them
        ' again.
        mCol1 = sCol1.Text
        mCol2 = sCol2.Text
        mCol3 = sCol3.Text
        mCol4 = sCol4.Text
        mCol5 = sCol5.Text
        mCol6 = sCol6.Text
        XUSE(fPCFOPE, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        Call sx_Reindex()
        Call sx_Seek(Mid(mOper & Space(4), 1, 4))

        If sx_Found() <> 0 Then
            sx_PutString("O_LABEL1", mCol1)
            sx_PutString("O_LABEL2", mCol2)
            sx_PutString("O_LABEL3", mCol3)
            sx_PutString("O_LABEL4", mCol4)
            sx_PutString("O_LABEL5", mCol5)
            sx_PutString("O_LABEL6", mCol6)


            sx_Close()
        Else
            Call sx_Close()

        End If

        ' Report settings are passed through shared variables: report path, no subreport, no
        ' filter or sort, and the title from sMapName trimmed.
        mReport = mPath8 & "CR_PCFPRO4.rpt"
        mSubRep = ""


        mPrtFilter = ""
        mChangeSeq = False

        mSelectedSort = ""
        mRepName = Trim(sMapName.Text)

        Cursor = Cursors.Default


        ' A missing report file stops the print with both buttons enabled again, leaving the
        ' temporary database in place.
        If Not File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            btnReturn.Enabled = True
            Exit Sub
        End If

        ' After the form is disposed, finalizers are forced to run so no lingering handle keeps
        ' the temporary database open when it is deleted.
        Me.Dispose()

        MsgBox("Impressao")

        GC.Collect()
        GC.WaitForPendingFinalizers()

        If File.Exists(w_file) Then
            File.Delete(w_file)
        End If

    End Sub
    ''' <summary>
    ''' Recreates the temporary database from scratch; any existing file at mFich is deleted first,
    ''' so each print starts with an empty Products table. Returns True.
    ''' </summary>
    Public Function xCriaMDB(ByRef mFich As String)

        If File.Exists(mFich) = True Then
            File.Delete(mFich)
        End If

        Dim cat As New ADOX.Catalog
        Dim scn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mFich & ";Jet OLEDB:Engine Type=5"

        scn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mFich


        ' The creating connection is closed and finalizers forced so the new file is released
        ' before it is opened again below.
        cat.Create(scn)
        cat.ActiveConnection.close()
        GC.Collect()
        GC.WaitForPendingFinalizers()

        Dim curCn As Object = New ADODB.Connection
        Dim curCat As Object = New ADOX.Catalog
        Dim curTable As Object = New ADOX.Table
        Dim strConnectionString As Object = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mFich
        curCn.Open(strConnectionString)
        curCat.ActiveConnection = curCn
        curTable.Name = "Products"

        ' Schema: Codigo up to 16 characters, Name up to 50, Descr as long text, six double
        ' prices, and Foto as long binary for the image bytes.
        curTable.Columns.Append("Codigo", ADOX.DataTypeEnum.adWChar, 16)
        curTable.Columns.Append("Name", ADOX.DataTypeEnum.adWChar, 50)
        curTable.Columns.Append("Descr", ADOX.DataTypeEnum.adLongVarWChar)
        curTable.Columns.Append("Price1", ADOX.DataTypeEnum.adDouble)
        curTable.Columns.Append("Price2", ADOX.DataTypeEnum.adDouble)
        curTable.Columns.Append("Price3", ADOX.DataTypeEnum.adDouble)
        curTable.Columns.Append("Price4", ADOX.DataTypeEnum.adDouble)
        curTable.Columns.Append("Price5", ADOX.DataTypeEnum.adDouble)
        curTable.Columns.Append("Price6", ADOX.DataTypeEnum.adDouble)
        curTable.Columns.Append("Foto", ADOX.DataTypeEnum.adLongVarBinary)

        ' Codigo is the primary key, so each product code can appear only once in the table.
        curTable.Keys.Append("PrimaryKey", ADOX.KeyTypeEnum.adKeyPrimary, "Codigo")
        curCat.Tables.Append(curTable)
        curTable = Nothing
        curCat = Nothing

        curCn.Close()
        curCn = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Copies qualifying products into the temporary Products table and shows progress in phases.
    ''' It sets mResult to "1" on completion, which btnPrint_Click checks.
    ''' </summary>
    Public Function xExtraidados()


        'Declare a connection to this database to allow you to fill the Products table.
        Dim mssql As String = "SELECT * FROM Products"

        Dim curCn As New OleDbConnection

        Dim strConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & w_file
        curCn.ConnectionString = strConnectionString

        'Open the connection
        If curCn.State <> ConnectionState.Open Then curCn.Open()
        mResult = 0


        ' The product area is opened in PCFPRO1 order, and its handle is kept so the loop can
        ' reselect it on every pass.
        Dim w_sel = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Select(w_sel)

        Dim w_lenProduct
        ' With a family typed, the scan starts at the seek position for that code and w_lenProduct
        ' holds its length for the prefix test below; otherwise all products are scanned from the
        ' top.
        If Not (Trim(sFam.Text) = "") Then
            sx_Seek(Trim(sFam.Text))
            w_lenProduct = Len(Trim(sFam.Text))
        Else
            sx_GoTop()
        End If


        ' w_cnt counts products read, w_cntpro counts products exported, and wX is the phase
        ' number shown in lblFase.
        Dim w_cnt As Integer = 0
        Dim w_cntpro As Integer = 0
        Dim wX = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & wX
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        While sx_Eof() = 0
            Dim w_per As Integer

            sx_Select(w_sel)
            w_cnt = w_cnt + 1


            ' Every 50 records the bar moves one step: w_cnt 1500 gives value 30. At 12500 records
            ' w_per reaches the maximum of 250, so the count restarts at 50, the bar at 0, and the
            ' phase label goes from "Fase 1" to "Fase 2".
            If w_cnt Mod 50 = 0 Then
                w_per = w_cnt / 50
                If w_per >= UltraProgressBar1.Maximum Then
                    w_cnt = 50
                    w_per = 0
                    wX = wX + 1
                    lblFase.Text = "Fase " & wX
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = w_per

                UltraProgressBar1.Refresh()
            End If

            ' Only products whose photo path is non-blank and points to an existing file are
            ' exported; all others are skipped silently.
            Dim w_photo As String = sx_GetString("P_PHOTO")
            If Trim(w_photo) <> "" Then
                If File.Exists(Trim(w_photo)) Then
                    w_cntpro = w_cntpro + 1

                    mProduct = sx_GetString("P_PRODUCT")
                    Dim w_Prodname As String = sx_GetString("P_NAME")
                    w_photo = Trim(sx_GetString("P_PHOTO"))

                    Dim w_p1 As Double = sx_GetDouble("P_VEN1E")
                    Dim w_p2 As Double = sx_GetDouble("P_VEN2E")
                    Dim w_p3 As Double = sx_GetDouble("P_VEN3E")
                    Dim w_p4 As Double = sx_GetDouble("P_VEN4E")
                    Dim w_p5 As Double = sx_GetDouble("P_VEN5E")
                    Dim w_p6 As Double = sx_GetDouble("P_VEN6E")

                    ' The whole image file is read into a buffer sized to its length; an empty
                    ' file gives a zero-length array.
                    Dim fs As New FileStream(w_photo, FileMode.OpenOrCreate, FileAccess.Read)
                    Dim Fotobuffer(fs.Length - 1) As Byte
                    fs.Read(Fotobuffer, 0, Convert.ToInt32(fs.Length))
                    fs.Close()
                    'Fill a dataset from the database.
                    Dim curDa As New OleDb.OleDbDataAdapter(mssql, curCn)
                    Dim curCb As New OleDb.OleDbCommandBuilder(curDa)
                    Dim curDs As New DataSet("Products")
                    curDa.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    curDa.Fill(curDs, "Products")
                    ' XGetNotes loads the product's notes into mNotesText, which becomes the
                    ' description.
                    XGetNotes("P", mProduct)


                    Dim drNew As DataRow = curDs.Tables("Products").NewRow()
                    drNew("Codigo") = mProduct
                    drNew("Name") = w_Prodname
                    drNew("Descr") = mNotesText
                    ' Each report price column takes the price named in its picker, e.g. sField1
                    ' set to "Price 3" puts P_VEN3E into Price1; the blank entry or any other text
                    ' gives 0.
                    If sField1.Text = "Price 1" Then
                        drNew("Price1") = w_p1
                    ElseIf sField1.Text = "Price 2" Then
                        drNew("Price1") = w_p2
                    ElseIf sField1.Text = "Price 3" Then
                        drNew("Price1") = w_p3
                    ElseIf sField1.Text = "Price 4" Then
                        drNew("Price1") = w_p4
                    ElseIf sField1.Text = "Price 5" Then
                        drNew("Price1") = w_p5
                    ElseIf sField1.Text = "Price 6" Then
                        drNew("Price1") = w_p6
                    Else
                        drNew("Price1") = 0.0#
                    End If
                    If sField2.Text = "Price 1" Then
                        drNew("Price2") = w_p1
                    ElseIf sField2.Text = "Price 2" Then
                        drNew("Price2") = w_p2
                    ElseIf sField2.Text = "Price 3" Then
                        drNew("Price2") = w_p3
                    ElseIf sField2.Text = "Price 4" Then
                        drNew("Price2") = w_p4
                    ElseIf sField2.Text = "Price 5" Then
                        drNew("Price2") = w_p5
                    ElseIf sField2.Text = "Price 6" Then
                        drNew("Price2") = w_p6
                    Else
                        drNew("Price2") = 0.0#
                    End If
                    If sField3.Text = "Price 1" Then
                        drNew("Price3") = w_p1
                    ElseIf sField3.Text = "Price 2" Then
                        drNew("Price3") = w_p2
                    ElseIf sField3.Text = "Price 3" Then
                        drNew("Price3") = w_p3
                    ElseIf sField3.Text = "Price 4" Then
                        drNew("Price3") = w_p4
                    ElseIf sField3.Text = "Price 5" Then
                        drNew("Price3") = w_p5
                    ElseIf sField3.Text = "Price 6" Then
                        drNew("Price3") = w_p6
                    Else
                        drNew("Price3") = 0.0#
                    End If
                    If sField4.Text = "Price 1" Then
                        drNew("Price4") = w_p1
                    ElseIf sField4.Text = "Price 2" Then
                        drNew("Price4") = w_p2
                    ElseIf sField4.Text = "Price 3" Then
                        drNew("Price4") = w_p3
                    ElseIf sField4.Text = "Price 4" Then
                        drNew("Price4") = w_p4
                    ElseIf sField4.Text = "Price 5" Then
                        drNew("Price4") = w_p5
                    ElseIf sField4.Text = "Price 6" Then
                        drNew("Price4") = w_p6
                    Else
                        drNew("Price4") = 0.0#
                    End If
                    If sField5.Text = "Price 1" Then
                        drNew("Price5") = w_p1
                    ElseIf sField5.Text = "Price 2" Then
                        drNew("Price5") = w_p2
                    ElseIf sField5.Text = "Price 3" Then
                        drNew("Price5") = w_p3
                    ElseIf sField5.Text = "Price 4" Then
                        drNew("Price5") = w_p4
                    ElseIf sField5.Text = "Price 5" Then
                        drNew("Price5") = w_p5
                    ElseIf sField5.Text = "Price 6" Then
                        drNew("Price5") = w_p6
                    Else
                        drNew("Price5") = 0.0#
                    End If
                    If sField6.Text = "Price 1" Then
                        drNew("Price6") = w_p1
                    ElseIf sField6.Text = "Price 2" Then
                        drNew("Price6") = w_p2
                    ElseIf sField6.Text = "Price 3" Then
                        drNew("Price6") = w_p3
                    ElseIf sField6.Text = "Price 4" Then
                        drNew("Price6") = w_p4
                    ElseIf sField6.Text = "Price 5" Then
                        drNew("Price6") = w_p5
                    ElseIf sField6.Text = "Price 6" Then
                        drNew("Price6") = w_p6
                    Else
                        drNew("Price6") = 0.0#
                    End If

                    ' The photo bytes are stored in the row, so the printed catalogue does not
                    ' depend on the original image path.
                    drNew("Foto") = Fotobuffer
                    curDs.Tables("Products").Rows.Add(drNew)

                    'Commit the dataset
                    curDa.Update(curDs, "Products")

                    'Dispose the objects used to process the dataset.
                    curDa.Dispose()
                    curCb.Dispose()
                End If
            End If

            ' After moving on, a record whose code no longer starts with the family prefix ends
            ' the scan: for prefix "AB", "AB123" continues and "AC001" jumps past the last record
            ' so Eof becomes true. Only the run of matching codes from the seek position is
            ' exported.
            sx_Skip(1)

            If Trim(sFam.Text) <> "" Then
                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("P_PRODUCT"), 1, w_lenProduct) <> Trim(sFam.Text) Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If

            End If

        End While

        ' All work areas and the database connection are closed, and finalizers are forced, so the
        ' file is free for the report and for deletion.
        sx_CloseAll()
        curCn.Close()
        curCn.ResetState()
        curCn.Dispose()

        curCn = Nothing

        GC.Collect()
        GC.WaitForPendingFinalizers()

        ' The bar is filled and the number of exported products is reported before success is
        ' signalled.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        MsgBox("Seleccionou " & w_cntpro & " registos em " & mTempFolder)

        ' This value is the signal that btnPrint_Click requires before it goes on to print.
        mResult = "1"
        Return True
    End Function

End Class
