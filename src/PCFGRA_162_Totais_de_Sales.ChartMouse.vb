' Handlers for a chart form with a client-code combo. The three popup colour pickers set mCor1 to
' mCor3 and redraw through xShowGraph. Dragging on Chart1 rotates its first 3D chart area, using
' mouseDownPoint and the angles saved on mouse-down. The sCliCode width doubles as a mode flag: at
' mWid1 the list holds client codes, and at mWid2 it holds names. xPosCli turns a chosen name back
' into a code before btnCalc loads the data, computes invoices and draws the graph.
Imports Apollo.ApolloAPI
Partial Public Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form

    Private Sub sPopup_ToolValueChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolEventArgs) Handles sPopup.ToolValueChanged

        Dim mTool1 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = sPopup.Tools("gAno1")
        Dim mTool2 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = sPopup.Tools("gAno2")
        Dim mTool3 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = sPopup.Tools("gAno3")

        ' Only the tool that raised the event is read, so changing one colour leaves the other two
        ' fields as they were.
        If e.Tool.Key = "gAno1" Then
            mCor1 = mTool1.SelectedColor
            xShowGraph()
        ElseIf e.Tool.Key = "gAno2" Then
            mCor2 = mTool2.SelectedColor
            xShowGraph()
        ElseIf e.Tool.Key = "gAno3" Then
            mCor3 = mTool3.SelectedColor
            xShowGraph()
        End If

    End Sub

    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown

        Chart1.Cursor = Cursors.NoMove2D
        ' Storing a non-empty point here is what lets MouseMove rotate; MouseUp resets it to
        ' Point.Empty to stop rotation.
        mouseDownPoint = New Point(e.X, e.Y)
        origYAngle = CType(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.YAngle
        origXAngle = CType(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.XAngle

    End Sub

    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp

        Chart1.Cursor = Cursors.Default
        mouseDownPoint = Point.Empty

    End Sub


    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove

        If mouseDownPoint.IsEmpty Then Return

        ' A drag to the left gives a positive xChange and raises the Y angle by one degree per
        ' pixel, wrapping past 180. For example, 178 dragged 5 pixels left steps through 179, 180,
        ' -179, -178 and ends at -177.
        Dim xChange As Integer = mouseDownPoint.X - e.X
        Dim newAng As Integer = origYAngle
        Dim i As Integer = 0
        While i <> xChange
            If xChange > 0 Then
                If newAng >= 180 Then newAng = -180
                newAng += 1
            Else
                If newAng <= -180 Then newAng = 180
                newAng -= 1
            End If
            If xChange > 0 Then i += 1 Else i -= 1
        End While
        CType(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.YAngle = newAng

        ' Dragging down raises the X angle by one per pixel within -90 to 90, wrapping the same
        ' way. For example, 30 dragged 10 pixels down becomes 40.
        Dim yChange As Integer = e.Y - mouseDownPoint.Y
        Dim newYAngle As Integer = origXAngle

        i = 0
        While i <> yChange
            If yChange > 0 Then
                If newYAngle >= 90 Then newYAngle = -90
                newYAngle += 1
            Else
                If newYAngle <= -90 Then newYAngle = 90
                newYAngle -= 1
            End If
            If yChange > 0 Then i += 1 Else i -= 1
        End While
        CType(Chart1.ChartAreas(0), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.XAngle = newYAngle
        Chart1.Invalidate()
        Chart1.Update()

    End Sub

    ''' <summary>
    ''' Collapses the combo to its narrow position. It then looks up the typed text by the PCFCLI2
    ''' tag, the name ordering, and replaces the text with that record's C_CLIENT code if it is
    ''' found.
    ''' </summary>
    Public Function xPosCli()

        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mcode As String = Trim(sCliCode.Text)
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI2"))
        Dim xPCFCLI2 As Object
        xPCFCLI2 = Trim(mcode) : sx_Seek(xPCFCLI2)
        Dim mFound As Boolean = Not sx_Eof()
        If Not mFound Then MsgBox(xPCFCLI2 & " - Not found")
        If mFound Then mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        If mFound Then sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' The width decides the toggle. A narrow combo widens for name entry, and a wide one is
        ' resolved back to a code.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            Me.btnCalc.Focus()
        End If
        sCliCode.Items.Clear()
        XUSE(fPCFCLI, "SHARE")
        ' This checks the width after the toggle, so the refilled list matches the new mode: codes
        ' in PCFCLI1 order, or names in PCFCLI2 order.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_GoTop()
            Do Until sx_Eof()
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("PCFCLI2"))
            sx_GoTop()
            Do Until sx_Eof()
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' A client is required unless sTodos is checked.
        If Not Me.sTodos.Checked And Trim(Me.sCliCode.Text) = "" Then
            MsgBox("Introduza primeiro um código de Cliente", MsgBoxStyle.Exclamation)
            Return
        End If

        ' A name left in the wide combo must become a code before the PCFCLI1 seek below.
        If sCliCode.Width = mWid2 Then xPosCli()

        Dim mParam As Object
        If Not sTodos.Checked Then
            XUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(Me.sCliCode.Text)
            ' The record number of the sought client is kept in mPointerP2 after the table is
            ' closed.
            mPointerP2 = sx_RecNo()
            sx_Close()

            xLoadClientData(mParam)
        Else
            mFunction = "All"
        End If

        xCalcInvoices()

        xShowGraph()

    End Sub

    Private Sub btnCalc_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Enter

        ' Moving focus to the button also resolves a name into its code.
        If sCliCode.Width = mWid2 Then xPosCli()

    End Sub

    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        xShowGraph()
    End Sub


End Class
