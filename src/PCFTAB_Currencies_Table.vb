''' <summary>Currencies: the code table screen of PCFTAB_Base on PCFCMB (C_MOEDA, C_NAME).</summary>
Public Class PCFTAB_Currencies_Table
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFCMB
        mTableName = "PCFCMB" : mTitle = "Currencies"
        mCodeField = "C_MOEDA" : mNameField = "C_NAME"
        mCodeLen = 3 : mNameLen = 30
        Me.Name = "PCFTAB_Currencies_Table"
    End Sub
End Class
