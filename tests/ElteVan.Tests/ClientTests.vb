Imports System.Windows.Forms
Imports ElteVan

''' <summary>Clients and CRM (issue 15): the client list PCFCLI and the screens it opens, on a
''' database made by the first start, with clients added through PCFCLI_New.</summary>
<Collection("program")>
Public Class ClientTests

    Private Shared mFail As Exception

    ''' <summary>An answer for a screen of type T: runs act on it, keeps a failure for Click and
    ''' closes the screen if act left it open.</summary>
    Friend Shared Function Answer(Of T As Form)(ByVal act As Action(Of T)) As Func(Of Form, Boolean)
        Return Function(x)
                   If Not TypeOf x Is T Then Return False
                   Try
                       act(CType(x, T))
                   Catch ex As Exception
                       mFail = If(mFail, ex)
                   End Try
                   If Not x.IsDisposed Then x.Dispose()
                   Return True
               End Function
    End Function

    ''' <summary>Calls a handler of the form with these answers, then raises a failure of an answer.</summary>
    Friend Shared Sub Click(ByVal target As Object, ByVal handler As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        mFail = Nothing
        Using New Ui(answers)
            Ui.Raise(target, handler)
        End Using
        If mFail IsNot Nothing Then Throw New Exception("in a screen: " & mFail.ToString())
    End Sub

    Friend Shared Function Said(ByVal text As String) As Boolean
        Return Ui.Messages.Any(Function(m) m.Contains(text))
    End Function

    ''' <summary>First start, login, the client list open (not modal) with C001 and C002 added
    ''' through its "Add" menu.</summary>
    Private Shared Function Start() As PCFCLI
        Dim f = FirstStart()
        Using New Ui()
            LogIn(f, Oper, Pass)
        End Using
        F180.Dispose() : F180 = Nothing : f.Dispose()
        mTab5 = "" : mOperType = ""
        Dim l As New PCFCLI
        l.Show()
        AddClient(l, "C001", "ACME TRADING LTD", "London")
        AddClient(l, "C002", "BETA SUPPLIES", "Leeds")
        ' the list does not refresh after an addition: open it again
        l.Dispose()
        l = New PCFCLI
        l.Show()
        Return l
    End Function

    Private Shared Sub AddClient(ByVal l As PCFCLI, ByVal code As String, ByVal name As String, ByVal city As String)
        Click(l, "mxAdd_Click", Answer(Of PCFCLI_New)(Sub(n)
                                                          n.sCliCode.Text = code : n.sCliNm.Text = name : n.sCity.Text = city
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
        For r = 1 To l.Grid2.Rows.Count - 1
            If Trim(CStr(l.Grid2.GetData(r, 3))) = code Then Return r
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

    Private Shared Function All(ByVal c As Control) As IEnumerable(Of Control)
        Return {c}.Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) All(x)))
    End Function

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
        OnRow(l, "C002", "Generic", Answer(Of PCFCLI_Generic_Info)(Sub(g) seen = String.Join("|", All(g).Select(Function(c) c.Text))))
        Assert.Contains("BETA SUPPLIES", seen)
        l.Dispose()
    End Sub
End Class
