Imports Apollo.ApolloAPI

''' <summary>
''' The print dialog the receipts lists share (PCF572, PCF573, PCF575, PCF576, PCF577): a period,
''' one client or all, a choice (cboType) and an option (chkOpt). Print writes the work table
''' mTempFolder + TableName through xExtrai and opens ReportFile on it.
''' </summary>
Public Class PCF500_Lista_Recebimentos

    ''' <summary>Work table (in mTempFolder) and report (in mPath8) of the list.</summary>
    Protected Overridable ReadOnly Property TableName As String
        Get
            Return "T0000572"
        End Get
    End Property

    Protected Overridable ReadOnly Property ReportFile As String
        Get
            Return "CR_PCF572.rpt"
        End Get
    End Property

    ''' <summary>Sets the captions, the choices and the dates of the list.</summary>
    Protected Overridable Sub xPrepara()
    End Sub

    ''' <summary>Writes the rows of the list to w_file (the area open and current); returns how many.</summary>
    Protected Overridable Function xExtrai(ByVal w_file As String) As Integer
        Return 0
    End Function

    Private Sub PCF500_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rcFillClients(cboClient)
        cboClient.Items.Insert(0, "")
        If Trim(mCliCode) <> "" Then pcSetCombo(cboClient, mCliCode)
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        dtpTo.Value = Today
        chkOpt.Visible = False
        xPrepara()
        If cboType.Items.Count > 0 Then cboType.SelectedIndex = 0 Else cboType.Visible = False : lblType.Visible = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If dtpFrom.Value.Date > dtpTo.Value.Date Then MsgBox("The start date is after the end date.", MsgBoxStyle.Exclamation) : Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim n As Integer = xExtrai(mTempFolder & TableName)
        sx_CloseAll()
        Me.Cursor = Cursors.Default
        If n = 0 Then MsgBox("Nothing to list for these choices.", MsgBoxStyle.Information) : Exit Sub
        Dim mTitle As String = Me.Text & " " & dtpFrom.Value.ToShortDateString & " - " & dtpTo.Value.ToShortDateString
        If Client() <> "" Then mTitle &= " - " & cboClient.Text
        rcReport(ReportFile, mTitle)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>The client chosen ("" for all).</summary>
    Protected Function Client() As String
        Return pcCode(cboClient.Text)
    End Function

    ''' <summary>The code before " - " of the choice ("" for the first choice, all).</summary>
    Protected Function Choice() As String
        Return IIf(cboType.SelectedIndex > 0, pcCode(cboType.Text), "")
    End Function

    ''' <summary>True when date text d (yyyyMMdd) is in the period.</summary>
    Protected Function InPeriod(ByVal d As String) As Boolean
        Return d >= DTOS(dtpFrom.Value.Date) AndAlso d <= DTOS(dtpTo.Value.Date)
    End Function

    ''' <summary>Appends one row to the work table area aT: pairs of field name and value (Date, number or text).</summary>
    Protected Sub Row(ByVal aT As Object, ByVal ParamArray v() As Object)
        Dim aOld = sx_Select(aT)
        sx_AppendBlank()
        For i = 0 To v.Length - 1 Step 2
            If TypeOf v(i + 1) Is Date Then
                sx_PutDateString(v(i), v(i + 1))
            ElseIf TypeOf v(i + 1) Is String Then
                sx_PutString(v(i), v(i + 1))
            Else
                sx_PutDouble(v(i), v(i + 1))
            End If
        Next
        sx_Commit()
        sx_Select(aOld)
    End Sub

End Class
