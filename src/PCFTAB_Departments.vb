''' <summary>Departments: the code table screen of PCFTAB_Base on PCFDPT (A_CODE, A_NAME).</summary>
Public Class PCFTAB_Departments
    Inherits PCFTAB_Base

    Public Sub New()
        MyBase.New()
        mTable = Function() fPCFDPT
        mTableName = "PCFDPT" : mTitle = "Departments"
        mCodeField = "A_CODE" : mNameField = "A_NAME"
        mCodeLen = 2 : mNameLen = 30
        Me.Name = "PCFTAB_Departments"
    End Sub
End Class
