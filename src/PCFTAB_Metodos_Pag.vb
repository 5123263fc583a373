''' <summary>Payment Methods: the code table screen of PCFTAB_Base on PCFMET (C_CODE, C_NAME).</summary>
Public Class PCFTAB_Metodos_Pag
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFMET
        mTableName = "PCFMET" : mTitle = "Payment Methods"
        mCodeField = "C_CODE" : mNameField = "C_NAME"
        mCodeLen = 4 : mNameLen = 30
        Me.Name = "PCFTAB_Metodos_Pag"
    End Sub
End Class
