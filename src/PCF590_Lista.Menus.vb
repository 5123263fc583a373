' Runs the receivables list form's menu and actions. Action buttons set mFunction and arm the
' grid. xDecideWhatToDo then reads the chosen row's record number from the grid's last column,
' finds the client and opens the matching dialog. Filter nodes refill a temporary DBF named by
' w_file through xExtraiDados and then call Show_Data. xCriaFich must build that file and its
' index tags before xExtraiDados empties and fills it. The grid can also be saved as an Excel
' workbook in the user's documents folder.
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

#Region " XDecideWhatToDo "

    ''' <summary>
    ''' Does nothing unless an action button has set mGridActive and the current row is below the
    ''' fixed header rows. The action comes from mFunction, and the row's data comes from w_file.
    ''' </summary>
    Private Function xDecideWhatToDo()

        If Not mGridActive Or Grid1.Row < Grid1.Rows.Fixed Then
            Exit Function
        End If

        ' The grid's last column holds the record number in w_file. sx_Go below uses that number
        ' to position on the row's source record.
        mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
        ' Turns off the heavy focus and highlight that the button handlers switched on, so the
        ' grid stops showing selection mode while the action runs.
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Grid1.ShowCursor = False

        Dim xChanged = False
        ' Opens w_file shared, and the following sx_ calls act on that area. sx_Close releases it
        ' before the client file is opened in the branches below.
        Dim xInMemFile = XUSE(w_file, "SHARE")

        sx_Go(mPointer1)

        mCliCode = sx_GetString("Client")
        mCliName = sx_GetString("Name")

        sx_Close()

        ' Seeks the client code in fPCFCLI by tag PCFCLI1. If the client is found, its record
        ' number is kept in mPointerP2. If it is not found, the function exits without the
        ' message.
        If mFunction = "CLet" Then

            Dim xInMemFile2 = XUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(mCliCode)
            ' An sx_Eof of 0 means the seek landed on a matching key. The file is closed in both
            ' outcomes before anything else runs.
            If sx_Eof = 0 Then ' Is found 
                mPointerP2 = sx_RecNo()
                sx_Close()
            Else ' Not Found 
                sx_Close()
                Exit Function
            End If
            MsgBox("View Promisory Notes account not implemented yet")

        ElseIf mFunction = "View" Then

            Dim nxPCF590_View_Item As New PCF591_View_Item
            nxPCF590_View_Item.ShowDialog()
            ' xChanged makes the grid refresh through Show_Data once the dialog closes.
            xChanged = True

        ElseIf mFunction = "Status" Then

            ' Does the same client lookup as the CLet branch, so mPointerP2 is set before the
            ' account dialog is shown.
            Dim xInMemFile2 = XUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(mCliCode)
            If sx_Eof = 0 Then ' Is found 
                mPointerP2 = sx_RecNo()
                sx_Close()
            Else ' Not Found 
                sx_Close()
                Exit Function
            End If

            Dim nxPCFCLI_Current_Account As New PCFCLI_Current_Account
            nxPCFCLI_Current_Account.ShowDialog()
            xChanged = True

        ElseIf mFunction = "Recon" Then

            ' Unlike the other branches, this one rebuilds the temporary file from scratch. It
            ' resets the filter to All and the sequence to 1, then calls Show_Data itself instead
            ' of setting xChanged.
            mPointer1 = 0
            Dim nxPCF510_Cobrança As New CALVALIX510_Cobrança
            nxPCF510_Cobrança.ShowDialog()

            Grid1.BackColor = System.Drawing.Color.LightCyan
            mCRFilter = "All"
            xCriaFich()
            xExtraiDados()

            mPointer = 0
            mSeq = 1
            Show_Data()

        ElseIf mFunction = "PedePag" Then

            Dim nxPCF593_Pede_Pagamento As New PCF593_Pede_Pagamento
            nxPCF593_Pede_Pagamento.ShowDialog()

        Else

            MsgBox("Error: " & mFunction & " not defined", MsgBoxStyle.Critical)

        End If

        ' Only View and Status set xChanged. PedePag shows its dialog without a refresh.
        If xChanged Then Show_Data()

    End Function

#End Region

#Region " PCF590_Closing "

    ''' <summary>
    ''' Exit_Query runs whenever the form closes, whatever the reason for closing.
    ''' </summary>
    Private Sub PCF590_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Exit_Query()
    End Sub

#End Region

#Region " xModi "

    Function xSetTooltips()

    End Function

#End Region

#Region " Extract FCT Data "

    ''' <summary>
    ''' Deletes the old index and data files, then creates a 14-field FoxPro-format table with
    ''' sx_CreateNew. It reopens the table exclusively to add three index tags in the CDX, then
    ''' closes it. xNumberOfFields must match the number of sx_CreateField calls.
    ''' </summary>
    Function xCriaFich()

        Dim xFileX = w_file + ".CDX"
        ' File.Delete does not throw when the file is missing, so a first run with no CDX still
        ' works.
        System.IO.File.Delete(xFileX)

        Dim xFile = w_file + ".DBF"
        If System.IO.File.Exists(xFile) Then
            System.IO.File.Delete(w_file & ".DBF")
        End If

        Dim xNumberOfFields = 14
        Dim xFileAlreadyExist = sx_CreateNew(xFile, "Tmp", SDEFOX, xNumberOfFields)

        sx_CreateField("CLIENT", "C", 8, 0)
        sx_CreateField("NAME", "C", 40, 0)
        sx_CreateField("TYPE", "C", 1, 0)
        sx_CreateField("NUMBER", "C", 8, 0)
        sx_CreateField("DATE", "D", 8, 0)
        sx_CreateField("PER", "N", 4, 0)
        sx_CreateField("SCHED", "D", 8, 0)
        sx_CreateField("SALESM", "C", 4, 0)
        ' VALUE and RECVD are numeric fields 12 characters wide with 2 decimals. RATE is 5 wide
        ' with 3 decimals.
        sx_CreateField("VALUE", "N", 12, 2)
        sx_CreateField("CURRENCY", "C", 3, 0)
        sx_CreateField("RATE", "N", 5, 3)
        sx_CreateField("RECVD", "N", 12, 2)
        sx_CreateField("REC_NUM", "C", 17, 0)
        sx_CreateField("RECVD_DT", "D", 8, 0)

        sx_CreateExec()
        sx_Close()

        ' Open in Exclusive mode 
        Dim xOpenResult = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' CDX 
        Dim xAddToStructure = sx_IndexTag(xFileX, "TmpCdx1", "DTOS(DATE)", 0, 0, "")
        ' DTOS turns a date into sortable digits, so the first tag orders rows by date. The third
        ' tag orders rows by client, and by date within each client.
        Dim xAddToStructure1 = sx_IndexTag(xFileX, "TmpCdx2", "NUMBER", 0, 0, "")
        Dim xAddToStructure2 = sx_IndexTag(xFileX, "TmpCdx3", "CLIENT+DTOS(DATE)", 0, 0, "")

        sx_Close()

        ' End of file creation 
        If System.IO.File.Exists(xFile) = False Then
            ' Only checks that the DBF exists. Errors from the index tags are not checked.
            MsgBox("Error: Temporary file creation failed! Email Example Software.")
        End If

    End Function

    ''' <summary>
    ''' Opens fPCFFCT read-write in tag PCFFCTA order and empties the temporary table with sx_Zap.
    ''' It then makes three passes for types F, C and D. Each pass seeks the key B plus the type and
    ''' copies records while status and type still match. This only works if the tag keeps records
    ''' with the same status and type next to each other.
    ''' </summary>
    Function xExtraiDados()

        Dim xFileDBF = w_file + ".DBF"

        Dim xRecCount As Integer = 0
        Dim xStep = 50

        Dim xInMemFile As Short = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCTA"))
        Dim xOpenResult = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Zap()

        ' sx_Use made the temporary table current, so the source must be selected again before
        ' sx_Seek.
        sx_Select(xInMemFile)

        Dim xType = "F"

        For xLix = 1 To 3

            sx_Seek("B" & xType)
            ' Stops at the first record whose status or type differs, or at end of file.
            Do While (sx_GetString("F_STATUS") = "B") And (sx_GetString("F_TYPE") = xType) And Not sx_Eof()
                Dim xClient = sx_GetString("F_CLIENT")
                Dim xName = sx_GetString("F_NAME")
                mType = sx_GetString("F_TYPE")
                mNumber = sx_GetString("F_NUMBER")
                Dim xInvDate = xx_GetDateString("F_INV_DT")
                Dim xDaysPP = sx_GetDouble("F_DAYS_PP")
                ' Century and date format are set before F_PREV_DT is read, because its string is
                ' later parsed with CDate.
                sx_SetCentury(True)
                sx_SetDateFormat(2)
                Dim xPrevDate = xx_GetDateString("F_PREV_DT")
                ' A blank scheduled date is computed as the invoice date plus F_DAYS_PP days and
                ' written back to the source record under a lock. For example, 30 days per period
                ' gives a date 30 days after the invoice.
                If Trim(Mid(xPrevDate, 1, 2)) = "" Then
                    Dim nxPrevDate = DateAdd(DateInterval.Day, sx_GetDouble("F_DAYS_PP"), xx_GetDateString("F_INV_DT"))
                    sx_Rlock(sx_RecNo())
                    sx_PutDateString("F_PREV_DT", nxPrevDate)
                    sx_Commit()
                    xPrevDate = xx_GetDateString("F_PREV_DT")
                End If
                Dim yPrevDate = CDate(xPrevDate)
                mVend = sx_GetString("F_VEND")
                Dim xTotlIq = sx_GetDouble("F_TOTLIQ")
                mMoeda = sx_GetString("F_MOEDA")
                mCambio = sx_GetDouble("F_CAMBIO")
                Dim xRecvd = sx_GetDouble("F_RECVD")
                Dim xRecvdDt = xx_GetDateString("F_RECVD_DT")
                Dim xRecNu = sx_GetString("F_RECNUM")
                ' Amounts of type C are stored negated, so 150.00 becomes -150.00 in VALUE.
                If mType = "C" Then xTotlIq *= -1
                Dim xOK = "n"
                ' Venc keeps rows whose scheduled date is before today; for example, a schedule
                ' one day ago gives a DateDiff of 1. NVenc keeps rows dated today or later. Any
                ' other filter value is reset to All.
                If mCRFilter = "All" Then ' No filter
                    xOK = "s"
                ElseIf mCRFilter = "Venc" Then ' Only due
                    If DateDiff(DateInterval.Day, yPrevDate, Today) > 0 Then xOK = "s"
                ElseIf mCRFilter = "NVenc" Then ' Not due yet
                    If DateDiff(DateInterval.Day, yPrevDate, Today) <= 0 Then xOK = "s"
                Else
                    mCRFilter = "All"
                    xOK = "s"
                End If

                If xOK = "s" Then

                    ' Appends to the temporary table, then selects the source again. Without that,
                    ' the following sx_Skip would move through the temporary table instead.
                    sx_Select(xOpenResult)
                    sx_AppendBlank()
                    sx_PutString("CLIENT", xClient)
                    sx_PutString("NAME", xName)
                    sx_PutString("TYPE", mType)
                    sx_PutString("NUMBER", mNumber)
                    sx_PutDateString("DATE", xInvDate)
                    sx_PutDouble("PER", xDaysPP)
                    sx_PutDateString("SCHED", xPrevDate)
                    sx_PutString("SALESM", mVend)
                    sx_PutDouble("VALUE", xTotlIq)
                    sx_PutString("CURRENCY", mMoeda)
                    sx_PutDouble("RATE", mCambio)
                    sx_PutDouble("RECVD", xRecvd)
                    sx_PutString("REC_NUM", xRecNu)
                    sx_PutDateString("RECVD_DT", xRecvdDt)
                    sx_Commit()

                    sx_Select(xInMemFile)

                End If

                ' Advance record point 
                sx_Skip(1)

                ' Update record count 
                xRecCount += 1

                ' Get result
                If (xRecCount Mod xStep) = 0 Then
                    ' Counts batches of 50 records; for example, record 100 gives 2.
                    Dim xPerc As Integer = (xRecCount / xStep)
                End If

            Loop

            ' Moves the type through F, C and D, one type for each of the three passes.
            If xType = "F" Then
                xType = "C"
            ElseIf xType = "C" Then
                xType = "D"
            End If

        Next

        ' Closes every open area, both the source and the temporary table.
        sx_CloseAll()

    End Function

#End Region

#Region " Menu "

    ''' <summary>
    ''' Stores the opened group's name and resets that group's filter to All. It also sets
    ''' m_next_prg to the program code paired with the group. Unknown group names change only
    ''' mGrupo, mPointer and mLast.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand


        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "590"

        If mGrupo = "Invoicing" Then : mInvFilter = "All" : m_next_prg = "PCF180"
        ElseIf mGrupo = "Client Orders" Then : mEncFilter = "All" : m_next_prg = "PCFL80"
        ElseIf mGrupo = "Quotations" Then : mOrcFilter = "All" : m_next_prg = "PCFK80"
        ElseIf mGrupo = "Received" Then : mRecFilter = "All" : m_next_prg = "PCF580"
        ElseIf mGrupo = "Receivables" Then : mCRFilter = "All" : m_next_prg = "PCF590"
        ElseIf mGrupo = "Purchases" Then : mForFilter = "All" : m_next_prg = "PCF280"
        ElseIf mGrupo = "Supplier Orders" Then : mForFilter = "All" : m_next_prg = "PCFF80"
        ElseIf mGrupo = "Payments" Then : mForFilter = "All" : m_next_prg = "PCF780"
        ElseIf mGrupo = "Payables" Then : mForFilter = "All" : m_next_prg = "PCF770"
        End If

    End Sub

    ''' <summary>
    ''' Refills the temporary table only when the chosen filter differs from the current one, and
    ''' gives each filter its own grid color. It calls xExtraiDados without xCriaFich, so the table
    ''' must already exist.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim pA = oNode.Text
        mPointer = 0

        If pA = "All" And mCRFilter <> "All" Then

            Grid1.BackColor = System.Drawing.Color.LightCyan
            mCRFilter = "All"
            xExtraiDados()
            Show_Data()

        ElseIf pA = "Past Due" And mCRFilter <> "Venc" Then

            Grid1.BackColor = System.Drawing.Color.Lavender
            mCRFilter = "Venc"
            xExtraiDados()
            Show_Data()

        ElseIf pA = "Not Due Yet" And mCRFilter <> "NVenc" Then

            Grid1.BackColor = System.Drawing.Color.Moccasin
            mCRFilter = "NVenc"
            xExtraiDados()
            Show_Data()

        End If

    End Sub

    ''' <summary>
    ''' Like the other action buttons, this only arms the grid. The chosen action runs later in
    ''' xDecideWhatToDo.
    ''' </summary>
    Private Sub miPedePag_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "PedePag"
        mGridActive = True
    End Sub

    Private Sub miRecProv_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nxPCF530_Recibo_Provisório As New PCF530_Recibo_Provisório
        nxPCF530_Recibo_Provisório.ShowDialog()
    End Sub

    Private Sub cbPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPayment.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Recon"
        mGridActive = True
    End Sub

    Private Sub cbDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDetails.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub cbAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAccount.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Status"
        mGridActive = True
    End Sub

    Private Sub cbExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbExcel.Click
        xExport()
    End Sub

#Region " xExport "

    ''' <summary>
    ''' Deletes any earlier export and saves the grid, with its fixed header cells, to an .xls file
    ''' in the documents folder. If the user agrees, it opens that file in a visible Excel instance.
    ''' Any runtime error jumps to xErro.
    ''' </summary>
    Function xExport()

        On Error GoTo xErro

        Dim xPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        Dim xFileName = "Accounts Receivals"
        Dim xFullFileName = xPath + "\" + xFileName + ".xls"
        MsgBox("Will create Excel file " & xFileName & ".xls in folder " + xPath, MsgBoxStyle.Information, mSystemName)

        If System.IO.File.Exists(xFullFileName) Then
            System.IO.File.Delete(xFullFileName)
        End If

        Grid1.SaveExcel(xFullFileName, xFileName, FileFlags.IncludeFixedCells)

        If MsgBox("Created spreadsheet. Open Excel?", MsgBoxStyle.YesNo, "RobotNet") <> MsgBoxResult.Yes Then
            Exit Function
        End If

        ' Starts Excel through Office interop and opens the saved workbook in a visible window.
        Dim app As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet
        app.Visible = True
        ws = app.Workbooks.Open(xFullFileName).Worksheets(1)

        Exit Function

xErro:
        MsgBox("Error: Openning Excel spreadsheet.", MsgBoxStyle.Critical)

    End Function

#End Region

    ''' <summary>
    ''' cbSeqCli sets mSeq to 1, cbSeqInv to 2 and cbSeqDate to 3. Each also resets mPointer to 0
    ''' before calling Show_Data.
    ''' </summary>
    Private Sub cbSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSeqCli.Click
        mSeq = 1
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub cbTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTotals.Click
        Dim nxPCFTOT_Contas_a_Receber As New PCFTOT_Contas_a_Receber
        nxPCFTOT_Contas_a_Receber.ShowDialog()
    End Sub

    Private Sub cbSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSeqDate.Click
        mSeq = 3
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub cbSeqInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSeqInv.Click
        mSeq = 2
        mPointer = 0
        Show_Data()
    End Sub

#End Region

End Class
