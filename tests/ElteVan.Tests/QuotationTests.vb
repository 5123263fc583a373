Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan

''' <summary>Quotations (issue 12): PCFK80_Lista and the screens it opens.</summary>
<Collection("program")>
Public Class QuotationTests

    ''' <summary>A database in a new run folder with a client, two products, a salesperson, a
    ''' supervisor (SUP / SUPPASS) and open quotation Q0000001 (record 1).</summary>
    Private Shared Sub NewDatabase()
        Dim dir = NewRunFolder()
        ' The program's paths end in a backslash, an ordinary character of a file name here.
        mPath1 = dir & "/DATA\" : mPath2 = dir & "/USER\" : mPath3 = dir & "/SYST\" : mTempFolder = dir & "/TMP\"
        mPath8 = Path.GetDirectoryName(RepoFile("reports/CR_PCFK70.rpt")) & "/"
        xSetPath()
        Using New Ui()
            xCreateAllTables()
        mOper = "ADM" : mDec = 2 : mTab3 = "RW" : mLang = "e" : mContrib = "123456789" : mProdlen = 8
        Put(fPCFCLI, "C_CLIENT", "C0000001", "C_NAME", "ACME LDA", "C_CLASS", "01", "C_SIN", "500000000", "C_DAYS_PP", 30)
        Put(fPCFPRO, "P_PRODUCT", "P0000001", "P_NAME", "CABLE 3X2.5", "P_VEN1E", 10, "P_EPMC", 6, "P_IVA", 23, "P_STATUS", "A")
        Put(fPCFPRO, "P_PRODUCT", "P0000002", "P_NAME", "SWITCH", "P_VEN1E", 50, "P_EPMC", 30, "P_IVA", 23, "P_STATUS", "A")
        Put(fPCFVEN, "A_CODE", "V1", "A_NAME", "SALES ONE")
        xPass(Mid("SUPPASS" & Space(8), 1, 8))
        Put(fPCFOPE, "O_OPER", "SUP", "O_NAME", "SUPERVISOR", "O_AUTH_ENC", "S", "O_PASS_ENC", w_password)
        Put(fPCFORC, "K_ORCAM", "Q0000001", "K_CLIENT", "C0000001", "K_NAME", "ACME LDA", "K_ORC_DT", Today, "K_STATUS", "A",
            "K_VALID", 30, "K_MOEDA", "EUR", "K_CAMBIO", 1, "K_VEND", "V1")
        End Using
        mPointer1 = 1 : mNumber = "Q0000001" : mCliCode = "C0000001"
    End Sub

    Private Shared Sub Put(ByVal file As String, ParamArray v() As Object)
        XUSE(file, "RW")
        sx_AppendBlank()
        For i = 0 To v.Length - 1 Step 2
            If TypeOf v(i + 1) Is Date Then
                sx_PutDateString(v(i), v(i + 1))
            ElseIf TypeOf v(i + 1) Is Integer Then
                sx_PutDouble(v(i), CDbl(v(i + 1)))
            Else
                sx_PutString(v(i), v(i + 1))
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

    Private Shared Function Count(ByVal file As String) As Integer
        XUSE(file, "SHARE")
        Dim n = 0
        sx_GoTop()
        Do While sx_Eof() = 0 : n += 1 : sx_Skip(1) : Loop
        sx_Close()
        Return n
    End Function

    ''' <summary>Answers the supervisor's password screen with SUP and the given password (blank: cancel).</summary>
    Private Shared Function Supervisor(ByVal pass As String) As Func(Of Form, Boolean)
        Return Function(f)
                   Dim p = TryCast(f, PCFSYS_Pede_Password)
                   If p Is Nothing Then Return False
                   If pass = "" Then Ui.Raise(p, "btnCancel_Click") : Return True
                   p.sOperId.Text = "SUP" : p.sPass.Text = pass
                   Ui.Raise(p, "btnOK_Click")
                   Return True
               End Function
    End Function

    ''' <summary>Closes any report viewer the code opens.</summary>
    Private Shared Function CloseReport(ByVal f As Form) As Boolean
        If TypeOf f Is CRPrint Then f.Close() : Return True
        Return False
    End Function

    Private Shared Sub AddItem(ByVal prod As String, ByVal qty As String, Optional ByVal unit As String = "", Optional ByVal disc As String = "")
        Dim f As New PCFK24_AddItem
        f.Show()
        f.sProduct.Text = prod
        GetType(PCFK24_AddItem).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f,
            New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
        f.sQuant.Text = qty
        If unit <> "" Then f.sUnit.Text = unit
        If disc <> "" Then f.sDesct1.Text = disc
        Ui.Raise(f, "btnSave_Click")
        f.Dispose()
    End Sub

    <Fact>
    Public Sub QuotationWithItemsHeaderStatusAuthorizationAndTotals()
        NewDatabase()
        Using New Ui(Supervisor("SUPPASS"))
            AddItem("P0000001", "2")
            AddItem("P0000002", "1", disc:="10")
        End Using
        Assert.Equal(2, Count(fPCFITE))
        ' 2 x 10 + 50 - 10% = 65 without VAT, 23% VAT
        Assert.Equal(79.95, CDbl(Field(fPCFORC, 1, "#K_TOTLIQ")), 2)
        Assert.Equal(14.95, CDbl(Field(fPCFORC, 1, "#K_IVA")), 2)
        ' below cost: without the supervisor nothing is saved, with him the line is
        Using New Ui(Supervisor(""))
            AddItem("P0000002", "1", unit:="20")
        End Using
        Assert.Equal(2, Count(fPCFITE))
        Using New Ui(Supervisor("SUPPASS"))
            AddItem("P0000002", "1", unit:="20")
        End Using
        Assert.Equal(3, Count(fPCFITE))
        Assert.Equal("006", Field(fPCFITE, 3, "I_LINHA"))   ' lines go 002, 004, 006

        ' items: line 1 to 3 units, line 3 deleted: 30 + 45 = 75
        Using New Ui(Supervisor("SUPPASS"))
            Dim l As New PCFK23_ListItems
            l.Show()
            Assert.Equal(3, l.Grid1.Rows.Count)
            l.Grid1.CurrentCell = l.Grid1.Rows(0).Cells(1)
            l.eQuant.Text = "3"
            Ui.Raise(l, "btnSaveLine_Click")
            l.Grid1.CurrentCell = l.Grid1.Rows(2).Cells(1)
            Ui.Raise(l, "btnDelete_Click")
            Assert.Equal(2, l.Grid1.Rows.Count)
            Assert.Contains("Net 75.00", l.sTotals.Text)
            l.Dispose()
        End Using
        Assert.Equal(92.25, CDbl(Field(fPCFORC, 1, "#K_TOTLIQ")), 2)

        ' header
        Using New Ui()
            Dim h As New PCFK22_OrcHdr_Mod
            h.Show()
            Assert.Equal("Q0000001", h.sOrcam.Text)
            h.sRef.Text = "OBRA 12" : h.sContact.Text = "MR SMITH"
            Ui.Raise(h, "btnSave_Click")
        End Using
        Assert.Equal("OBRA 12", Field(fPCFORC, 1, "K_REF"))
        Assert.Equal("MR SMITH", Field(fPCFORC, 1, "K_CONTACT"))

        ' authorization: requested, then granted by the supervisor
        XUSE(fPCFORC, "RW") : sx_Go(1) : sx_PutString("K_AUTORIZA", "?") : sx_Commit() : sx_Close()
        Using New Ui(Supervisor("SUPPASS"))
            Dim a As New PCFK32_Autoriza
            a.Show()
            Assert.Equal("Requested", a.sAut.Text)
            Ui.Raise(a, "btnAutoriza_Click")
        End Using
        Assert.Equal("S", Field(fPCFORC, 1, "K_AUTORIZA"))

        ' status: sent
        Using New Ui()
            mCallFrom = "B"
            Dim s As New PCFK29_Muda_Situação
            s.Show()
            s.sMail.Text = "buyer@acme.test"
            Ui.Raise(s, "btnOK_Click")
        End Using
        Assert.Equal("B", Field(fPCFORC, 1, "K_STATUS"))
        Assert.Equal("buyer@acme.test", Field(fPCFORC, 1, "K_ML_MAIL"))
        Assert.Equal("B", Field(fPCFITE, 1, "I_STATUS"))

        ' totals per status
        Dim t As New PCFK70_Totais
        t.Show()
        Assert.Equal(1, CInt(t.Grid1.Rows(1).Cells("Quotations").Value))
        Assert.Equal(75.0, CDbl(t.Grid1.Rows(5).Cells("Net").Value), 2)
        t.Dispose()
    End Sub

    <Fact>
    Public Sub SpreadsheetExcelFollowUpsReportsAndInvoiceFromQuotation()
        NewDatabase()
        Using New Ui(Supervisor("SUPPASS"))
            AddItem("P0000001", "2")
            AddItem("P0000002", "1", disc:="10")
        End Using
        Using New Ui(AddressOf CloseReport)
            ' spreadsheet view and the quotation to Excel
            Dim s As New PCFK30_Spreadsheet
            s.Show()
            Assert.Equal("P0000001", Trim(s.FpSpread1.Sheets(0).Cells(0, 1).Value))
            s.FpSpread1.Sheets(0).Cells(0, 4).Value = 5.0
            Ui.Raise(s, "btnSave_Click")
            Assert.Equal(5.0, CDbl(Field(fPCFITE, 1, "#I_QUANT")))
            Ui.Raise(s, "btnExport_Click")
            Assert.True(File.Exists("c:\Orçamento.xls"))
            s.Dispose()
            Dim x As New PCFK31_Orçamento_Excel
            x.Show()
            Ui.Raise(x, "btnExport_Click")
            Assert.True(File.Exists("c:\Q0000001.xls"))
            x.Dispose()

            ' follow-ups
            Dim l As New PCFK40_Lista_FollowUps
            Using New Ui(Function(f)
                             Dim a = TryCast(f, PCFK41_Add_FollowUp)
                             If a Is Nothing Then Return False
                             a.sObs.Text = "CALLED, WILL DECIDE NEXT WEEK"
                             Ui.Raise(a, "btnSave_Click")
                             Return True
                         End Function)
                l.Show()
                Ui.Raise(l, "btnAdd_Click")
            End Using
            Assert.Equal(1, l.Grid1.Rows.Count)
            Assert.Equal("CALLED, WILL DECIDE NEXT WEEK", l.Grid1.Rows(0).Cells("Remarks").Value)
            l.Dispose()

            ' reports: items and status
            Dim r33 As New PCFMAP_K33_Itens_Orçamentos
            r33.Show()
            Ui.Raise(r33, "btnPrint_Click")
            Assert.Equal(mPath8 & "CR_PCFK33.rpt", mReport)
            sx_Use(mTempFolder & "T0000K33", "T33", OPEN_READONLY, SDEFOX)
            Assert.Equal(2, sx_RecCount())
            sx_Close()
            Dim r34 As New PCFMAP_K34_Status_Orçamentos
            r34.Show()
            Ui.Raise(r34, "btnPrint_Click")
            sx_Use(mTempFolder & "T0000K34", "T34", OPEN_READONLY, SDEFOX)
            Assert.Equal(1, sx_RecCount())
            sx_Close()

            ' invoice from the quotation: the invoices list offers it through PCF132_Copy_Orçamento
            mCallFrom = "Create" : mOrcam = ""
            Dim q As New PCF132_Copy_Orçamento
            Using New Ui(Function(f) TypeOf f Is PCFORC_Create AndAlso Close(f))
                q.Show()
                Ui.Raise(q, "btnSave_Click")
            End Using
            Assert.Equal("Q0000001", mOrcam)
            q.Dispose()
            Dim c As New PCFORC_Create
            c.Show()
            Ui.Raise(c, "btnSave_Click")
        End Using
        Assert.Equal("ZZ000001", mNumber)
        Assert.Equal("F", Field(fPCFFCT, 1, "F_TYPE"))
        Assert.Equal(116.85, CDbl(Field(fPCFFCT, 1, "#F_TOTLIQ")), 2)   ' 5 x 10 + 45, VAT 23%
        Assert.Equal(2, Count(fPCFMOV))
        Assert.Equal("Q0000001", Field(fPCFMOV, 2, "A_ORCAM"))
        Assert.Equal("C", Field(fPCFORC, 1, "K_STATUS"))
    End Sub
    <Fact>
    Public Sub ListFiltersPrintsAndRecalculatesQuotations()
        NewDatabase()
        Using New Ui(Supervisor("SUPPASS"))
            AddItem("P0000001", "2")
        End Using
        Put(fPCFORC, "K_ORCAM", "Q0000002", "K_CLIENT", "C0000001", "K_NAME", "ACME LDA", "K_ORC_DT", Today, "K_STATUS", "X")
        Using New Ui(AddressOf CloseReport, Function(f) f.GetType().Name = "PCFXXX_Not_Implemented_Yet" AndAlso f.Visible AndAlso Close(f))
            Dim l As New PCFK80_Lista
            l.Show()
            Assert.Equal(3, l.Grid1.Rows.Count)
            ' the navigator's status nodes filter the list
            Dim n As New PureComponents.Navigator.Node With {.Text = "Not Accepted"}
            GetType(PCFK80_Lista).GetMethod("eBar_NodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, New Object() {EventArgs.Empty, n})
            Assert.Equal("X", mOrcFilter)
            Assert.Equal(2, l.Grid1.Rows.Count)
            Assert.Equal("Q0000002", Trim(l.Grid1.GetData(1, 3)))
            n.Text = "All"
            GetType(PCFK80_Lista).GetMethod("eBar_NodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, New Object() {EventArgs.Empty, n})
            Assert.Equal(3, l.Grid1.Rows.Count)
            ' print the first quotation (form without discounts), then recalculate it
            Dim r = If(Trim(l.Grid1.GetData(1, 3)) = "Q0000001", 1, 2)
            l.Grid1.Row = r
            mGridActive = True : mFunction = "Print Orc 2"
            Ui.Raise(l, "Grid1_DoubleClick")
            Assert.Equal(mPath8 & "CR_PCFK71_Por.rpt", mReport)
            Assert.True(File.Exists(mTempFolder & "F0000ORC.DBF"))
            l.Grid1.Row = r
            mGridActive = True : mFunction = "Recalc"
            Ui.Raise(l, "Grid1_DoubleClick")
            Assert.Equal(24.6, CDbl(mTotComIva), 2)
            l.Dispose()
        End Using
    End Sub

    Private Shared Function Close(ByVal f As Form) As Boolean
        f.Close()
        Return True
    End Function
End Class
