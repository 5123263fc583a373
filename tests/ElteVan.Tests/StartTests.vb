Imports System.Windows.Forms
Imports ElteVan

''' <summary>Start, database creation, login, operators (issue: start and system screens).</summary>
<Collection("program")>
Public Class StartTests

    <Fact>
    Public Sub FirstStartCreatesTheDatabaseAndTheFirstOperatorLogsIn()
        Dim f = FirstStart()
        Assert.True(File.Exists(fPCFOPE & ".DBF"))
        Assert.Equal("Test Company Ltd", mCompany)
        ' the D_PATHs were saved: the next start reads them
        sx_Use(fPCFDIR & ".DBF", "PCFENG", OPEN_READONLY, SDEFOX)
        Assert.Equal(Trim(mPath1), Trim(sx_GetString("D_PATH1")) & "\")
        sx_Close()
        Using New Ui()
            LogIn(f, Oper, "WRONG")
            Assert.Equal("Password invalid.", mMsg)
            Assert.Null(F180)
            LogIn(f, Oper, Pass)
        End Using
        Assert.NotNull(F180)
        Assert.True(F180.Visible)
        F180.Dispose() : F180 = Nothing
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AnUnknownOperatorIsRefused()
        Dim f = FirstStart()
        Using New Ui()
            f.sOper.Text = "NOBO"
            Ui.Raise(f, "sPass_Enter")
            Assert.Equal("Operator code invalid", mMsg)
            f.sPass.Text = Pass
            Ui.Raise(f, "sPass_KeyPress", New Windows.Forms.KeyPressEventArgs(ChrW(13)))
        End Using
        Assert.Null(F180)
        f.Dispose()
    End Sub
End Class
