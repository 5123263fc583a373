Imports System.Windows.Forms

''' <summary>
''' Employees: number and name, kept in the small code tables file PCFTAB as table "E"; listed,
''' added and modified like the other code tables (PCFTAB_Base).
''' </summary>
Public Class PCFEMP_Lista_Empregados
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        mTable = Function() fPCFTAB
        mTableName = "PCFTAB" : mTitle = "Employees"
        mCodeField = "T_CODE" : mNameField = "T_DESCR"
        mCodeLen = 6 : mNameLen = 40
        mTabId = "E"
    End Sub
End Class
