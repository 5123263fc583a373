Imports Apollo.ApolloAPI

''' <summary>
''' Order lines that can be delivered now (pending, with stock for what is missing), for reels
''' (mSubFunction1 "Bob", packing BOB), pieces ("Pec", PEC) or the others ("Other"). The lines
''' ticked become one warehouse request (PCFPED, shown by PCFL83_Requests_ao_Armazém).
''' </summary>
Public Class PCFL81_Podem_Ser_Delivered
    Private mData As DataTable

    Private Sub PCFL81_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' mPack is "BOB" for reels, "PEC" for pieces and "" for "Other", so the "Other" case first
        ' loads lines of every packing and then removes the reel and piece ones.
        Dim mPack As String = IIf(mSubFunction1 = "Bob", "BOB", IIf(mSubFunction1 = "Pec", "PEC", ""))
        ' Passing True keeps only lines whose stock covers the quantity still missing.
        mData = PCFL_Pendentes.xLoad(mPack, True)
        If mSubFunction1 = "Other" Then
            For Each r As DataRow In mData.Select("Pack = 'BOB' OR Pack = 'PEC'") : r.Delete() : Next
            ' AcceptChanges drops the deleted rows from the table, so the count in the title
            ' covers only the remaining lines.
            mData.AcceptChanges()
        End If
        ' Sel is added after loading and moved to the first column; each row gets False so the
        ' Select("Sel = True") below never meets a null value.
        mData.Columns.Add("Sel", GetType(Boolean)).SetOrdinal(0)
        For Each r As DataRow In mData.Rows : r("Sel") = False : Next
        Grid1.DataSource = mData
        Grid1.Columns("Recno").Visible = False
        ' Only Sel can be edited; the loaded data stays read-only in the grid.
        For Each c As DataGridViewColumn In Grid1.Columns : c.ReadOnly = (c.Name <> "Sel") : Next
        Me.Text = "RobotNet - Orders that can be Delivered"
        lblTitle.Text = "Lines that can be delivered (" & IIf(mPack = "", IIf(mSubFunction1 = "Other", "other packing", "all"), mPack) & "): " & mData.Rows.Count & " - tick the ones to request from the warehouse"
        btnAction.Text = "Request from warehouse"
    End Sub

    Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
        Grid1.EndEdit()
        ' Both ends of the edit are committed so that a tick still in the cell editor reaches
        ' mData before the Select.
        Me.BindingContext(mData).EndCurrentEdit()
        Dim mSel() As DataRow = mData.Select("Sel = True")
        If mSel.Length = 0 Then MsgBox("Tick the lines to request", MsgBoxStyle.Exclamation) : Exit Sub
        XUSE(fPCFPED, "RW")
        sx_SetOrder(sx_TagArea("PCFPED1"))
        ' The next request number is the highest P_PED_NUM over every record plus one, padded to
        ' eight digits: a highest of 41 gives "00000042", and an empty table gives "00000001".
        Dim mLast As Double = 0
        sx_GoTop()
        Do While sx_Eof() = 0
            mLast = Math.Max(mLast, Val(sx_GetString("P_PED_NUM"))) : sx_Skip(1)
        Loop
        Dim mPed As String = Format(mLast + 1, "00000000")
        ' Each ticked line becomes one record under the same request number, with status "A",
        ' level "2" and the line's Missing as the requested quantity.
        For Each r As DataRow In mSel
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("P_PED_NUM", mPed) : sx_PutString("P_PED_STA", "A") : sx_PutString("P_NIVEL", "2")
            sx_PutString("P_ENCNUM", r("Order")) : sx_PutString("P_ENCLIN", r("Line")) : sx_PutString("P_CLIENT", r("Client"))
            sx_PutString("P_CLINAME", r("Name")) : sx_PutString("P_PRODUCT", r("Product")) : sx_PutString("P_DESC", r("Description"))
            sx_PutString("P_PACK", r("Pack")) : sx_PutDouble("P_QTY_PED", r("Missing")) : sx_PutString("P_LOCAL", r("Local"))
            sx_PutString("P_ENCCLI", r("ClientRef")) : sx_PutDateString("P_PED_DT", Today) : sx_PutString("P_PED_HR", Format(Now, "HH:mm:ss"))
            sx_Commit()
            sx_Unlock(sx_RecNo())
        Next
        sx_Close()
        If MsgBox("Request " & mPed & " created with " & mSel.Length & " lines." & vbCrLf & "Open the warehouse requests?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, mSystemName) = MsgBoxResult.Yes Then
            Dim f As New PCFL83_Requests_ao_Armazém
            f.ShowDialog()
        End If
        ' The requested lines leave the grid whether or not the requests screen was opened, so
        ' they cannot be requested twice from this list.
        For Each r As DataRow In mSel : r.Delete() : Next
        mData.AcceptChanges()
    End Sub

    ' A tick is written to the row at once.
    Private Sub Grid1_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.CurrentCellDirtyStateChanged
        If Grid1.IsCurrentCellDirty Then Grid1.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
