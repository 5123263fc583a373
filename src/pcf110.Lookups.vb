' Fills four two-column lookup grids (code and description) from tables: reasons, departments, one
' client's locations, and regions. Each loader reads records with the sx_ cursor calls, adds one
' grid row per record with the shared counter mLinha as the row index, then closes the table.
' Reasons and locations read only the run of records matching a key; departments and regions read
' every record.
Imports Apollo.ApolloAPI

Partial Public Class pcf110
    Inherits System.Windows.Forms.Form

    Function xLoadReasons()
        XUSE(fPCFTAB, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTAB1"))
        sMotivo.AllHeaderCaptions = "Cod;Reason"
        mLinha = 0
        sMotivo.Clear()
        ' Seeking "M" under the PCFTAB1 order finds the first reason row. The loop stops at the
        ' first record with another T_TABELA value, so all reason rows must sit together in that
        ' order.
        Call sx_Seek("M")
        Do While sx_GetString("T_TABELA") = "M" And sx_Eof() = 0
            sMotivo.AddRow()
            sMotivo.ItemText(mLinha, 0) = sx_GetString("T_CODE")
            sMotivo.ItemText(mLinha, 1) = sx_GetString("T_DESCR")
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        sMotivo.MaxVisible = mLinha
    End Function

    Function xLoadDepts()
        XUSE(fPCFDPT, "SHARE")
        Call sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Department"
        ' The visible row count comes from the table's record count, not from the loop counter.
        sDept.MaxVisible = sx_RecCount()
        Call sx_GoTop()
        mLinha = 0
        sDept.Clear()
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(mLinha, 0) = sx_GetString("A_CODE")
            sDept.ItemText(mLinha, 1) = sx_GetString("A_NAME")
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
    End Function

    Function xLoadLocais()
        sLocal.AllHeaderCaptions = "Cod;Local"
        XUSE(fPCFALT, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFALT1"))
        ' mCliCode must be set before this call. Only that client's records are listed, and they
        ' must sit together under PCFALT1.
        Call sx_Seek(mCliCode)
        mLinha = 0
        sLocal.Clear()
        Do While sx_GetString("A_CLIENT") = mCliCode And sx_Eof() = 0
            sLocal.AddRow()
            sLocal.ItemText(mLinha, 0) = sx_GetString("A_LOCAL")
            sLocal.ItemText(mLinha, 1) = sx_GetString("A_ADDR_1")
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        ' mLinha now equals the number of rows added, so three locations give MaxVisible 3.
        sLocal.MaxVisible = mLinha
    End Function

    Function xLoadRegions()
        XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Region"
        sRegion.MaxVisible = sx_RecCount()
        Call sx_GoTop()
        mLinha = 0
        sRegion.Clear()
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(mLinha, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(mLinha, 1) = sx_GetString("R_NAME")
            mLinha = mLinha + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
    End Function

    Private Sub btnRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegion.Click
        Dim oRegion As PCFTAB_Regions = New PCFTAB_Regions
        oRegion.ShowDialog()
        oRegion.Dispose()
        ' Reloads the grid so it shows the region table as it is after the dialog closes.
        Call xLoadRegions()
    End Sub

End Class
