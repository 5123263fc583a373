' Helpers shared by the purchase (PCF2xx), supplier order (PCFFxx) and payables/payments (PCF7xx)
' screens: supplier and code-table combos, closing date and simple grid columns.
Imports Apollo.ApolloAPI

Module PCF200_Compras_Common

    ''' <summary>Fills a combo with "code - name" of every supplier in PCFFOR1 order.</summary>
    Friend Sub pcFillSuppliers(ByVal cbo As ComboBox)
        pcFillTable(cbo, fPCFFOR, "PCFFOR1", "F_SUPPLIER", "F_NAME")
    End Sub

    ''' <summary>Fills a combo with "code - name" of a code table (PCFMET methods, PCFBAN banks...).</summary>
    Friend Sub pcFillTable(ByVal cbo As ComboBox, ByVal mFile As String, ByVal mTag As String, ByVal fCode As String, ByVal fName As String)
        cbo.Items.Clear()
        XUSE(mFile, "SHARE")
        If mTag <> "" Then sx_SetOrder(sx_TagArea(mTag))
        sx_GoTop()
        Do While sx_Eof() = 0
            cbo.Items.Add(Trim(sx_GetString(fCode)) & " - " & Trim(sx_GetString(fName)))
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    ''' <summary>The code part of a combo entry "code - name" (or of a code typed alone).</summary>
    Friend Function pcCode(ByVal s As Object) As String
        Dim t As String = Trim(CStr(IIf(s Is Nothing, "", s)))
        Dim k As Integer = InStr(t, " - ")
        Return Trim(IIf(k > 0, Left(t, Math.Max(k - 1, 0)), t))
    End Function

    ''' <summary>Shows the entry of code mCode in the combo (typed as is when the list lacks it).</summary>
    Friend Sub pcSetCombo(ByVal cbo As ComboBox, ByVal mCode As String)
        For Each it As Object In cbo.Items
            If pcCode(it) = Trim(mCode) Then cbo.SelectedItem = it : Exit Sub
        Next
        If cbo.DropDownStyle <> ComboBoxStyle.DropDownList Then cbo.Text = Trim(mCode)
    End Sub

    ''' <summary>Name of supplier mCod, Nothing when there is no such supplier.</summary>
    Friend Function pcSupplierName(ByVal mCod As String) As String
        If Trim(mCod) = "" Then Return Nothing
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(Trim(mCod))
        Dim n As String = Nothing
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("F_SUPPLIER")) = Trim(mCod) Then n = Trim(sx_GetString("F_NAME"))
        sx_Close()
        Return n
    End Function

    ''' <summary>Purchases closing date R_FOR_CLO of PCFCNF: documents dated before it are locked.</summary>
    Friend Function pcClosed() As Date
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()
        Dim d As Date = xx_GetDateString("R_FOR_CLO")
        sx_Close()
        Return d
    End Function

    ''' <summary>Date of a date field of the current record for a DateTimePicker (today when blank).</summary>
    Friend Function pcDate(ByVal mField As String) As Date
        If Trim(sx_GetString(mField)) = "" Then Return Today
        Return xx_GetDateString(mField)
    End Function

    ''' <summary>Adds text columns (name|heading|width, a "!" before the name makes it editable) to a grid.</summary>
    Friend Sub pcCols(ByVal g As DataGridView, ByVal ParamArray mCols() As String)
        g.Columns.Clear()
        g.ReadOnly = False
        For Each c As String In mCols
            Dim p() As String = c.Split("|"c)
            Dim mEdit As Boolean = p(0).StartsWith("!")
            Dim n As String = p(0).TrimStart("!"c)
            Dim k As Integer = g.Columns.Add(n, p(1))
            g.Columns(k).Width = CInt(p(2))
            g.Columns(k).ReadOnly = Not mEdit
            g.Columns(k).SortMode = DataGridViewColumnSortMode.NotSortable
            If n.StartsWith("n") Then g.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub

    ''' <summary>Next number after the highest numeric value of field mField in table mFile.</summary>
    Friend Function pcNextNumber(ByVal mFile As String, ByVal mField As String) As String
        XUSE(mFile, "SHARE")
        sx_GoTop()
        Dim n As Double = 0
        Do While sx_Eof() = 0
            n = Math.Max(n, Val(sx_GetString(mField)))
            sx_Skip(1)
        Loop
        sx_Close()
        Return CStr(n + 1)
    End Function

    ''' <summary>Seek key of the lines of supplier document mNum of mCod on PCFMOV1 (A_TYPE "1" + A_CLIENT, 8 wide + A_NUMBER).</summary>
    Friend Function pcMovKey(ByVal mCod As String, ByVal mNum As String) As String
        Return "1" & Left(Trim(mCod) & Space(8), 8) & Trim(mNum)
    End Function

End Module
