''' <summary>Product Families: the code table screen of PCFTAB_Base on PCFFAM (F_CODE, F_NAME).</summary>
Public Class PCFTAB_Familias
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFFAM
        mTableName = "PCFFAM" : mTitle = "Product Families"
        mCodeField = "F_CODE" : mNameField = "F_NAME"
        mCodeLen = 6 : mNameLen = 35
        Me.Name = "PCFTAB_Familias"
    End Sub
End Class
