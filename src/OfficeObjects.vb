' Stand-in for the COM GetObject(file) call under Mono: there is no COM, so the workbook the code
' asks for is opened in the Excel stand-in (Microsoft.Office.Interop.Excel.ApplicationClass), which
' reads the file and shows it when .Application.Visible is set. PCFK30_Spreadsheet and
' PCFK31_Orçamento_Excel call it after saving a quotation with SaveExcel.
Module OfficeObjects
    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        Return New Microsoft.Office.Interop.Excel.ApplicationClass().Workbooks.Open(PathName)
    End Function
End Module
