' Fills three grids from indexed tables read through the Apollo record API and runs a timed text
' display. On load, every order header is read into a DataTable bound to UltraGrid1. Activating an
' order row reloads UltraGrid2 with that order's items. Double-clicking UltraGrid3 reloads the
' product list. Button1 runs TimerState.TimerTask on the UI thread; its UpdateTime and ChangeText
' events update the text boxes, and mTimerRunning blocks a second run started while DoEvents pumps
' messages.
Imports Apollo.ApolloAPI


Public Class Teste3

    Inherits System.Windows.Forms.Form

    Private dataTable1 As New DataTable("Client Orders")
    Private dataTable2 As New DataTable("Items")
    Private dataTable3 As New DataTable("Products")
    ''' <summary>
    ''' Busy-waits on the calling thread, raising UpdateTime about every 0.1 s of elapsed time and
    ''' ChangeText once Duration seconds have passed.
    ''' </summary>
    Public Class TimerState
        Public Event UpdateTime(ByVal Jump As Double)
        Public Event ChangeText()
        Public Sub TimerTask(ByVal Duration As Double)
            Dim Watch As System.Diagnostics.Stopwatch = System.Diagnostics.Stopwatch.StartNew()
            Dim LastTime As Double = 0
            Do Until Watch.Elapsed.TotalSeconds >= Duration
                ' LastTime moves in fixed 0.1 steps, so a late pass is caught up: with LastTime
                ' 0.1 and 0.35 s elapsed, events fire on two passes (LastTime 0.2, 0.3), then
                ' stop.
                If Watch.Elapsed.TotalSeconds - LastTime >= 0.1 Then
                    LastTime = LastTime + 0.1
                    RaiseEvent UpdateTime(Watch.Elapsed.TotalSeconds)
                End If
            Loop

            RaiseEvent ChangeText()

        End Sub
    End Class
    Private WithEvents mText As TimerState
    ''' <summary>
    ''' Guards against re-entry, since DoEvents during the loop can deliver another Button1 click.
    ''' </summary>
    Private mTimerRunning As Boolean = False
    Private Sub Teste3_Load(ByVal sender As Object, _
                  ByVal e As System.EventArgs) Handles MyBase.Load
        dataTable1.Columns.Add("Number")
        dataTable1.Columns.Add("Client")
        dataTable1.Columns.Add("Name")
        dataTable1.Columns.Add("Date")
        dataTable1.Columns.Add("Total")

        dataTable2.Columns.Add("Product")
        dataTable2.Columns.Add("Name")
        dataTable2.Columns.Add("Quant")
        dataTable2.Columns.Add("Value")

        dataTable3.Columns.Add("Product")
        dataTable3.Columns.Add("Name")
        dataTable3.Columns.Add("Stock")
        dataTable3.Columns.Add("PMC")
        dataTable3.Columns.Add("Price de Sale")

        ' Opens the table shared, orders it by the named index and copies each record from top to
        ' end-of-file into one DataRow.
        XUSE(fPCFECL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECL2"))
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim drT1 As DataRow = dataTable1.NewRow()
            drT1("Number") = sx_GetString("E_NUMBER")
            drT1("Client") = sx_GetString("E_CLIENT")
            drT1("Name") = sx_GetString("E_NAME")
            drT1("Date") = xx_GetDateString("E_DATE")
            drT1("Total") = sx_GetDouble("E_TOTAL")
            dataTable1.Rows.Add(drT1)
            sx_Skip(1)
        Loop
        sx_Close()
        UltraGrid1.DataSource = dataTable1
        Button1.Text = "Click to Start Timer"
        TextBox1.Text = ""
        TextBox2.Text = ""
        Label1.Text = "The fastest 100 meters ever run took this long:"
        ' Button1_Click calls TimerTask on this instance, so it must exist before the first click.
        mText = New TimerState
    End Sub


    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        mNumber = UltraGrid1.ActiveRow.Cells("Number").Value
        UltraGrid2.Text = "Itens da Encomenda " & mNumber
        ' Cleared first so only the activated order's items remain.
        dataTable2.Clear()
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL5"))
        ' Seek positions on the first record for the key; the loop stops at end-of-file or at the
        ' first record whose I_NUMBER differs.
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 And sx_GetString("I_NUMBER") = mNumber
            Dim drT2 As DataRow = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            ' Line value is quantity times unit price, e.g. 3 × 2.5 = 7.5.
            Dim mValue = mQuant * mUnit
            drT2("Product") = sx_GetString("I_PRODUCT")
            drT2("Name") = sx_GetString("I_DESC_1")
            drT2("Quant") = sx_GetDouble("I_QUANT")
            drT2("Value") = mValue
            dataTable2.Rows.Add(drT2)
            sx_Skip(1)
        Loop
        sx_Close()
        UltraGrid2.DataSource = dataTable2
    End Sub


    Private Sub UltraGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid3.DoubleClick
        UltraGrid3.Text = "Table of Produtos "
        ' Cleared so repeated double-clicks do not duplicate products.
        dataTable3.Clear()
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim drT3 As DataRow = dataTable3.NewRow()
            drT3("Product") = sx_GetString("P_PRODUCT")
            drT3("Name") = sx_GetString("P_NAME")
            drT3("Stock") = sx_GetDouble("P_STK_QUA")
            drT3("PMC") = sx_GetDouble("P_EPMC")
            drT3("Price de Sale") = sx_GetDouble("P_VEN1E")
            dataTable3.Rows.Add(drT3)
            sx_Skip(1)
        Loop
        sx_Close()
        UltraGrid3.DataSource = dataTable3

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If mTimerRunning Then Exit Sub
        mTimerRunning = True
        Try
        TextBox1.Text = "From Now"
        ' Repaints now, because TimerTask blocks the thread before normal painting would occur.
        TextBox1.Refresh()
        TextBox2.Text = "0"
        TextBox2.Refresh()
        ' Blocks for 9.84 seconds while events update the text boxes.
        mText.TimerTask(9.84)
        Finally
            ' Reset in Finally so an exception during the run does not leave the button locked.
            mTimerRunning = False
        End Try
    End Sub

    Private Sub mText_ChangeText() Handles mText.ChangeText
        ' The form can be closed while DoEvents runs, so handlers stop touching controls once
        ' disposed.
        If Me.IsDisposed Then Return
        TextBox1.Text = "Until Now"
        TextBox2.Text = "9.84"
    End Sub

    Private Sub mText_UpdateTime(ByVal Jump As Double) Handles mText.UpdateTime
        If Me.IsDisposed Then Return
        TextBox2.Text = Format(Jump, "##0.00")
        ' Lets the form repaint and process input between ticks of the blocking loop.
        Application.DoEvents()
    End Sub


End Class
