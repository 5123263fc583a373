''' <summary>Alternative Product IDs: the code table screen of PCFTAB_Base on PCFTAB (T_CODE, T_DESCR).</summary>
Public Class PCFTAB_Referencias
    Inherits PCFTAB_Base

    ' Kept in the small code tables file PCFTAB as table "A", beside the generic references ("X")
    ' and the other tables of PCFTAB_Tabelas.
    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFTAB
        mTableName = "PCFTAB" : mTitle = "Alternative Product IDs"
        mCodeField = "T_CODE" : mNameField = "T_DESCR"
        mCodeLen = 12 : mNameLen = 40
        mTabId = "A"
        Me.Name = "PCFTAB_Referencias"
    End Sub
End Class
