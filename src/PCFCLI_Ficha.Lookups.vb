' Fills three selection grids, for salespeople, currencies and regions, each from its own table
' opened in shared mode. Every function follows the same cursor pattern: open the table, size the
' grid by the record count, go to the top, append one row per record until end of file, then
' close. The sx_ calls take no table argument, so they work on whatever table the preceding XUSE
' opened. Each function opens and closes its own table.
Imports Apollo.ApolloAPI

Partial Public Class PCFCLI_Ficha
    Inherits System.Windows.Forms.Form

#Region " Combos "

    ''' <summary>
    ''' Shows each salesperson's code and name in the two columns named by the header captions.
    ''' </summary>
    Function xLoadVends()

        Call RobotNetX.XUSE(RobotNet.fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"

        Dim i As Integer, reccount As Object
        reccount = sx_RecCount()
        ' The visible row count follows the record count, so a table of 12 records shows 12 rows.
        sVend.MaxVisible = reccount
        Call sx_GoTop()
        i = 0
        ' i counts the rows added so far, so it indexes the row AddRow just appended. A table with
        ' no records leaves the grid with no rows.
        While sx_Eof() = False
            sVend.AddRow()
            sVend.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(i, 1, sx_GetString("A_NAME"))
            i = i + 1
            Call sx_Skip(1)
        End While
        Call sx_Close()
    End Function

    Function xLoadMoedas()

        Call RobotNetX.XUSE(RobotNet.fPCFCMB, "SHARE")

        Dim i As Integer, reccount As Object
        reccount = sx_RecCount()
        sMoeda.AllHeaderCaptions = "Currency"
        sMoeda.MaxVisible = reccount

        Dim MMoedastr(reccount) As String
        Call sx_GoTop()
        i = 0
        While sx_Eof() = False
            sMoeda.AddRow()
            ' The currency code goes in column 0 and its name in column 1.
            sMoeda.set_ItemText(i, 0, sx_GetString("C_MOEDA"))
            sMoeda.set_ItemText(i, 1, sx_GetString("C_NAME"))
            i = i + 1
            Call sx_Skip(1)
        End While
        Call sx_Close()
    End Function

    Function xLoadRegions()
        Call RobotNetX.XUSE(RobotNet.fPCFREG, "SHARE")

        Dim i As Integer, reccount As Object
        sRegion.AllHeaderCaptions = "Cod;Region"
        reccount = sx_RecCount()
        sRegion.MaxVisible = reccount
        i = 0
        Call sx_GoTop()
        While sx_Eof() = False
            sRegion.AddRow()
            sRegion.set_ItemText(i, 0, sx_GetString("R_CODE"))
            sRegion.set_ItemText(i, 1, sx_GetString("R_NAME"))
            i = i + 1
            Call sx_Skip(1)
        End While
        Call sx_Close()
    End Function

#End Region

    Private Sub btnFunction1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunction1.Click

    End Sub
End Class
