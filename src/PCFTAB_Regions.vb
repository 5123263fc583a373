''' <summary>Regions: the code table screen of PCFTAB_Base on PCFREG (R_CODE, R_NAME).</summary>
Public Class PCFTAB_Regions
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFREG
        mTableName = "PCFREG" : mTitle = "Regions"
        mCodeField = "R_CODE" : mNameField = "R_NAME"
        mCodeLen = 4 : mNameLen = 30
        Me.Name = "PCFTAB_Regions"
    End Sub
End Class
