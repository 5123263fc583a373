Imports Apollo.ApolloAPI

''' <summary>
''' Serial numbers. From a document line (items of client documents PCF120 and supplier documents
''' PCF220: mMovRec is the PCFMOV record of the line) it records the serial numbers of the units of
''' that line, at most one per unit, warning when a unit enters that is already in stock or leaves
''' that is not. From the products list (mMovRec 0, mPointerP2 the PCFPRO record) it lists the
''' serial numbers of the product, or of every product, with the documents they came and went in,
''' and finds one by the part typed.
''' The numbers are kept in PCFSER (data folder), one record per unit and document line.
''' </summary>
Public Class PCF123_Serial_Numbers

    ''' <summary>
    ''' True when the form was opened from a document line (mMovRec above 0). It switches the form
    ''' between line mode, where serials are added and deleted, and find mode, which only lists
    ''' them.
    ''' </summary>
    Private xLine As Boolean
    ''' <summary>
    ''' Copied from the PCFMOV line at load. xType, xNum and xLinha together give the PCFSER2 key of
    ''' that line's serials.
    ''' </summary>
    Private xType, xDocTp, xNum, xLinha, xProd, xCli As String
    Private xDate As Object
    Private xQuant As Double

    ''' <summary>The serial numbers table, created in the data folder the first time it is needed.</summary>
    Friend Shared Function fPCFSER() As String
        ' The path is returned without an extension. The table and both its indexes are created
        ' only when neither a .DBF nor a .dbf file is found.
        Dim f As String = mPath1 & "PCFSER"
        If Not (IO.File.Exists(f & ".DBF") Or IO.File.Exists(f & ".dbf")) Then
            xCreateTable(f, "S_PRODUCT,C,12,0;S_SERIAL,C,30,0;S_TYPE,C,1,0;S_DOC_TP,C,1,0;S_NUMBER,C,8,0;S_LINHA,C,3,0;" &
                         "S_CLIENT,C,8,0;S_DATE,D,8,0;S_OPER,C,4,0", "PCFSER1=S_PRODUCT+S_SERIAL", "PCFSER2=S_TYPE+S_NUMBER+S_LINHA")
        End If
        Return f
    End Function

    Private Sub PCF123_Serial_Numbers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The hidden Rec column holds the PCFSER record number that btnDel_Click uses to go
        ' straight to the record.
        For Each c In New String() {"Serial Number", "Product", "Movement", "Doc", "Number", "Line", "Client/Supplier", "Date", "Rec"}
            Grid1.Columns.Add(c, c)
        Next
        Grid1.Columns("Rec").Visible = False
        xProd = ""
        If mMovRec > 0 Then
            xLine = True
            XUSE(fPCFMOV, "SHARE")
            sx_Go(mMovRec)
            xType = sx_GetString("A_TYPE") : xDocTp = sx_GetString("A_DOC_TP") : xNum = sx_GetString("A_NUMBER")
            xLinha = sx_GetString("A_LINHA") : xProd = sx_GetString("A_PRODUCT") : xCli = sx_GetString("A_CLIENT")
            ' The absolute value is used, so a line with quantity -2 still allows two serial
            ' numbers.
            xDate = xx_GetDateString("A_DATE") : xQuant = Math.Abs(sx_GetDouble("A_QUANT"))
            Dim xDesc As String = Trim(sx_GetString("A_DESC_1"))
            sx_Close()
            lblInfo.Text = IIf(xType = "1", "Supplier", "Client") & " document " & xDocTp & " " & Trim(xNum) & ", line " & xLinha & ": " &
                Trim(xProd) & " " & xDesc & vbCrLf & "Quantity: " & xQuant
        Else
            xLine = False
            If mPointerP2 > 0 Then
                XUSE(fPCFPRO, "SHARE")
                sx_Go(mPointerP2)
                ' Both statements after Then are conditional. If the record is at Eof, xProd stays
                ' empty and the label falls through to "All products".
                If Not sx_Eof() Then xProd = sx_GetString("P_PRODUCT") : lblInfo.Text = "Product " & Trim(xProd) & " " & Trim(sx_GetString("P_NAME"))
                sx_Close()
            End If
            If Trim(xProd) = "" Then lblInfo.Text = "All products"
            lblInfo.Text &= vbCrLf & "Type part of a serial number and Find to locate it"
            btnAdd.Text = "Find"
            btnDel.Visible = False
        End If
        xShow()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid each time. The seek positions at the first key of the line or product, or
    ''' at the top, and the loop stops at the first record outside that key.
    ''' </summary>
    Private Sub xShow()
        Grid1.Rows.Clear()
        Dim xFind As String = UCase(Trim(sSerial.Text))
        XUSE(fPCFSER, "SHARE")
        If xLine Then
            sx_SetOrder(sx_TagArea("PCFSER2"))
            sx_Seek(xType & xNum & xLinha)
        ElseIf Trim(xProd) <> "" Then
            sx_SetOrder(sx_TagArea("PCFSER1"))
            sx_Seek(xProd)
        Else
            sx_SetOrder(sx_TagArea("PCFSER1"))
            sx_GoTop()
        End If
        Do While Not sx_Eof()
            If xLine Then
                If sx_GetString("S_TYPE") & sx_GetString("S_NUMBER") & sx_GetString("S_LINHA") <> xType & xNum & xLinha Then Exit Do
            ElseIf Trim(xProd) <> "" AndAlso sx_GetString("S_PRODUCT") <> xProd Then
                Exit Do
            End If
            ' In line mode only rows for this line's client or supplier are shown. In find mode,
            ' rows whose serial contains the uppercased text are shown; an empty text matches
            ' every row, because InStr returns 1 for an empty search string.
            If (Not xLine Or sx_GetString("S_CLIENT") = xCli) And (xLine Or InStr(sx_GetString("S_SERIAL"), xFind) > 0) Then
                ' A row is "In" when exactly one of these holds: the type is "1", or the document
                ' type is "C". So type "1" with document type "F" is In, and type "1" with "C" is
                ' Out.
                Dim xIn As Boolean = (sx_GetString("S_TYPE") = "1") Xor (sx_GetString("S_DOC_TP") = "C")
                Grid1.Rows.Add(Trim(sx_GetString("S_SERIAL")), Trim(sx_GetString("S_PRODUCT")), IIf(xIn, "In", "Out"), sx_GetString("S_DOC_TP"),
                    Trim(sx_GetString("S_NUMBER")), sx_GetString("S_LINHA"), Trim(sx_GetString("S_CLIENT")),
                    Format(xx_GetDateString("S_DATE"), "d"), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' For example, "Serial Numbers (2 of 5)" means two of the line's five units have serials.
        If xLine Then Me.Text = "Serial Numbers (" & Grid1.Rows.Count & " of " & xQuant & ")"
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' In find mode this button is Find and only refreshes the list.
        If Not xLine Then xShow() : Exit Sub
        Dim s As String = UCase(Trim(sSerial.Text))
        If s = "" Then Exit Sub
        ' The count is of the grid rows shown, so it uses the same client filter as xShow.
        If Grid1.Rows.Count >= xQuant Then
            MsgBox("All the serial numbers of this line are entered", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        For Each r As DataGridViewRow In Grid1.Rows
            If r.Cells(0).Value = s Then MsgBox("Serial number already in this line", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        Next
        ' Units in and out of stock with this serial number, over every document.
        Dim nIn As Integer = 0, nOut As Integer = 0
        ' The serial is padded to the 30-character width of S_SERIAL, so the seek and the loop
        ' match the whole serial rather than a prefix.
        Dim xKey As String = xProd & Mid(s & Space(30), 1, 30)
        XUSE(fPCFSER, "SHARE")
        sx_SetOrder(sx_TagArea("PCFSER1"))
        sx_Seek(xKey)
        Do While Not sx_Eof() AndAlso sx_GetString("S_PRODUCT") & sx_GetString("S_SERIAL") = xKey
            If (sx_GetString("S_TYPE") = "1") Xor (sx_GetString("S_DOC_TP") = "C") Then nIn += 1 Else nOut += 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' Uses the same In/Out rule as xShow. A unit is in stock when it has more In rows than Out
        ' rows, for example two In and one Out.
        Dim xEntra As Boolean = (xType = "1") Xor (xDocTp = "C")
        If xEntra And nIn > nOut Then
            If MsgBox("Serial number " & s & " is already in stock. Record anyway?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        ElseIf Not xEntra And nIn <= nOut Then
            If MsgBox("Serial number " & s & " is not in stock. Record anyway?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        End If
        XUSE(fPCFSER, "RW")
        sx_AppendBlank()
        ' The blank record is locked before any field is written and unlocked only after the
        ' commit.
        sx_Rlock(sx_RecNo())
        sx_PutString("S_PRODUCT", xProd)
        sx_PutString("S_SERIAL", s)
        sx_PutString("S_TYPE", xType)
        sx_PutString("S_DOC_TP", xDocTp)
        sx_PutString("S_NUMBER", xNum)
        sx_PutString("S_LINHA", xLinha)
        sx_PutString("S_CLIENT", xCli)
        sx_PutDateString("S_DATE", xDate)
        sx_PutString("S_OPER", mOper)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        sSerial.Text = ""
        ' Reloading the grid updates the count in the title and the limit checked above.
        xShow()
        sSerial.Focus()
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If Grid1.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Delete serial number " & Grid1.CurrentRow.Cells(0).Value & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        ' The record number comes from the hidden column rather than from a fresh search, so a
        ' duplicated serial removes only the selected row.
        Dim xRec As Integer = Grid1.CurrentRow.Cells("Rec").Value
        XUSE(fPCFSER, "RW")
        sx_Go(xRec)
        sx_Rlock(xRec)
        sx_Delete()
        sx_Commit()
        sx_Unlock(xRec)
        sx_Close()
        xShow()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
