Imports System.IO
Imports Apollo.ApolloAPI

''' <summary>
''' Factory stocks: reads the stock list exported by the factory's system (a text file, one
''' product a line, "code;quantity", "," or tab also separate) and sets it beside the stock of each
''' product here (P_STK_INI + P_STK_QUA), with the difference; products missing on either side show
''' with zero there.
''' </summary>
Public Class PCFPRO_Leon

    Private Sub PCFPRO_Leon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        lFile.Text = xLang("Abra o ficheiro de stocks da fábrica", "Open the factory stock file", "Abra el fichero de stocks de la fábrica", "???")
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Using d As New OpenFileDialog
            d.Filter = "Text / CSV|*.txt;*.csv|*.*|*.*"
            If d.ShowDialog() <> DialogResult.OK Then Exit Sub
            lFile.Text = d.FileName
        End Using
        Show_Data()
    End Sub

    Private Sub cbDiff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDiff.CheckedChanged
        Show_Data()
    End Sub

    Private Sub Show_Data()
        ' Nothing loads until lFile holds the path of an existing file, so the prompt set on Load
        ' is skipped here.
        If Not File.Exists(lFile.Text) Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim mFab As New SortedDictionary(Of String, Double)
        For Each mLine As String In File.ReadAllLines(lFile.Text)
            ' The split limit of 2 cuts only at the first separator, so "AB1;12;x" leaves "12;x"
            ' as the quantity, which fails the numeric test and is skipped.
            Dim p() As String = mLine.Split(New Char() {";"c, ","c, ControlChars.Tab}, 2)
            If p.Length < 2 OrElse Trim(p(0)) = "" OrElse Not IsNumeric(Trim(p(1))) Then Continue For
            Dim c As String = UCase(Trim(p(0)).Trim(""""c))
            ' Repeated codes are summed, so the lines "a;2" and "A;3" give A = 5.
            mFab(c) = If(mFab.ContainsKey(c), mFab(c), 0) + xNumP(Trim(p(1)))
        Next
        ' Keeps only the header row before refilling.
        Grid1.Rows.Count = 1
        ' Holds every product code read here, so the second loop adds only the codes that exist in
        ' the factory file alone.
        Dim mSeen As New HashSet(Of String)
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim c As String = Trim(sx_GetString("P_PRODUCT"))
            Dim mOur As Double = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            Dim mF As Double = If(mFab.ContainsKey(c), mFab(c), 0)
            mSeen.Add(c)
            ' A row is skipped when both sides are zero. With cbDiff checked it is also skipped
            ' when the two sides are equal.
            If (mOur <> 0 Or mF <> 0) AndAlso Not (cbDiff.Checked AndAlso mOur = mF) Then xRow(c, sx_GetString("P_NAME"), mOur, mF)
            sx_Skip(1)
        Loop
        sx_Close()
        For Each kv In mFab
            ' These products have no record here, so the name is "???" and our stock is 0.
            If Not mSeen.Contains(kv.Key) Then xRow(kv.Key, "???", 0, kv.Value)
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub xRow(ByVal c As String, ByVal n As String, ByVal mOur As Double, ByVal mF As Double)
        ' The leading tab leaves column 0 empty. The difference is factory minus ours, so ours 10
        ' and factory 7 gives -3.
        Grid1.AddItem(vbTab & c & vbTab & n & vbTab & xFmtQ(mOur) & vbTab & xFmtQ(mF) & vbTab & xFmtQ(mF - mOur))
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
