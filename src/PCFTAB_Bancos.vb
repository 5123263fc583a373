''' <summary>Banks: the code table screen of PCFTAB_Base on PCFBAN (B_CODE, B_NAME).</summary>
Public Class PCFTAB_Bancos
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFBAN
        mTableName = "PCFBAN" : mTitle = "Banks"
        mCodeField = "B_CODE" : mNameField = "B_NAME"
        mCodeLen = 6 : mNameLen = 35
        Me.Name = "PCFTAB_Bancos"
    End Sub
End Class
