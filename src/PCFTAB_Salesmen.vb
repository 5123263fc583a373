''' <summary>Salespeople: the code table screen of PCFTAB_Base on PCFVEN (A_CODE, A_NAME).</summary>
Public Class PCFTAB_Salesmen
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFVEN
        mTableName = "PCFVEN" : mTitle = "Salespeople"
        mCodeField = "A_CODE" : mNameField = "A_NAME"
        mCodeLen = 4 : mNameLen = 30
        Me.Name = "PCFTAB_Salesmen"
    End Sub
End Class
