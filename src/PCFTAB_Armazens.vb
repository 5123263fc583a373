''' <summary>Warehouses: the code table screen of PCFTAB_Base on PCFARM (A_CODE, A_NAME).</summary>
Public Class PCFTAB_Armazens
    Inherits PCFTAB_Base

    ' The stock of a product is kept per warehouse in P_QUAN_A..P_QUAN_J, the n-th warehouse of this
    ' table (in record order) in the n-th of them, so the table holds at most ten.
    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFARM
        mTableName = "PCFARM" : mTitle = "Warehouses"
        mCodeField = "A_CODE" : mNameField = "A_NAME"
        mCodeLen = 2 : mNameLen = 30
        mMaxEntries = 10
        Me.Name = "PCFTAB_Armazens"
    End Sub
End Class
