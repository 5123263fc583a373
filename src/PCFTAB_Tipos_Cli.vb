''' <summary>Client Types: the code table screen of PCFTAB_Base on PCFTIP (T_CODE, T_NAME).</summary>
Public Class PCFTAB_Tipos_Cli
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFTIP
        mTableName = "PCFTIP" : mTitle = "Client Types"
        mCodeField = "T_CODE" : mNameField = "T_NAME"
        mCodeLen = 2 : mNameLen = 35
        Me.Name = "PCFTAB_Tipos_Cli"
    End Sub
End Class
