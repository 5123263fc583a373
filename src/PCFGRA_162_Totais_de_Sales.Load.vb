' Shows a client's sales totals as a chart, either for one client at a time or for all clients,
' and can copy that chart to the clipboard. On load it fills the client-code list, builds three
' tables (monthly, quarterly and yearly totals), sets the years, then calculates and draws.
' Navigation reuses the shared record number RobotNet.mPointerP2. Each step opens the client
' table, moves to that record in PCFCLI2 order, and stores the new record number. Then it reloads
' the client, recalculates and redraws. Each database routine opens the client table with XUSE and
' closes it before returning.
Imports System.Drawing.Imaging
Imports System.IO
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Shared
Imports Apollo.ApolloAPI
Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form

    Private Sub Teste4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim BoolCli As Object
        mMask = "c"
        sCliCode.Items.Clear()
        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        ' sx_Eof stays 0 while a record is current, so every client in PCFCLI1 order adds one
        ' code; the table is closed afterwards because later routines reopen it themselves.
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        ' This runs only once, since a second call would add columns whose names already exist,
        ' which DataTable rejects.
        xDefineTables()
        ' The years are set before the first draw and the map type before the first
        ' calculation (with no type checked xCalcInvoices would sum the profit).
        mAnoA = Date.Today.Year.ToString
        mAnoB = Date.Today.Year - 1.ToString
        mAnoC = Date.Today.Year - 2.ToString
        xInitializeGraph()
        sMapType.CheckedIndex = 0

        ' In "All" mode nothing is calculated here and the flag is reset to empty, so it does not
        ' carry over to the next opening of the form.
        If RobotNet.mFunction = "All" Then
            btnNext.Enabled = False
            btnPrev.Enabled = False
            RobotNet.mFunction = ""
        Else
            ' If the box was checked, this fires sTodos_CheckedChanged first. The client is then
            ' read from the record at RobotNet.mPointerP2, which must already point at a client.
            sTodos.Checked = False
            xLoadClientData(BoolCli)
            xCalcInvoices()
        End If
        xShowGraph()

        If RobotNet.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' With opRent "S" the map type stays fixed at the index checked above.
        If RobotNet.opRent = "S" Then
            sMapType.Enabled = False
        End If

    End Sub

    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        ' Disabling the button first stops a second click while the form is being disposed.
        btnRetorna.Enabled = False
        MyBase.Dispose()
    End Sub

    Private Sub sTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTodos.CheckedChanged
        Dim BoolCli As Object
        ' Checking hides the client controls and blanks the code to eight spaces. Unchecking
        ' reloads the client at the saved pointer but does not recalculate or redraw. Both paths
        ' clear sProject.
        If sTodos.Checked = True Then

            btnNext.Enabled = False
            btnPrev.Enabled = False
            RobotNet.mFunction = "All"
            sCliCode.Text = Space(8)
            sCliCode.Refresh()
            sCliCode.Visible = False
            lCli.Visible = False
            CliControl.Visible = False
        Else
            btnNext.Enabled = True
            btnPrev.Enabled = True
            RobotNet.mFunction = "Cli"
            xLoadClientData(BoolCli)
            sCliCode.Visible = True
            lCli.Visible = True
            CliControl.Visible = True
        End If
        sProject.Checked = False
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim BoolCli As Object
        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        ' The table moves to the saved record and then one step back in PCFCLI2 order. If it was
        ' on the first client, Bof becomes nonzero and the pointer keeps its old value.
        sx_Go(RobotNet.mPointerP2)
        sx_Skip(-1)

        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Beginning of File", 64)
            Exit Sub
        End If
        ' The record number is kept before closing, so xLoadClientData can return to it after
        ' reopening the table.
        RobotNet.mPointerP2 = sx_RecNo()
        sx_Close()
        xLoadClientData(BoolCli)
        xCalcInvoices()
        xShowGraph()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim BoolCli As Object

        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        sx_Go(RobotNet.mPointerP2)
        ' This mirrors btnPrev_Click, one step forward. On the last client Eof becomes nonzero and
        ' nothing is reloaded.
        sx_Skip(1)

        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("End of File", 64)
            Exit Sub
        End If

        RobotNet.mPointerP2 = sx_RecNo()
        sx_Close()
        xLoadClientData(BoolCli)
        xCalcInvoices()
        xShowGraph()
    End Sub


    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The chart is written as a BMP into memory, and a Bitmap built from that stream is placed
        ' on the clipboard.
        Dim ImgStream As New MemoryStream
        Chart1.SaveAsImage(ImgStream, ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(ImgStream))
    End Sub
    ''' <summary>
    ''' Each table starts with a String year label, followed by Double columns: 12 months, 4
    ''' quarters, or a single total.
    ''' </summary>
    Function xDefineTables()

        Dim DataColumn1 As New DataColumn("AnoT1", Type.GetType("System.String"))
        Dim DataColumn2 As New DataColumn("Jan", Type.GetType("System.Double"))
        Dim DataColumn3 As New DataColumn("Feb", Type.GetType("System.Double"))
        Dim DataColumn4 As New DataColumn("Mar", Type.GetType("System.Double"))
        Dim DataColumn5 As New DataColumn("Apr", Type.GetType("System.Double"))
        Dim DataColumn6 As New DataColumn("May", Type.GetType("System.Double"))
        Dim DataColumn7 As New DataColumn("Jun", Type.GetType("System.Double"))
        Dim DataColumn8 As New DataColumn("Jul", Type.GetType("System.Double"))
        Dim DataColumn9 As New DataColumn("Aug", Type.GetType("System.Double"))
        Dim DataColumn10 As New DataColumn("Sep", Type.GetType("System.Double"))
        Dim DataColumn11 As New DataColumn("Oct", Type.GetType("System.Double"))
        Dim DataColumn12 As New DataColumn("Nov", Type.GetType("System.Double"))
        Dim DataColumn13 As New DataColumn("Dec", Type.GetType("System.Double"))

        Dim DataColumn14 As New DataColumn("AnoT2", Type.GetType("System.String"))
        Dim DataColumn15 As New DataColumn("Qt1", Type.GetType("System.Double"))
        Dim DataColumn16 As New DataColumn("Qt2", Type.GetType("System.Double"))
        Dim DataColumn17 As New DataColumn("Qt3", Type.GetType("System.Double"))
        Dim DataColumn18 As New DataColumn("Qt4", Type.GetType("System.Double"))

        Dim DataColumn19 As New DataColumn("AnoT3", Type.GetType("System.String"))
        Dim DataColumn20 As New DataColumn("Tot", Type.GetType("System.Double"))


        DataTable1.Columns.Add(DataColumn1)
        DataTable1.Columns.Add(DataColumn2)
        DataTable1.Columns.Add(DataColumn3)
        DataTable1.Columns.Add(DataColumn4)
        DataTable1.Columns.Add(DataColumn5)
        DataTable1.Columns.Add(DataColumn6)
        DataTable1.Columns.Add(DataColumn7)
        DataTable1.Columns.Add(DataColumn8)
        DataTable1.Columns.Add(DataColumn9)
        DataTable1.Columns.Add(DataColumn10)
        DataTable1.Columns.Add(DataColumn11)
        DataTable1.Columns.Add(DataColumn12)
        DataTable1.Columns.Add(DataColumn13)

        DataTable2.Columns.Add(DataColumn14)
        DataTable2.Columns.Add(DataColumn15)
        DataTable2.Columns.Add(DataColumn16)
        DataTable2.Columns.Add(DataColumn17)
        DataTable2.Columns.Add(DataColumn18)

        DataTable3.Columns.Add(DataColumn19)
        DataTable3.Columns.Add(DataColumn20)

    End Function

    ''' <summary>
    ''' Reads the client at RobotNet.mPointerP2 by record number, keeps its code in mCliCode and its
    ''' name in RobotNet.mCliName. It then forces "Cli" mode and shows the code in the list.
    ''' </summary>
    Function xLoadClientData(ByVal mPointer2) As Object

        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_Go(RobotNet.mPointerP2)

        mCliCode = sx_GetString("C_CLIENT")
        RobotNet.mCliName = sx_GetString("C_NAME")

        sx_Close()

        RobotNet.mFunction = "Cli"
        sCliCode.Text = mCliCode
    End Function


End Class
