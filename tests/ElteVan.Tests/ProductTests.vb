Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan
Imports CrystalDecisions.Shared

''' <summary>Products (issue 17): PCFPRO_Lista and the screens it opens, bar codes, bills of
''' materials (PCFR90..PCFR93, PCFR55) and the product reports.</summary>
<Collection("program")>
Public Class ProductTests

    ''' <summary>A new database, logged in; the logo the report viewer copies.</summary>
    Private Shared Sub NewDatabase()
        Dim f = FirstStart()
        Using New Ui() : LogIn(f, Oper, Pass) : End Using
        ' F180 is disposed only when set, then cleared.
        If F180 IsNot Nothing Then F180.Dispose() : F180 = Nothing
        f.Dispose()
        ' A 35 x 15 bitmap is saved as Logo.jpg under mPath1.
        Using b As New Drawing.Bitmap(35, 15) : b.Save(mPath1 & "Logo.jpg", Drawing.Imaging.ImageFormat.Jpeg) : End Using
    End Sub

    ''' <summary>A product through PCFPRO_Novo, as the list's "New Product" opens it.</summary>
    Private Shared Sub NewProduct(code As String, name As String, price As String, cost As String, Optional min As String = "0")
        Dim f As New PCFPRO_Novo
        f.Show()
        ' min goes into sStkMin and defaults to "0". The minimum-stocks test passes "5" for
        ' A0000001.
        f.sProduct.Text = code : f.sName.Text = name : f.sVen1E.Text = price : f.sCusto.Text = cost : f.sStkMin.Text = min
        Using New Ui() : Ui.Raise(f, "btnSave_Click") : End Using
        f.Dispose()
    End Sub

    ''' <summary>A client, the header of invoice 00000001 (record 1, stock moved) and its lines
    ''' through PCF122, the invoice's item screen: pairs of product and quantity.</summary>
    Private Shared Sub Invoice(ParamArray lines() As String)
        ' Put appends the client and the header directly. In a fresh database the header is record
        ' 1, which is why mPointer1 is set to 1.
        Put(fPCFCLI, "C_CLIENT", "00000001", "C_NAME", "ALPHA LTD", "C_SIN", "500000000", "C_PLAFOND", 100000.0)
        Put(fPCFFCT, "F_TYPE", "F", "F_NUMBER", "00000001", "F_CLIENT", "00000001", "F_NAME", "ALPHA LTD", "F_INV_DT", Today,
            "F_STATUS", "A", "F_MOEDA", "GBP", "F_CAMBIO", 1.0, "F_STOCK_TP", "S")
        mPointer1 = 1
        ' Arguments come in pairs of product and quantity. An odd count makes lines(k + 1) throw
        ' IndexOutOfRangeException on the last pair.
        For k As Integer = 0 To lines.Length - 1 Step 2
            Dim f As New PCF122
            f.Show()
            f.sProduct.Text = lines(k) : f.sQuant.Text = lines(k + 1)
            GetType(PCF122).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f,
                New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
            ' The quantity is typed again after the product's key event, so the saved quantity is
            ' the pair's own whatever the lookup leaves in the box.
            f.sQuant.Text = lines(k + 1)
            Using New Ui() : Ui.Raise(f, "btnSave_Click") : End Using
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' v alternates field name and value, and each call appends one blank record. A Date goes
    ''' through sx_PutDateString, a String through sx_PutString, and anything else through CDbl and
    ''' sx_PutDouble. For example, "C_PLAFOND", 100000.0 is stored as a number and "F_STATUS", "A"
    ''' as text.
    ''' </summary>
    Private Shared Sub Put(ByVal file As String, ParamArray v() As Object)
        XUSE(file, "RW")
        sx_AppendBlank()
        For i As Integer = 0 To v.Length - 1 Step 2
            If TypeOf v(i + 1) Is Date Then
                sx_PutDateString(v(i), v(i + 1))
            ElseIf TypeOf v(i + 1) Is String Then
                sx_PutString(v(i), v(i + 1))
            Else
                sx_PutDouble(v(i), CDbl(v(i + 1)))
            End If
        Next
        sx_Commit()
        sx_Close()
    End Sub

    Private Shared Function Field(ByVal file As String, ByVal rec As Integer, ByVal name As String) As Object
        XUSE(file, "SHARE")
        sx_Go(rec)
        Dim v As Object = If(name.StartsWith("#"), CObj(sx_GetDouble(name.Substring(1))), Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    ''' <summary>
    ''' sx_RecCount is taken with the file open and returned after it is closed. The tests use it to
    ''' count bills and products.
    ''' </summary>
    Private Shared Function Count(ByVal file As String) As Integer
        XUSE(file, "SHARE")
        Dim n = sx_RecCount()
        sx_Close()
        Return n
    End Function

    ''' <summary>The rows of a grid (C1FlexGrid stand-in), cells from column 1 joined by "|".</summary>
    Private Shared Function Lines(g As Object) As List(Of String)
        Dim r As New List(Of String)
        ' g is an Object, so these calls are late-bound. A grid whose DataSource is a DataTable is
        ' read from the table, with each row's ItemArray trimmed and DBNull turned into "".
        If TypeOf g.DataSource Is Data.DataTable Then   ' an UltraGrid: the rows of its table
            For Each row As Data.DataRow In DirectCast(g.DataSource, Data.DataTable).Rows
                r.Add(String.Join("|", row.ItemArray.Select(Function(c) Trim(CStr(If(IsDBNull(c), "", c))))))
            Next
            Return r
        End If
        ' Otherwise row 0 and column 0 are skipped and a null cell becomes "". The bar-code grid's
        ' one row reads "5601234567890|A0000001|PART A|||1".
        For i As Integer = 1 To g.Rows.Count - 1
            Dim c As New List(Of String)
            For j As Integer = 1 To g.Cols.Count - 1
                c.Add(Trim(CStr(If(g.GetData(i, j), ""))))
            Next
            r.Add(String.Join("|", c))
        Next
        Return r
    End Function

    ''' <summary>Answers the screen of type T: runs act on it, keeps the rows of its grid, closes it.</summary>
    Private Shared Function Grab(Of T As Form)(out As List(Of String), Optional grid As String = "Grid1", Optional act As Action(Of T) = Nothing) As Func(Of Form, Boolean)
        ' Forms that are not a T get False. A T gets act, then the rows of the grid property named
        ' by grid, whether public or not, and is then disposed. If act already disposed it, no
        ' rows are taken.
        Return Function(f)
                   If TypeOf f IsNot T Then Return False
                   Try
                       If act IsNot Nothing Then act(DirectCast(f, T))
                       If Not f.IsDisposed Then out.AddRange(Lines(f.GetType().GetProperty(grid, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(f)))
                   Catch ex As Exception
                       ' A failure becomes an "ERROR" line in out, so an assertion on out shows
                       ' the exception text.
                       out.Add("ERROR " & ex.ToString())
                   End Try
                   If Not f.IsDisposed Then f.Dispose()
                   Return True
               End Function
    End Function

    ''' <summary>Arms a function of the list with its menu item and double-clicks the product's row.</summary>
    Private Shared Function Open(l As PCFPRO_Lista, item As String, code As String, answer As Func(Of Form, Boolean)) As Boolean
        ' The row whose column 1 equals code is selected. When several match, the last one wins;
        ' when none match, the row is left as it was.
        For r As Integer = 1 To l.Grid2.Rows.Count - 1
            If Trim(l.Grid2.GetData(r, 1)) = code Then l.Grid2.Row = r
        Next
        Ui.Raise(l, item)
        ' Only the double-click runs under answer, after the menu item's handler has run.
        Using New Ui(answer) : Ui.Raise(l, "Grid2_DoubleClick") : End Using
        Return True
    End Function

    ''' <summary>The report the code opens, as the viewer lists it (CSV lines).</summary>
    Private Shared Function Report(act As Action) As List(Of String)
        ' Any CRPrint is exported as CSV to a uniquely named temp file, its lines are gathered
        ' into out, and the viewer is closed. Other forms get False.
        Dim out As New List(Of String)
        Using New Ui(Function(x As Form)
                         If TypeOf x IsNot CRPrint Then Return False
                         Dim csv = Path.Combine(Path.GetTempPath(), "rep-" & Guid.NewGuid().ToString("N") & ".csv")
                         DirectCast(x, CRPrint).oRpt.ExportToDisk(ExportFormatType.CharacterSeparatedValues, csv)
                         out.AddRange(File.ReadAllLines(csv))
                         x.Close()
                         Return True
                     End Function)
            act()
        End Using
        Return out
    End Function

    <Fact>
    Public Sub NewProductIsListedFoundOpenedAndSavedFromItsCard()
        NewDatabase()
        NewProduct("A0000001", "WIDGET", "50", "20")
        NewProduct("B0000001", "GADGET", "30", "10")
        ' Two refusals follow: a code already in use, and a code of the wrong length. Only the two
        ' earlier products remain.
        NewProduct("A0000001", "OTHER", "1", "1")    ' code in use: refused
        NewProduct("A01", "SHORT", "1", "1")         ' not mProdlen characters: refused
        Assert.Equal(2, Count(fPCFPRO))
        ' P_EPMC starts at the cost typed in, 20.
        Assert.Equal(20.0, CDbl(Field(fPCFPRO, 1, "#P_EPMC")))
        For Each fam In {({"A", "WIDGETS"}), ({"B", "GADGETS"})}
            Dim t As New PCFTAB_Familias
            t.Show() : t.sCode.Text = fam(0) : t.sName.Text = fam(1)
            ' btnSave_Click is declared on PCFTAB_Base, so it is taken from there and invoked on
            ' the family screen.
            Using New Ui() : GetType(PCFTAB_Base).GetMethod("btnSave_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {t, EventArgs.Empty}) : End Using
            t.Dispose()
        Next
        Dim l As New PCFPRO_Lista
        l.Show()
        ' Column 1 of each grid row holds the code, and blank rows are dropped.
        Assert.Equal({"A0000001", "B0000001"}, Lines(l.Grid2).Select(Function(x) x.Split("|"c)(0)).Where(Function(x) x <> "").ToArray())
        ' find by name: the list starts at the product found
        mFindInd = "Nom"
        ' The search screen gets "GAD" and its Find button, which positions the list on GADGET.
        Using New Ui(Function(f)
                         If TypeOf f IsNot PCFPRO_Pesquisa Then Return False
                         DirectCast(f, PCFPRO_Pesquisa).sKey.Text = "GAD"
                         Ui.Raise(f, "btnFind_Click")
                         Return True
                     End Function)
            Ui.Raise(l, "xiFindName_Click")
        End Using
        Assert.StartsWith("B0000001|GADGET", Lines(l.Grid2)(0))
        ' the card: a new name and a second price saved; its supplier list opened twice holds the supplier once
        Put(fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "ALPHA PARTS")
        Dim card As New List(Of String)
        Dim suppliers = ""
        Using New Ui()
            ' The card of B0000001 is opened through the list's View item.
            Open(l, "xiView_Click", "B0000001", Function(f)
                                                   If TypeOf f IsNot PCFPRO_Ficha_Produto Then Return False
                                                   Dim c = DirectCast(f, PCFPRO_Ficha_Produto)
                                                   card.Add(Trim(c.sProduct.Text) & " " & c.sIvaTp.Checked)
                                                   ' The supplier drop-down is opened twice, yet its
                                                   ' items hold the one supplier F001 only once.
                                                   Ui.Raise(c, "sForn_DropDown") : Ui.Raise(c, "sForn_DropDown")
                                                   suppliers = String.Join(";", Enumerable.Range(0, c.sForn.Items.Count).Select(Function(i) Trim(c.sForn.ItemText(i, 0)) & " " & Trim(c.sForn.ItemText(i, 1))))
                                                   ' A new name and a second price of 28 are typed and
                                                   ' saved from the card.
                                                   c.sName.Text = "GADGET XL" : c.sVen2E.Text = "28"
                                                   Ui.Raise(c, "btnSave_Click")
                                                   c.Dispose()
                                                   Return True
                                               End Function)
        End Using
        ' VAT not included on the price ("+", as a new product has it): shown and saved so
        Assert.Equal("B0000001 False", card.Single())
        Assert.Equal("F001 ALPHA PARTS", suppliers)
        Assert.Equal("GADGET XL", Field(fPCFPRO, 2, "P_NAME"))
        Assert.Equal(28.0, CDbl(Field(fPCFPRO, 2, "#P_VEN2E")))
        Assert.Equal("+", Field(fPCFPRO, 2, "P_IVA_TP"))
        ' Filter, Family: the products whose code starts with the family's, from the first one
        ' (the list stood at B0000001 after the search)
        For Each fam In {({"A", "A0000001"}), ({"B", "B0000001"})}
            ' The family item is picked by its display text, which begins with the family code and
            ' a space.
            l.sGen.SelectedIndex = Enumerable.Range(0, l.sGen.Items.Count).First(Function(i) l.sGen.Items(i).DisplayText.StartsWith(fam(0) & " "))
            Ui.Raise(l, "sGen_SelectionChangeCommitted")
            Assert.Equal({fam(1)}, Lines(l.Grid2).Select(Function(x) x.Split("|"c)(0)).Where(Function(x) x <> "").ToArray())
        Next
        l.Dispose()
    End Sub

    ''' <summary>The card of a product with initial stock opens, and takes a new initial stock typed in
    ''' the cleared box: an empty box counts as none, the initial value is stock times unit cost.</summary>
    <Fact>
    Public Sub CardTakesANewInitialStockAndOpensWithIt()
        NewDatabase()
        NewProduct("A0000001", "WIDGET", "50", "20")
        Dim l As New PCFPRO_Lista
        l.Show()
        Dim seen As New List(Of String)
        ' card wraps an action into a callback for PCFPRO_Ficha_Produto. An exception in the
        ' action becomes an "ERROR" entry in seen, and the card is disposed either way.
        Dim card = Function(act As Action(Of PCFPRO_Ficha_Produto)) Function(f As Form)
                                                                        If TypeOf f IsNot PCFPRO_Ficha_Produto Then Return False
                                                                        Try
                                                                            act(DirectCast(f, PCFPRO_Ficha_Produto))
                                                                        Catch ex As Exception
                                                                            seen.Add("ERROR " & ex.ToString())
                                                                        End Try
                                                                        f.Dispose()
                                                                        Return True
                                                                    End Function
        Open(l, "xiView_Click", "A0000001", card(Sub(c)
                                                      ' With the box emptied, the stock value shows "0",
                                                      ' the first entry of seen.
                                                      c.sStkIni.Text = ""
                                                      seen.Add(c.sStkVal.Text)
                                                      c.sStkIni.Text = "10" : c.sPMCInit.Text = "3"
                                                      Ui.Raise(c, "btnSave_Click")
                                                  End Sub))
        Assert.Equal(10.0, CDbl(Field(fPCFPRO, 1, "#P_STK_INI")))
        ' 10 units at unit cost 3 give 30.
        Assert.Equal(30.0, CDbl(Field(fPCFPRO, 1, "#P_STK_VAL")))
        Open(l, "xiView_Click", "A0000001", card(Sub(c) seen.Add(c.sStkIni.Text & "|" & c.sPMCInit.Text & "|" & c.sStkVal.Text & "|" & c.sStkAct.Text)))
        ' Reopened, the card shows initial stock 10, unit cost 3, value 30 and current stock 10.
        Assert.Equal({"0", "10|3|30|10"}, seen.ToArray())
        l.Dispose()
    End Sub

    <Fact>
    Public Sub ProductScreensShowItsStockSalesAndCodes()
        NewDatabase()
        NewProduct("A0000001", "WIDGET", "50", "20")
        ' Two invoice lines, of 3 and 2, take the stock from 0 to -5.
        Invoice("A0000001", "3", "A0000001", "2")
        Assert.Equal(-5.0, CDbl(Field(fPCFPRO, 1, "#P_STK_QUA")))
        Dim l As New PCFPRO_Lista
        l.Show()
        Dim wh As New List(Of String), tr As New List(Of String), last As New List(Of String), cap As New List(Of String), codes As New List(Of String)
        Open(l, "xiArm_Click", "A0000001", Grab(Of PCFPRO_Armazens)(wh))
        ' The warehouse screen's total row carries 0 initial, -5 moved and -5 current.
        Assert.Contains(wh, Function(x) x.StartsWith("|Product total|0|-5|-5"))
        Open(l, "xiUltimos_Click", "A0000001", Grab(Of PCFPRO_Ultimos_Preços)(last))
        Assert.Equal(2, last.Count)
        ' last(0) holds the second invoice line, 2 at 50.
        Assert.Contains("|00000001|ALPHA LTD|2|50", last(0))
        Open(l, "xiCapacities_Click", "A0000001", Grab(Of PCFPRO_Capacities)(cap))
        Assert.StartsWith("Total||0|5|-5", cap.Last())
        ' the current (first) transaction fills the detail pane
        Dim pane As String = Nothing
        ' The transactions come from UltraGrid1's DataTable. The pane is captured as document
        ' number and quantity while the screen is open.
        Open(l, "xiTrans_Click", "A0000001", Grab(Of PCFPRO_Transacções)(tr, "UltraGrid1", Sub(t) pane = Trim(t.sNumber.Text) & "|" & t.sQuant.Text))
        Assert.Equal(2, tr.Where(Function(x) x.Contains("00000001")).Count())
        ' Column 8 of the first transaction matches the quantity shown in the pane.
        Assert.Equal("00000001|" & tr(0).Split("|"c)(8), pane)
        ' the last code of each family and the next free one
        Using New Ui(Grab(Of PCFPRO_Last)(codes)) : Ui.Raise(l, "xiLast_Click") : End Using
        ' For all products, the last code A0000001 is followed by the next free code, A0000002.
        Assert.StartsWith("*|All products|1|A0000001|A0000002", codes.Last())
        ' recalculation: the product's stock summed again, the year's sales by month
        Dim rc As New List(Of String)
        Using New Ui(Grab(Of PCFPRO_Recalc)(rc, act:=Sub(f) Ui.Raise(f, "btnRecalc_Click"))) : Ui.Raise(l, "xiRecalc_Click") : End Using
        ' The recalculation totals 5 units sold for 5 x 50 = 250.
        Assert.StartsWith("Total|5|250", rc.Last())
        l.Dispose()
    End Sub

    ''' <summary>A bill of materials on PCFR92 through the list's Add: product, then lines of product and quantity.</summary>
    Private Shared Function NewBill(code As String, ParamArray lines() As String) As Func(Of Form, Boolean)
        Return Function(f)
                   ' A PCFR93_Activity_Mod is also a PCFR92_Activity_New, so it is excluded
                   ' explicitly. Otherwise the modify screen would be filled as a new bill.
                   If TypeOf f IsNot PCFR92_Activity_New OrElse TypeOf f Is PCFR93_Activity_Mod Then Return False
                   Dim b = DirectCast(f, PCFR92_Activity_New)
                   b.sEstruct.Text = code
                   For k As Integer = 0 To lines.Length - 1 Step 2
                       b.sLinProd.Text = lines(k) : b.sLinQty.Text = lines(k + 1)
                       Ui.Raise(b, "btnAddLine_Click")
                   Next
                   Ui.Raise(b, "btnSave_Click")
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub BillsOfMaterialsAreMadeChangedCopiedAndExplodedAtTheRulesPrices()
        NewDatabase()
        NewProduct("K0000001", "KIT", "100", "40")
        NewProduct("K0000002", "DOUBLE KIT", "200", "80")
        NewProduct("A0000001", "PART A", "10", "4")
        NewProduct("B0000001", "PART B", "5", "2")
        Dim l As New PCFR90_Lista_Activities
        l.Show()
        ' a line of the bill itself is refused; sale 2 x 10 + 3 x 5, cost 2 x 4 + 3 x 2
        Using New Ui(NewBill("K0000001", "A0000001", "2", "K0000001", "1", "B0000001", "3")) : Ui.Raise(l, "miAdd_Click") : End Using
        Assert.Equal(1, Count(fPCFEDP))
        Assert.Equal({35.0, 14.0}, {CDbl(Field(fPCFEDP, 1, "#E_TABELA")), CDbl(Field(fPCFEDP, 1, "#E_CUSTO"))})
        Assert.Equal(2, Count(fPCFEDI))
        Assert.Contains(Lines(l.Grid4), Function(x) x.Contains("K0000001"))
        ' modify: the first line (part A) removed
        Ui.Raise(l, "miModify_Click")
        l.Grid4.Row = 1
        Using New Ui(Function(f)
                         If TypeOf f IsNot PCFR93_Activity_Mod Then Return False
                         Dim b = DirectCast(f, PCFR93_Activity_Mod)
                         b.Grid1.Row = 1
                         ' the handlers are PCFR92's, the screen it inherits
                         For Each h In {"btnDelLine_Click", "btnSave_Click"}
                             ' Both handlers are private to PCFR92_Activity_New and are invoked on
                             ' the derived screen: delete row 1, then save.
                             GetType(PCFR92_Activity_New).GetMethod(h, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {b, EventArgs.Empty})
                         Next
                         Return True
                     End Function)
            Ui.Raise(l, "Grid4_DoubleClick")
        End Using
        ' Only 3 of part B remain, so 3 x 5 = 15.
        Assert.Equal(15.0, CDbl(Field(fPCFEDP, 1, "#E_TABELA")))
        ' quick bill: K0000001 copied to K0000002 with twice the quantities
        Using New Ui(Function(f)
                         If TypeOf f IsNot PCFR55_Activity_Rapida Then Return False
                         Dim q = DirectCast(f, PCFR55_Activity_Rapida)
                         ' Factor 2 doubles each quantity, so 6 of part B at 5 gives 30.
                         q.sEstruct.Text = "K0000002" : q.sFactor.Text = "2"
                         Ui.Raise(q, "btnSave_Click")
                         Return True
                     End Function)
            Ui.Raise(l, "miActRapida_Click")
        End Using
        Assert.Equal(2, Count(fPCFEDP))
        Assert.Equal({"K0000002", "30"}, {Field(fPCFEDP, 2, "E_ESTRUCT"), CStr(Field(fPCFEDP, 2, "#E_TABELA"))})
        l.Dispose()
        ' exploded from the product list: K0000002 is made of 6 of part B
        Dim p As New PCFPRO_Lista, ex As New List(Of String), im As New List(Of String)
        p.Show()
        Open(p, "xiExplode_Click", "K0000002", Grab(Of PCFPRO_Explode_Implode)(ex))
        ' K0000002 is made of 6 of part B, at sale 5.00 and cost 2.00.
        Assert.Equal("1|B0000001|PART B|6|6|5.00|2.00|0", ex.Single())
        Open(p, "xiimplode_Click", "B0000001", Grab(Of PCFPRO_Explode_Implode)(im))
        ' Part B appears in both bills.
        Assert.Equal({"K0000001", "K0000002"}, im.Select(Function(x) x.Split("|"c)(1)).ToArray())
        p.Dispose()
        ' the structures report lists both bills
        Dim r = Report(Sub()
                           Dim m As New PCFMAP_Lista_de_Estruturas
                           m.Show()
                           Ui.Raise(m, "btnPrint_Click")
                       End Sub)
        Assert.Contains(r, Function(x) x.StartsWith("K0000002"))
        Assert.Contains(r, Function(x) x.StartsWith("K0000001"))
    End Sub

    <Fact>
    Public Sub ThePriceRuleTakesTheCompanysSaleAndCostBases()
        NewDatabase()
        NewProduct("A0000001", "PART A", "10", "4")
        XUSE(fPCFPRO, "RW")
        sx_Go(1)
        ' Four bases are set on record 1: price 2 is 9, price 6 is 6, average cost 4.5 and last
        ' price 3.5. The record stays open and current through the calls below and is closed only
        ' after them.
        sx_PutDouble("P_VEN2E", 9) : sx_PutDouble("P_VEN6E", 6) : sx_PutDouble("P_EPMC", 4.5) : sx_PutDouble("P_LAST_PRC", 3.5)
        sx_Commit()
        ' no base set: price 1 and the average cost
        Assert.Equal({10.0, 4.5}, {CDbl(xDecidePreco("", "")), CDbl(mCusto)})
        ' "C" takes the cost 4 typed for the product, "U" the last price 3.5 and "P" the average
        ' 4.5. The price follows the number given, 9 for "2" and 6 for "6".
        xDecidePreco("2", "C") : Assert.Equal({9.0, 4.0}, {CDbl(mUnit), CDbl(mCusto)})
        xDecidePreco("6", "U") : Assert.Equal({6.0, 3.5}, {CDbl(mUnit), CDbl(mCusto)})
        xDecidePreco("1", "P") : Assert.Equal({10.0, 4.5}, {CDbl(mUnit), CDbl(mCusto)})
        sx_Close()
    End Sub

    <Fact>
    Public Sub BarCodesAreAddedOnceAndChanged()
        NewDatabase()
        Dim t As New PCFTAB_Codigos_de_Barra
        t.Show()
        ' The same bar code goes in twice, and the second attempt is refused. If the refused
        ' screen is still open, it is disposed.
        For Each c In {"5601234567890", "5601234567890"}   ' the second time: bar code in use, refused
            Using New Ui(Function(f)
                             If TypeOf f IsNot BAR_Nova Then Return False
                             Dim b = DirectCast(f, BAR_Nova)
                             b.sProd.Text = "A0000001" : b.sNome.Text = "PART A" : b.sBarras.Text = c
                             Ui.Raise(b, "btnConfirma_Click")
                             If Not b.IsDisposed Then b.Dispose()
                             Return True
                         End Function)
                Ui.Raise(t, "btnNew_Click")
            End Using
        Next
        ' One row: bar code, product, name, two empty columns and 1.
        Assert.Equal({"5601234567890|A0000001|PART A|||1"}, Lines(t.Grid1).ToArray())
        t.Grid1.Row = 1
        Using New Ui(Function(f)
                         If TypeOf f IsNot BAR_Modify Then Return False
                         Dim b = DirectCast(f, BAR_Modify)
                         b.sNome.Text = "PART A BLUE" : b.sCor.Text = "BLUE"
                         Ui.Raise(b, "btnConfirma_Click")
                         Return True
                     End Function)
            ' The modify screen changes the name and adds the colour BLUE.
            Ui.Raise(t, "btnModify_Click")
        End Using
        Assert.Equal({"5601234567890|A0000001|PART A BLUE|BLUE||1"}, Lines(t.Grid1).ToArray())
        t.Dispose()
    End Sub

    <Fact>
    Public Sub MinimumStocksReportListsWhatIsToOrder()
        NewDatabase()
        ' A0000001 has minimum 5 and stock 0, so it is below its minimum and listed. B0000001 has
        ' minimum 0.
        NewProduct("A0000001", "PART A", "10", "4", "5")
        NewProduct("B0000001", "PART B", "5", "2", "0")
        Dim r = Report(Sub()
                           Dim m As New PCFMAP_PRO_Minimos
                           m.Show()
                           m.cbBelow.Checked = True
                           Ui.Raise(m, "btnPrint_Click")
                       End Sub)
        Assert.Contains(r, Function(x) x.StartsWith("A0000001,PART A,,0,0,0,0,5,5"))
        Assert.DoesNotContain(r, Function(x) x.StartsWith("B0000001"))
        ' a range that holds no product: nothing listed
        r = Report(Sub()
                       Dim m As New PCFMAP_PRO_Minimos
                       m.Show()
                       ' The range X to Y holds no product code.
                       m.sFrom.Text = "X" : m.sTo.Text = "Y"
                       Ui.Raise(m, "btnPrint_Click")
                   End Sub)
        Assert.DoesNotContain(r, Function(x) x.StartsWith("A0000001") Or x.StartsWith("B0000001"))
    End Sub

    ''' <summary>Client C0000001 (PCFCLI_New), client order of 4 and quotation of 2 of product p, each by
    ''' PCFL11 (header, as the orders and quotations lists open it) and its item screen (PCFL24, PCFK24_AddItem).</summary>
    Private Shared Sub OrderAndQuotation(p As String)
        ' Item screens (PCFL23) are closed, and the supervisor prompt is answered with the test
        ' operator.
        Using New Ui(Function(f)
                         If TypeOf f Is PCFL23 Then f.Close() : Return True
                         Dim s = TryCast(f, PCFSYS_Pede_Password)
                         If s Is Nothing Then Return False
                         s.sOperId.Text = Oper : s.sPass.Text = Pass : Ui.Raise(s, "btnOK_Click")
                         Return True
                     End Function)
            Dim c As New PCFCLI_New
            c.Show()
            c.sCliCode.Text = "C0000001" : c.sCliNm.Text = "ACME LDA" : c.sSin.Text = "500000000"
            Ui.Raise(c, "btnSave_Click")
            ' The same PCFL11 header serves both documents. mModulo decides between client order
            ' and quotation, and the item screen follows: PCFL24 for the order, PCFK24_AddItem for
            ' the quotation.
            For Each m In {"PCFL80", "PCFK80"}
                mModulo = m : mFunction = "Add New" : mPointer1 = 0
                Dim h As New PCFL11
                h.Show()
                h.sClient.Text = "C0000001"
                GetType(PCFL22).GetMethod("btnSave_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(h, {h, EventArgs.Empty})
                Dim i As Form = If(m = "PCFL80", CType(New PCFL24, Form), New PCFK24_AddItem)
                i.Show()
                ' c_ reads a control property by name, public or not, from whichever item screen i
                ' is. Its .Text is late-bound.
                Dim c_ = Function(n As String) i.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(i)
                c_("sProduct").Text = p
                i.GetType().GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(i,
                    New Object() {c_("sProduct"), New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
                ' The order takes 4 and the quotation 2, the figures the product screens assert.
                c_("sQuant").Text = If(m = "PCFL80", "4", "2")
                Ui.Raise(i, "btnSave_Click")
                i.Dispose()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ProductOrdersShowItsClientOrderAndOpenItsReels()
        NewDatabase()
        NewProduct("A0000001", "CABLE", "10", "4")
        OrderAndQuotation("A0000001")
        Dim l As New PCFPRO_Lista, enc As New List(Of String), virt As String = "", reels As New List(Of String)
        l.Show()
        ' sVirtual is read while the orders screen is still open and shows -4.
        Open(l, "xiEnc_Click", "A0000001", Grab(Of PCFPRO_Encomendas)(enc, "GridEncCli", Sub(f) virt = f.sVirtual.Text))
        Assert.Equal("00000001|C0000001|ACME LDA", String.Join("|", enc.Single().Split("|"c).Take(3)))
        ' The row ends with the order's 4 units.
        Assert.EndsWith("|4||4", enc.Single())
        Assert.Equal("-4", virt)
        ' the orders screen's Reels: a reel of 100 m with 30 cut, listed at 70
        Open(l, "xiEnc_Click", "A0000001", Function(f)
                                               If TypeOf f IsNot PCFPRO_Encomendas Then Return False
                                               Using New Ui(Grab(Of PCFPRO_Bobines)(reels, act:=Sub(b)
                                                                                                   b.sBobine.Text = "R1" : b.sQtyIni.Text = "100" : b.sCortes.Text = "30"
                                                                                                   Ui.Raise(b, "btnSave_Click")
                                                                                               End Sub))
                                                   Ui.Raise(f, "btnBob_Click")
                                               End Using
                                               Return True
                                           End Function)
        Assert.StartsWith("R1|", reels.Single())
        ' "100.000" and "30.00" both become plain numbers after the Replace calls, so 100 - 30 =
        ' 70 is compared as "|100|30|70|".
        Assert.Contains("|100|30|70|", reels.Single().Replace(".000", "").Replace(".00", ""))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub ProductQuotationsAndGenericInfoShowItsDocuments()
        NewDatabase()
        NewProduct("A0000001", "CABLE", "10", "4")
        OrderAndQuotation("A0000001")
        Dim l As New PCFPRO_Lista, orc As New List(Of String), qi As New List(Of String), oi As New List(Of String)
        l.Show()
        Open(l, "xiOrc_Click", "A0000001", Grab(Of PCFPRO_Orçamentos)(orc, "GridEncCli"))
        Assert.Equal("00000001|C0000001|ACME LDA", String.Join("|", orc.Single().Split("|"c).Take(3)))
        ' Fields 5 and 6 hold the quotation's 2 units at price 10.00.
        Assert.Equal({"2", "10.00"}, orc.Single().Split("|"c).Skip(5).Take(2).ToArray())
        ' generic info: the same quotation and the client order beside the product's data
        Open(l, "xiGeneric_Click", "A0000001", Grab(Of PCFPRO_Generic_Info)(qi, "GridOrc", Sub(f) oi.AddRange(Lines(f.GridEncCli))))
        Assert.Equal("00000001|C0000001|ACME LDA", String.Join("|", qi.Single().Split("|"c).Skip(1).Take(3)))
        Assert.Equal("00000001|C0000001|ACME LDA", String.Join("|", oi.Single().Split("|"c).Skip(1).Take(3)))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub DeletingABillLeavesTheOtherBillsListed()
        NewDatabase()
        NewProduct("K0000001", "KIT", "100", "40")
        NewProduct("K0000002", "DOUBLE KIT", "200", "80")
        NewProduct("A0000001", "PART A", "10", "4")
        Dim l As New PCFR90_Lista_Activities
        l.Show()
        ' K0000002 is saved first, so it is record 1, and K0000001 is record 2.
        Using New Ui(NewBill("K0000002", "A0000001", "2")) : Ui.Raise(l, "miAdd_Click") : End Using
        Using New Ui(NewBill("K0000001", "A0000001", "1")) : Ui.Raise(l, "miAdd_Click") : End Using
        l.Dispose()
        ' opened again: the list starts at K0000001, record 2; K0000002, record 1, is deleted
        l = New PCFR90_Lista_Activities
        l.Show()
        ' Delete is armed, then the double-click on row 2 removes one bill, leaving a single
        ' record with K0000001 still listed.
        Ui.Raise(l, "miDelete_Click")
        l.Grid4.Row = 2
        Using New Ui() : Ui.Raise(l, "Grid4_DoubleClick") : End Using
        Assert.Equal(1, Count(fPCFEDP))
        Assert.Contains(Lines(l.Grid4), Function(x) x.Contains("K0000001"))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub BillOfMaterialsOfTheProductListOpensTheManufacturingList()
        NewDatabase()
        NewProduct("K0000001", "KIT", "100", "40")
        NewProduct("A0000001", "PART A", "10", "4")
        Dim l As New PCFPRO_Lista, bills As New List(Of String)
        l.Show()
        ' The manufacturing list opened by the product list gets a new bill of 3 of part A for
        ' K0000001 before its Grid4 rows are taken.
        Using New Ui(Grab(Of PCFR90_Lista_Activities)(bills, "Grid4", Sub(f)
                                                                          Using New Ui(NewBill("K0000001", "A0000001", "3")) : Ui.Raise(f, "miAdd_Click") : End Using
                                                                      End Sub))
            Ui.Raise(l, "xiFabrico_Click")
        End Using
        Assert.Contains(bills, Function(x) x.Contains("K0000001"))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub StocksByWarehouseAndEcoValuesReportsListTheirRows()
        NewDatabase()
        Dim t As New PCFTAB_Armazens
        Using New Ui()
            t.Show()
            ' Two warehouses, 01 and 02, are saved through PCFTAB_Base's handler on the same
            ' screen.
            For Each c In {"01", "02"}
                t.sCode.Text = c : t.sName.Text = "STORE " & c
                GetType(PCFTAB_Base).GetMethod("btnSave_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {t, EventArgs.Empty})
            Next
        End Using
        t.Dispose()
        NewProduct("A0000001", "PART A", "10", "4")
        NewProduct("B0000001", "PART B", "5", "2")
        ' a purchase of 5 x A0000001 into warehouse 02 (supplier F001, document FT1, PCF280 -> PCF211 -> PCF220 -> PCF222)
        Dim l As New PCF280_Lista
        Using New Ui()
            Dim s As New PCFFOR_Novo
            s.Show()
            s.sForCode.Text = "F001" : s.sForNm.Text = "STEEL LTD"
            Ui.Raise(s, "btnSave_Click")
            l.Show()
        End Using
        Dim answered As New List(Of Form)
        ' Every form offered is kept in answered so it can be disposed after the purchase,
        ' whatever its type.
        Using New Ui(Function(f)
                         answered.Add(f)
                         If TypeOf f Is PCF211_Novo_Documento Then
                             Dim h = DirectCast(f, PCF211_Novo_Documento)
                             h.cboSupplier.Text = "F001" : h.txtNumber.Text = "FT1"
                             Ui.Raise(h, "btnOK_Click")
                         ElseIf TypeOf f Is PCF220_ListItens Then
                             Ui.Raise(f, "btnAdd_Click") : Ui.Raise(f, "btnReturn_Click")
                         ElseIf TypeOf f Is PCF222_AddItem Then
                             Dim a = DirectCast(f, PCF222_AddItem)
                             ' Fam and a double-click on Grid1 pick A0000001. Then 5 at 4 with VAT
                             ' 23 are booked into warehouse 02.
                             a.sProduct.Text = "A0000001" : Ui.Raise(a, "btnFam_Click") : Ui.Raise(a, "Grid1_DoubleClick")
                             a.sQuant.Text = "5" : a.sUnit.Text = "4" : a.sTaxaIva.EditText = "23" : a.sArm.EditText = "02"
                             Ui.Raise(a, "btnSave_Click")
                         Else
                             Return False
                         End If
                         Return True
                     End Function)
            Ui.Raise(l, "InvoiceToolStripMenuItem1_Click")
        End Using
        answered.Add(l)
        ' The purchase screens and the list are disposed unless already closed.
        answered.ForEach(Sub(f) If Not f.IsDisposed Then f.Dispose())
        Dim r = Report(Sub()
                           Dim m As New PCFMAP_PRO_Stocks_Armazem
                           m.Show()
                           ' With warehouse 02 selected, only the 5 units of A0000001 show, and
                           ' the totals count 1 product.
                           m.sArm.SelectedIndex = 2   ' warehouse 02 only
                           Ui.Raise(m, "btnPrint_Click")
                       End Sub)
        Assert.Contains("A0000001,PART A,,0,5,5", r)
        Assert.DoesNotContain(r, Function(x) x.StartsWith("B0000001"))   ' no stock there: left out
        ' Each total line ends with 5 units, one for STORE 02 and one overall.
        Assert.Equal({"Total STORE 02 (1),,,,,5", "Total (1),,,,,5"}, r.Where(Function(x) x.StartsWith("Total")).ToArray())
        ' eco-values (no screen of the program writes them: put as an import would): B0000001 its own
        ' 0.25; A0000001 the PCFECO entry in force today, not the one from tomorrow
        XUSE(fPCFPRO, "RW") : sx_Go(2) : sx_PutDouble("P_ECOVALOR", 0.25) : sx_Commit() : sx_Close()
        ' Two PCFECO entries exist for A0000001. One from yesterday at 0.4 is in force; the other,
        ' from tomorrow at 0.5, is not yet.
        Put(fPCFECO, "E_PRODUCT", "A0000001", "E_FROM", Today.AddDays(-1), "E_ECOVALOR", 0.4)
        Put(fPCFECO, "E_PRODUCT", "A0000001", "E_FROM", Today.AddDays(1), "E_ECOVALOR", 0.5)
        r = Report(Sub()
                       Dim m As New PCFMAP_PRO_Ecovalores
                       m.Show()
                       Ui.Raise(m, "btnPrint_Click")
                   End Sub)
        ' B0000001 has no PCFECO entry, so its own 0.25 is shown with no date.
        Assert.Equal({"A0000001,PART A,," & Today.AddDays(-1).ToString("dd-MM-yyyy") & ",0.4", "B0000001,PART B,,,0.25"},
                     r.Where(Function(x) x.StartsWith("A0") Or x.StartsWith("B0")).ToArray())
    End Sub
    <Fact>
    Public Sub CatalogueTakesTheProductsWithAPhoto()
        NewDatabase()
        NewProduct("A0000001", "WIDGET", "50", "20")
        NewProduct("B0000001", "GADGET", "30", "10")
        ' A 20 x 20 JPEG is written to the current directory for the file dialog to return.
        Dim jpg = Path.Combine(Environment.CurrentDirectory, "widget.jpg")
        Using b As New Drawing.Bitmap(20, 20) : b.Save(jpg, Drawing.Imaging.ImageFormat.Jpeg) : End Using
        Dim l As New PCFPRO_Lista
        l.Show()
        ' the widget's photo through its card: Get Image (the file dialog answered), Save
        Open(l, "xiView_Click", "A0000001", Function(f)
                                                Dim c = TryCast(f, PCFPRO_Ficha_Produto)
                                                If c Is Nothing Then Return False
                                                ' The file dialog is answered with jpg while Get
                                                ' Image runs, and the picture is saved afterwards.
                                                Using New Ui(Ui.OpenFile(jpg))
                                                    Ui.Raise(c, "btnGetImage_Click")
                                                End Using
                                                Ui.Raise(c, "btnSavePic_Click")
                                                c.Dispose()
                                                Return True
                                            End Function)
        l.Dispose()
        ' The stored path ends with PRO_ and the product code.
        Assert.EndsWith("PRO_A0000001.jpg", Trim(Field(fPCFPRO, 1, "P_PHOTO")))
        ' the catalogue copies the one product with a photo into its Access file
        Dim cat As New PCFMAP_PRO_Catalogo
        cat.Show()
        Using New Ui() : Ui.Raise(cat, "btnPrint_Click") : End Using
        ' Only A0000001 has a photo, so the catalogue reports one record selected, and it closes
        ' itself after printing.
        Assert.True(Ui.Messages.Any(Function(m) m.Contains("Seleccionou 1 registos")), String.Join("|", Ui.Messages))
        Assert.True(cat.IsDisposed)
    End Sub

End Class
