Imports System.Windows.Forms
Imports ElteVan

''' <summary>Clients and CRM (issue 15): the client list PCFCLI and the screens it opens, on a
''' database made by the first start, with clients added through PCFCLI_New.</summary>
<Collection("program")>
Public Class ClientTests

    Private Shared mFail As Exception

    ''' <summary>An answer for a screen of type T: runs act on it, keeps a failure for Click and
    ''' closes the screen if act left it open (Close, as Mono ends a dialog cleanly only then).</summary>
    Friend Shared Function Answer(Of T As Form)(ByVal act As Action(Of T)) As Func(Of Form, Boolean)
        Return Function(x)
                   If Not TypeOf x Is T Then Return False
                   Try
                       act(CType(x, T))
                   Catch ex As Exception
                       mFail = If(mFail, ex)
                   End Try
                   ' (Mono leaves a form disabled when a dialog it opened ends by Dispose; a disabled form does not close)
                   If Not x.IsDisposed Then x.Enabled = True : x.Close()
                   Return True
               End Function
    End Function

    ''' <summary>Calls a handler of the form (no form: a toolbar key of the program) with these answers, then raises a failure of an answer.</summary>
    Friend Shared Sub Click(ByVal target As Object, ByVal handler As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Click(target, handler, Nothing, answers)
    End Sub

    Friend Shared Sub Click(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs, ByVal ParamArray answers() As Func(Of Form, Boolean))
        mFail = Nothing
        Using New Ui(answers)
            If target Is Nothing Then xToolBar1Click(Nothing, handler, Nothing, Nothing) Else Ui.Raise(target, handler, e)
        End Using
        If mFail IsNot Nothing Then Throw New Exception("in a screen: " & mFail.ToString())
    End Sub

    Friend Shared Function Said(ByVal text As String) As Boolean
        Return Ui.Messages.Any(Function(m) m.Contains(text))
    End Function

    ''' <summary>First start, login, the client list open (not modal) with C001 and C002 added
    ''' through its "Add" menu.</summary>
    Private Shared Function Start() As PCFCLI
        LoggedIn()
        Dim l As New PCFCLI
        l.Show()
        AddClient(l, "C001", "ACME TRADING LTD", "London", "1 High Street", "John Smith")
        AddClient(l, "C002", "BETA SUPPLIES", "Leeds")
        ' the list does not refresh after an addition: open it again
        l.Dispose()
        l = New PCFCLI
        l.Show()
        Return l
    End Function

    ''' <summary>First start in a new run folder, logged in as the first operator.</summary>
    Friend Shared Sub LoggedIn()
        Dim f = FirstStart()
        Using New Ui()
            LogIn(f, Oper, Pass)
        End Using
        F180.Dispose() : F180 = Nothing : f.Dispose()
        mTab5 = "" : mOperType = ""
        ' the company logo the reports ask for (else the viewer asks for it while it loads)
        Using b As New Drawing.Bitmap(350, 150)
            b.Save(mPath1 & "Logo.jpg")
        End Using
    End Sub

    Private Shared Sub AddClient(ByVal l As PCFCLI, ByVal code As String, ByVal name As String, ByVal city As String, Optional ByVal addr As String = "", Optional ByVal contact As String = "")
        Click(l, "mxAdd_Click", Answer(Of PCFCLI_New)(Sub(n)
                                                          n.sCliCode.Text = code : n.sCliNm.Text = name : n.sCity.Text = city : n.sAddr1.Text = addr : n.sContact.Text = contact
                                                          Ui.Raise(n, "btnSave_Click")
                                                      End Sub))
    End Sub

    ''' <summary>Runs the list's action (mFunction) on the grid row of the client with this code,
    ''' as a menu item and a double-click on the row do.</summary>
    Private Shared Sub OnRow(ByVal l As PCFCLI, ByVal code As String, ByVal action As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Dim r = RowOf(l, code)
        Assert.True(r > 0, code & " not in the list")
        l.Grid2.Row = r
        mFunction = action : mGridActive = True
        Click(l, "Grid2_DoubleClick", answers)
    End Sub

    Private Shared Function RowOf(ByVal l As PCFCLI, ByVal code As String) As Integer
        Return RowOf(l.Grid2, code)
    End Function

    ''' <summary>The row of a client or supplier list whose code (column 3) is this one; 0 if none.</summary>
    Friend Shared Function RowOf(ByVal g As C1.Win.C1FlexGrid.C1FlexGrid, ByVal code As String) As Integer
        For r = 1 To g.Rows.Count - 1
            If Trim(CStr(g.GetData(r, 3))) = code Then Return r
        Next
        Return 0
    End Function

    Friend Shared Function Field(ByVal file As String, ByVal tag As String, ByVal key As String, ByVal name As String) As String
        XUSE(file, "SHARE")
        sx_SetOrder(sx_TagArea(tag))
        sx_Seek(key)
        Dim v = If(sx_Eof(), Nothing, Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    ''' <summary>Appends one record: pairs of field name and value (dates, numbers, text).</summary>
    Friend Shared Sub Rec(ByVal file As String, ByVal ParamArray kv() As Object)
        XUSE(file, "RW")
        sx_AppendBlank()
        For i = 0 To kv.Length - 1 Step 2
            If TypeOf kv(i + 1) Is Date Then
                sx_PutDateString(kv(i), kv(i + 1))
            ElseIf TypeOf kv(i + 1) Is String Then
                sx_PutString(kv(i), kv(i + 1))
            Else
                sx_PutDouble(kv(i), CDbl(kv(i + 1)))
            End If
        Next
        sx_Commit()
        sx_Close()
    End Sub

    ''' <summary>Every cell of a grid, "|" separated (the row count first).</summary>
    Friend Shared Function Cells(ByVal g As DataGridView) As String
        Dim s As New Text.StringBuilder(g.Rows.Count & "|")
        For Each r As DataGridViewRow In g.Rows
            For Each c As DataGridViewCell In r.Cells
                s.Append(Trim(c.FormattedValue & "")).Append("|")
            Next
        Next
        Return s.ToString()
    End Function

    ''' <summary>The documents of C001 as the invoicing, orders and quotations screens leave them:
    ''' invoice F0000001 (2 x 50.00 + VAT 23.00, 23.00 received) and delivery note G0000001 (3 x 40.00) with their lines,
    ''' the account entries of the invoice and of a receipt of 23.00, an order line of 10 (4
    ''' delivered) and a quotation of 5 at 45.00.</summary>
    Private Shared Sub Documents()
        Dim d = Today.AddDays(-2)
        Rec(fPCFPRO, "P_PRODUCT", "P1", "P_NAME", "CABLE", "P_VEN1E", 60.0, "P_EPMC", 30.0)
        Rec(fPCFFCT, "F_TYPE", "F", "F_NUMBER", "F0000001", "F_CLIENT", "C001", "F_NAME", "ACME TRADING LTD", "F_INV_DT", d, "F_STATUS", "B",
            "F_MOEDA", "GBP", "F_CAMBIO", 1.0, "F_TOTLIQ", 123.0, "F_IVA", 23.0, "F_RECVD", 23.0)
        Rec(fPCFFCT, "F_TYPE", "G", "F_NUMBER", "G0000001", "F_CLIENT", "C001", "F_NAME", "ACME TRADING LTD", "F_INV_DT", d, "F_STATUS", "A",
            "F_MOEDA", "GBP", "F_CAMBIO", 1.0, "F_TOTLIQ", 120.0)
        Rec(fPCFMOV, "A_TYPE", "2", "A_NUMBER", "F0000001", "A_LINHA", "001", "A_CLIENT", "C001", "A_PRODUCT", "P1", "A_DESC_1", "CABLE",
            "A_DATE", d, "A_DOC_TP", "F", "A_STATUS", "B", "A_MOEDA", "GBP", "A_CAMBIO", 1.0, "A_QUANT", 2.0, "A_UNIT", 50.0, "A_IVA", 23.0)
        Rec(fPCFMOV, "A_TYPE", "2", "A_NUMBER", "G0000001", "A_LINHA", "001", "A_CLIENT", "C001", "A_PRODUCT", "P1", "A_DESC_1", "CABLE",
            "A_DATE", d, "A_DOC_TP", "G", "A_STATUS", "A", "A_MOEDA", "GBP", "A_CAMBIO", 1.0, "A_QUANT", 3.0, "A_UNIT", 40.0, "A_IVA", 23.0)
        Rec(fPCFCUR, "C_CLIENT", "C001", "C_TYPE", "F", "C_DOCUM", "F0000001", "C_ENTRY_DT", d, "C_MODO", "GBP", "C_CAMBIO", 1.0, "C_VALUE", 123.0)
        Rec(fPCFCUR, "C_CLIENT", "C001", "C_TYPE", "R", "C_DOCUM", "R0000001", "C_ENTRY_DT", Today, "C_MODO", "GBP", "C_CAMBIO", 1.0, "C_VALUE", 23.0)
        Rec(fPCFICL, "I_NUMBER", "E0000001", "I_LINHA", "001", "I_CLIENT", "C001", "I_STATUS", "A", "I_PRODUCT", "P1", "I_DESC_1", "CABLE",
            "I_QUANT", 10.0, "I_DELIVERE", 4.0, "I_UNIT", 5.0, "I_DATE", d, "I_PREVISTA", Today.AddDays(8), "I_MOEDA", "GBP", "I_CAMBIO", 1.0)
        Rec(fPCFORC, "K_ORCAM", "Q0000001", "K_CLIENT", "C001", "K_NAME", "ACME TRADING LTD", "K_ORC_DT", d, "K_STATUS", "A", "K_MOEDA", "GBP", "K_CAMBIO", 1.0)
        Rec(fPCFITE, "I_ORCAM", "Q0000001", "I_LINHA", "001", "I_CLIENT", "C001", "I_PRODUCT", "P1", "I_DESC_1", "CABLE", "I_QUANT", 5.0,
            "I_UNIT", 45.0, "I_DATE", d, "I_MOEDA", "GBP", "I_CAMBIO", 1.0)
    End Sub

    <Fact>
    Public Sub ClientAccountInvoicesOrdersQuotationsTransactionsPricesInquiry()
        Dim l = Start()
        Documents()
        Dim seen As String = Nothing, bal As String = Nothing
        OnRow(l, "C001", "Account", Answer(Of PCFCLI_Current_Account)(Sub(c)
                                                                          seen = Cells(c.UltraGrid1)
                                                                          bal = c.sTotDeb.Text & "/" & c.sTotCred.Text & "/" & c.sSaldo.Text
                                                                      End Sub))
        Assert.StartsWith("2|", seen)
        Assert.Contains("F0000001", seen)
        Assert.Equal("123.00/23.00/100.00", bal)
        OnRow(l, "C001", "Invoices", Answer(Of PCFFCT_Invoices_de_Cliente)(Sub(c)
                                                                               seen = Cells(c.Grid1)
                                                                               c.Grid1.CurrentCell = c.Grid1.Rows(0).Cells(0)
                                                                               bal = Cells(c.Grid2)
                                                                           End Sub))
        Assert.Contains("F0000001", seen)
        Assert.Contains("CABLE", bal)
        OnRow(l, "C001", "Orders", Answer(Of PCFCLI_Encomendas)(Sub(c)
                                                                    seen = Cells(c.UltraGrid1)
                                                                    bal = c.sTotPend.Text
                                                                End Sub))
        Assert.StartsWith("1|E0000001", seen)
        Assert.Contains("|6|", seen)   ' still to deliver
        Assert.Contains("30.00", bal)  ' 6 x 5.00
        OnRow(l, "C001", "Orc", Answer(Of PCFCLI_Orçamentos)(Sub(c)
                                                                  seen = Cells(c.Grid1)
                                                                  c.Grid1.CurrentCell = c.Grid1.Rows(0).Cells(0)
                                                                  bal = Cells(c.Grid2)
                                                              End Sub))
        Assert.Contains("Q0000001", seen)
        Assert.Contains("45.00", bal)
        OnRow(l, "C001", "Trans", Answer(Of PCFCLI_Transacções)(Sub(c)
                                                                     seen = Cells(c.Grid1)
                                                                     bal = c.lTotal.Text
                                                                 End Sub))
        Assert.StartsWith("2|", seen)
        Assert.Contains("Lines: 2", bal)
        OnRow(l, "C001", "Consulta", Answer(Of PCFCLI_Inquiry)(Sub(c) seen = Cells(c.Grid1)))
        Assert.Contains("P1", seen)
        ' price analysis from the generic info of the client (its client box and Compute inside the
        ' screen): each delivery note line of P1, a second one added to the first; a cancelled line
        ' (status D) of P2, read first, is left out and the others still come
        Rec(fPCFMOV, "A_TYPE", "2", "A_NUMBER", "G0000002", "A_LINHA", "001", "A_CLIENT", "C001", "A_PRODUCT", "P1", "A_DESC_1", "CABLE",
            "A_DATE", Today, "A_DOC_TP", "G", "A_STATUS", "A", "A_MOEDA", "GBP", "A_CAMBIO", 1.0, "A_QUANT", 1.0, "A_UNIT", 42.0, "A_IVA", 23.0)
        Rec(fPCFMOV, "A_TYPE", "2", "A_NUMBER", "G0000003", "A_LINHA", "001", "A_CLIENT", "C001", "A_PRODUCT", "P2", "A_DESC_1", "SWITCH",
            "A_DATE", Today, "A_DOC_TP", "G", "A_STATUS", "D", "A_MOEDA", "GBP", "A_CAMBIO", 1.0, "A_QUANT", 1.0, "A_UNIT", 15.0, "A_IVA", 23.0)
        Dim onScreen As Boolean
        OnRow(l, "C001", "Generic", Answer(Of PCFCLI_Generic_Info)(Sub(g)
                                                                       Click(g, "btnPrecos_Click", Answer(Of PCFCLI_Análise_de_Preços)(Sub(p)
                                                                                                                                          onScreen = Inside(p, p.sCli2) AndAlso Inside(p, p.btnCalc)
                                                                                                                                          p.sCli2.SelectedIndex = 0 : p.sNumero.Text = "3"
                                                                                                                                          Ui.Raise(p, "btnCalc_Click")
                                                                                                                                          seen = Cells(p.Grid2)
                                                                                                                                      End Sub))
                                                                   End Sub))
        Assert.Contains("|G0000001|", seen)
        Assert.Contains("|G0000002|", seen)
        Assert.DoesNotContain("|G0000003|", seen)
        Assert.True(onScreen)
        ' Totals of the client last chosen in the list: C002's monthly sales (its 500.00 without VAT), not all clients'
        Rec(fPCFFCT, "F_TYPE", "F", "F_NUMBER", "F0000002", "F_CLIENT", "C002", "F_NAME", "BETA SUPPLIES", "F_INV_DT", Today.AddDays(-2), "F_STATUS", "B",
            "F_MOEDA", "GBP", "F_CAMBIO", 1.0, "F_TOTLIQ", 615.0, "F_IVA", 115.0)
        OnRow(l, "C002", "View", Answer(Of PCFCLI_Ficha)(Sub(c) Return))
        Dim all As Boolean = True, sales As Double
        Click(l, "Toolbar1_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(l.Toolbar1.Tools("Totais"), Nothing),
              Answer(Of PCFGRA_162_Totais_de_Sales)(Sub(g)
                                                        all = g.sTodos.Checked
                                                        sales = g.Chart1.Series("Sales").Points.Sum(Function(p) CDbl(p.YValues(0)))
                                                    End Sub))
        Assert.False(all)
        Assert.Equal(500.0, sales)
        l.Dispose()
    End Sub

    ''' <summary>Totals of one client count its cash sale ($) as the all-clients totals do: 100.00 without VAT.</summary>
    <Fact>
    Public Sub ClientSalesTotalsCountItsCashSales()
        Dim l = Start()
        Rec(fPCFFCT, "F_TYPE", "$", "F_NUMBER", "$0000001", "F_CLIENT", "C002", "F_NAME", "BETA SUPPLIES", "F_INV_DT", Today.AddDays(-2), "F_STATUS", "B",
            "F_MOEDA", "GBP", "F_CAMBIO", 1.0, "F_TOTLIQ", 123.0, "F_IVA", 23.0)
        OnRow(l, "C002", "View", Answer(Of PCFCLI_Ficha)(Sub(c) Return))
        Dim sales As Double
        Click(l, "Toolbar1_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(l.Toolbar1.Tools("Totais"), Nothing),
              Answer(Of PCFGRA_162_Totais_de_Sales)(Sub(g) sales = g.Chart1.Series("Sales").Points.Sum(Function(p) CDbl(p.YValues(0)))))
        Assert.Equal(100.0, sales)
        l.Dispose()
    End Sub

    ''' <summary>Price analysis with "Number of entries" as the screen opens it (empty): counted as none,
    ''' no exception and the screen usable again; with 10 it lists the delivery note line once.</summary>
    <Fact>
    Public Sub PriceAnalysisWithNumberOfEntriesEmpty()
        Dim l = Start()
        Documents()
        Dim usable As Boolean, seen As String = Nothing
        OnRow(l, "C001", "Generic", Answer(Of PCFCLI_Generic_Info)(Sub(g)
                                                                       Click(g, "btnPrecos_Click", Answer(Of PCFCLI_Análise_de_Preços)(Sub(p)
                                                                                                                                          p.sCli2.SelectedIndex = 0
                                                                                                                                          Ui.Raise(p, "btnCalc_Click")
                                                                                                                                          usable = p.btnCalc.Enabled AndAlso p.sNumero.Enabled
                                                                                                                                          p.sNumero.Text = "10"
                                                                                                                                          Ui.Raise(p, "btnCalc_Click")
                                                                                                                                          seen = Cells(p.Grid2)
                                                                                                                                      End Sub))
                                                                   End Sub))
        Assert.True(usable)
        Assert.Single(seen.Split("|"c), Function(x) x = "G0000001")
        l.Dispose()
    End Sub

    ''' <summary>The control lies wholly inside the client area of its screen (where a person sees it).</summary>
    Friend Shared Function Inside(ByVal f As Form, ByVal c As Control) As Boolean
        Return f.ClientRectangle.Contains(f.RectangleToClient(c.RectangleToScreen(c.ClientRectangle)))
    End Function

    ''' <summary>Answers the report viewer: keeps the rows it shows (exported as CSV) in Printed.</summary>
    Friend Shared Printed As New List(Of String)
    Friend Shared Function Report() As Func(Of Form, Boolean)
        Printed.Clear()
        Return Answer(Of CRPrint)(Sub(p)
                                      Dim csv = Path.Combine(Path.GetTempPath(), "cli-" & Guid.NewGuid().ToString("N") & ".csv")
                                      p.oRpt.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.CharacterSeparatedValues, csv)
                                      Printed.AddRange(File.ReadAllLines(csv))
                                  End Sub)
    End Function

    Friend Shared Function PrintedText() As String
        Return String.Join("~", Printed)
    End Function

    <Fact>
    Public Sub ClientLabelsAddressLabelListsContactsFinancialInstructions()
        Dim l = Start()
        Documents()
        ' mailing labels: clients with a first address line only (C002 has none)
        Click(l, "mxPrintlabels_Click", Answer(Of PCFCLI_Labels)(Sub(f) Click(f, "btnPrint_Click", Report())))
        Assert.Contains("1 High Street", PrintedText())
        Assert.DoesNotContain("BETA", PrintedText())
        ' address label of one client, two copies
        OnRow(l, "C002", "Address", Answer(Of PCFCLI_Address_Label)(Sub(f)
                                                                        f.sCopies.Text = "2"
                                                                        Click(f, "btnPrint_Click", Report())
                                                                    End Sub))
        Assert.Equal(2, Printed.Where(Function(x) x.Contains("BETA SUPPLIES")).Count())
        ' list of clients in name order
        Click(l, "mxPrintLista_Click", Answer(Of PCFCLI_Imprime)(Sub(f)
                                                                     f.rbName.Checked = True
                                                                     Click(f, "btnPrint_Click", Report())
                                                                 End Sub))
        Dim t = PrintedText()
        Assert.True(t.IndexOf("ACME") >= 0 AndAlso t.IndexOf("ACME") < t.IndexOf("BETA"), t)
        ' contacts
        Click(l, "mxPrintContacts_Click", Answer(Of PCFMAP_CLI_Imprime_Contacts)(Sub(f) Click(f, "btnPrint_Click", Report())))
        Assert.Contains("John Smith", PrintedText())
        ' financial control: the balance of C001 is 100.00 (invoice 123.00 less the receipt)
        Click(l, "mxPrintFinanceiro_Click", Answer(Of PCFMAP_CLI_Print_Financeiro)(Sub(f) Click(f, "btnPrint_Click", Report())))
        Assert.Contains(",100,", Printed.First(Function(x) x.Contains("C001")))
        Assert.Contains(",250,", Printed.First(Function(x) x.Contains("C001")))   ' risk: balance, delivery note, order
        ' client card print
        OnRow(l, "C001", "Print", Report())
        Assert.Contains("ACME TRADING LTD", PrintedText())
        ' instructions: saved in the client's notes of type I and printed one line each
        OnRow(l, "C001", "Ficha", Answer(Of PCF282_Print_Cli_Instructions)(Sub(f)
                                                                               f.sNotes.Text = "Deliver before noon" & vbCrLf & "Call on arrival"
                                                                               Click(f, "btnPrint_Click", Report())
                                                                           End Sub))
        Assert.Contains("Call on arrival", PrintedText())
        xGetNotes("I", "C001")
        Assert.Contains("Deliver before noon", mNotesText)
        l.Dispose()
    End Sub

    <Fact>
    Public Sub CrmActivitiesCampaignsPrintAndStatistics()
        Dim l = Start()
        Rec(fPCFVEN, "A_CODE", "V1", "A_NAME", "ANN SELLER")
        ' C001 is V1's client (the campaign below picks the clients of its salesperson)
        OnRow(l, "C001", "View", Answer(Of PCFCLI_Ficha)(Sub(c)
                                                             c.sVend.EditText = "V1" : c.sCountry.Text = "United Kingdom"
                                                             Ui.Raise(c, "btnSave_Click")
                                                         End Sub))
        Dim refused As Boolean, rows As String = Nothing, camps As String = Nothing, stats As String = Nothing, statsV1 As String = Nothing
        Dim onRibbon As Boolean, ribbonCamps As String = Nothing
        Click(Nothing, "CRM", Answer(Of PCFCLI_CRM_Lista_Activities)(
            Sub(c)
                ' a phone call: the client is required
                Click(c, "miTelefonema_Click", Answer(Of PCFCLI_CRM_Activity_Tipo1)(Sub(a)
                                                                                         a.sAssunto.Text = "Price list"
                                                                                         Ui.Raise(a, "btnSave_Click")
                                                                                         refused = Said("Client must be entered")
                                                                                         a.sClient.Text = "C001 - ACME TRADING LTD"
                                                                                         Ui.Raise(a, "btnSave_Click")
                                                                                     End Sub))
                rows = Cells(c.Grid1)
                ' a campaign of visits to V1's clients
                Click(c, "miCampaigns_Click", Answer(Of PCFCLI_CRM_Lista_Campaigns)(
                    Sub(lc)
                        Click(lc, "btnNew_Click", Answer(Of PCFCLI_CRM_Add_Campaign)(Sub(ac)
                                                                                         ac.sCampName.Text = "Spring visits" : ac.sVend.EditText = "V1"
                                                                                         ac.sTypeAct.EditText = "VIS"
                                                                                         Ui.Raise(ac, "btnExtract_Click")
                                                                                         Ui.Raise(ac, "btnGera_Click")
                                                                                     End Sub))
                        camps = Cells(lc.Grid1)
                    End Sub))
                ' the ribbon's Campaigns tool, on the ribbon itself, opens the same list
                Dim tool = Ui.All(c).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(t) t.Text = "Campaigns")
                onRibbon = tool.Placement = ToolStripItemPlacement.Main
                Using New Ui(Answer(Of PCFCLI_CRM_Lista_Campaigns)(Sub(lc) ribbonCamps = Cells(lc.Grid1)))
                    tool.PerformClick()
                End Using
                ' print the activities
                Click(c, "miPrintList_Click", Answer(Of PCFCLI_CRM_Imprime_Activities)(Sub(p) Click(p, "btnPrint_Click", Report())))
                ' statistics: one open activity (the call), one pending (the campaign visit); V1 chosen
                ' from its list: the campaign visit is his
                Click(c, "miEstatiticas_Click", Answer(Of PCFCLI_CRM_Stats)(Sub(s)
                                                                                 Dim v = CType(s.GetType().GetField("aValores", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(s), Integer())
                                                                                 stats = String.Join(",", v)
                                                                                 s.sVend.EditText = s.sVend.ItemText(0, 0)
                                                                                 Ui.Raise(s, "btnCalc_Click")
                                                                                 statsV1 = String.Join(",", v)
                                                                             End Sub))
            End Sub))
        Assert.True(refused)
        Assert.Contains("|C001|", rows)
        Assert.Contains("|TEL|", rows)
        Assert.Contains("Price list", rows)
        Assert.StartsWith("1|CA-00001|Spring visits|", camps)
        Assert.Contains("|1.00|", camps)   ' one client
        Assert.True(onRibbon)
        Assert.Equal(camps, ribbonCamps)
        Assert.Equal("VIS", Field(fPCFMKT, "PCFMKT1", "ACT00002", "K_TYPE_ACT"))   ' numbered on from the call ACT00001
        XUSE(fPCFCNF, "SHARE") : sx_GoTop()
        Dim lastAct = sx_GetString("R_ACTIVNUM") : sx_Close()
        Assert.Equal("ACT00002", lastAct)   ' kept as the last number given, so the next one is ACT00003
        Assert.True(PrintedText().Contains("Price list"), PrintedText())
        Assert.Contains("Spring visits", PrintedText())
        Assert.StartsWith("1,1,", stats)
        Assert.StartsWith("0,1,", statsV1)
        l.Dispose()
    End Sub

    <Fact>
    Public Sub ClientListNewClientFindCardAddressesNotesGenericInfo()
        Dim l = Start()
        ' a blank name is refused
        Dim refused As Boolean
        Click(l, "mxAdd_Click", Answer(Of PCFCLI_New)(Sub(n)
                                                          n.sCliCode.Text = "C003"
                                                          Ui.Raise(n, "btnSave_Click")
                                                          refused = Said("Client name must be entered")
                                                      End Sub))
        Assert.True(refused)
        Assert.Null(Field(fPCFCLI, "PCFCLI1", "C003", "C_NAME"))
        Assert.Equal("ACME TRADING LTD", Field(fPCFCLI, "PCFCLI1", "C001", "C_NAME"))
        ' the list shows both in code order; find by name puts BETA first
        Assert.Equal(1, RowOf(l, "C001"))
        Assert.Equal(2, RowOf(l, "C002"))
        Click(l, "mxFindName_Click", Answer(Of PCFCLI_Pesquisa)(Sub(p)
                                                                     p.sText.Text = "BETA" : Ui.Raise(p, "btnOk_Click")
                                                                 End Sub))
        Assert.Equal(1, RowOf(l, "C002"))
        ' text in the name
        Click(l, "mxDescobre_Click", Answer(Of PCFCLI_Descobre)(Sub(p)
                                                                     p.sText.Text = "trading" : Ui.Raise(p, "btnOk_Click")
                                                                 End Sub))
        Assert.Equal(1, RowOf(l, "C001"))
        Assert.Equal(0, RowOf(l, "C002"))
        Ui.Raise(l, "btnLimpa_Click")
        ' the card: a blank country is refused, then modified and saved
        Dim seen As String = Nothing, msg1 As String = Nothing
        OnRow(l, "C001", "View", Answer(Of PCFCLI_Ficha)(Sub(c)
                                                             seen = c.sCliNm.Text
                                                             c.sContact.Text = "Mary Jones"
                                                             Ui.Raise(c, "btnSave_Click")
                                                             msg1 = mMsg
                                                             c.sCountry.Text = "United Kingdom" : c.sNotes.Text = "Pays by cheque"
                                                             Ui.Raise(c, "btnSave_Click")
                                                         End Sub))
        Assert.Equal("ACME TRADING LTD", seen)
        Assert.Equal("Country must be entered" & vbCrLf, msg1)
        Assert.Equal("Client Card updated", mMsg)
        Assert.Equal("Mary Jones", Field(fPCFCLI, "PCFCLI1", "C001", "C_CONTACT"))
        Assert.Equal("United Kingdom", Field(fPCFCLI, "PCFCLI1", "C001", "C_COUNTRY"))
        ' addresses: a local code is required
        Dim rows As Integer
        OnRow(l, "C001", "Local", Answer(Of PCFCLI_Addresses)(Sub(a)
                                                                  a.sLocNm.Text = "Warehouse"
                                                                  Ui.Raise(a, "btnSave_Click")
                                                                  refused = Said("Local code must be entered")
                                                                  a.sLocal.Text = "01" : a.sCity.Text = "Dover"
                                                                  Ui.Raise(a, "btnSave_Click")
                                                                  rows = a.Grid1.Rows.Count
                                                              End Sub))
        Assert.True(refused)
        Assert.Equal(1, rows)
        Assert.Equal("Dover", Field(fPCFALT, "PCFALT1", "C001", "A_CITY"))
        ' notes: the card's notes, changed
        OnRow(l, "C001", "Remarks", Answer(Of PCFCLI_Notes)(Sub(n)
                                                                seen = Trim(n.sNotes.Text)
                                                                n.sNotes.Text = "Pays by transfer"
                                                                Ui.Raise(n, "btnSave_Click")
                                                            End Sub))
        Assert.Equal("Pays by cheque", seen)
        xGetNotes("C", "C001")
        Assert.Equal("Pays by transfer", Trim(mNotesText))
        ' generic info of the client
        OnRow(l, "C002", "Generic", Answer(Of PCFCLI_Generic_Info)(Sub(g) seen = String.Join("|", Ui.All(g).Select(Function(c) c.Text))))
        Assert.Contains("BETA SUPPLIES", seen)
        l.Dispose()
    End Sub

    ''' <summary>Search by Name leaves one client on the page: each column of the list shows its
    ''' caption over the client's field, wide enough for both (issue 25).</summary>
    <Fact>
    Public Sub ClientListFoundByNameShowsItsOneRowUnderTheCaptions()
        Dim l = Start()
        Click(l, "mxFindName_Click", Answer(Of PCFCLI_Pesquisa)(Sub(p)
                                                                     p.sText.Text = "BETA" : Ui.Raise(p, "btnOk_Click")
                                                                 End Sub))
        Dim g = l.Grid2, seen As New List(Of String)
        Assert.Equal(2, g.Rows.Count)
        For c = 1 To g.Cols.Count - 1
            If Not g.Columns(c).Visible Then Continue For
            Dim caption = g.Cols(c).Caption, text = Trim(CStr(g.GetData(1, c)))
            seen.Add(caption & "=" & text)
            Dim need = Math.Max(TextRenderer.MeasureText(caption, g.Font).Width, TextRenderer.MeasureText(text, g.Font).Width)
            Assert.True(g.Cols(c).Width >= need, caption & ": " & g.Cols(c).Width & " < " & need)
        Next
        Assert.Equal("St=A|Name=BETA SUPPLIES|Code=C002|Phone=|Tax No=|Tp=|Class=|Group=|Contact=|Region=|Credit Limit=0.00|Int. Limit=0.00|Sales=", String.Join("|", seen))
        l.Dispose()
    End Sub
End Class
