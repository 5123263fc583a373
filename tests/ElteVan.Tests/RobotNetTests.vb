Imports ElteVan

''' <summary>The shared procedures of the RobotNet modules that the jobs rest on.</summary>
<Collection("program")>
Public Class RobotNetTests

    <Fact>
    Public Sub PasswordEncodingIsItsOwnInverseAndKeepsEightCharacters()
        xPass(Mid("PW" & Space(8), 1, 8))
        Dim stored = w_password
        Assert.NotEqual("PW", Trim(stored))
        ' Login1 compares Mid(Trim(O_PASS) & Space(8), 1, 8) with the encoded typed password
        xPass(Mid(Trim(stored) & Space(8), 1, 8))
        Assert.Equal("PW", w_password)
    End Sub

    <Fact>
    Public Sub ItemValueAppliesCascadeDiscountsThenTax()
        Dim liq = xCalcItem(2, 100, 10, 5, 0, 0, "", 23, "", 1)
        Assert.Equal(171.0, CDbl(liq))
        Assert.Equal(200.0, CDbl(mGross))
        Assert.Equal(29.0, CDbl(mDesctAmt))
        Assert.Equal(39.33, CDbl(mIvaAmt))
        ' a price with tax included ("-") is brought back to its value without tax
        xCalcItem(1, 123, 0, 0, 0, 0, "-", 23, "", 1)
        Assert.Equal(100.0, CDbl(mLiq))
        Assert.Equal(23.0, CDbl(mIvaAmt))
    End Sub

    <Fact>
    Public Sub NotesAreSavedAndReadBackByTypeAndKey()
        FirstStart().Dispose()
        xSaveNotes("C", "00000001", "First line" & vbCrLf & "second line")
        xSaveNotes("C", "00000003", "other client")
        xGetNotes("C", "00000001")
        Assert.Equal("First line" & vbCrLf & "second line", Trim(mNotesText))
        ' a key with no note gives no text, not the note of the next key
        xGetNotes("C", "00000002")
        Assert.Equal("", Trim(mNotesText))
    End Sub
End Class
