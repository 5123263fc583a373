' Stand-in for Crystal Reports for .NET, namespace CrystalDecisions.Shared: the export and print
' settings the program sets on a ReportDocument (see ReportDocument.vb for the report stand-in).
Namespace CrystalDecisions.Shared
    Public Enum ExportDestinationType
        NoDestination = 0
        DiskFile = 1
    End Enum
    ''' <summary>What Export writes: PDF, HTML, RTF/Word, CSV/Excel or plain text of the report's lines.</summary>
    Public Enum ExportFormatType
        NoFormat = 0
        CrystalReport = 1
        RichText = 2
        WordForWindows = 3
        Excel = 4
        PortableDocFormat = 5
        HTML32 = 6
        HTML40 = 7
        ExcelRecord = 8
        Text = 9
        CharacterSeparatedValues = 10
        TabSeperatedText = 11
    End Enum
    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class
    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String = ""
    End Class
    Public Class HTMLFormatOptions
        Public Property HTMLFileName As String = ""
        Public Property HTMLBaseFolderName As String = ""
        Public Property HTMLEnableSeparatedPages As Boolean
        Public Property HTMLHasPageNavigator As Boolean
    End Class
    Public Class PdfRtfWordFormatOptions
        Public Property UsePageRange As Boolean
        Public Property FirstPageNumber As Integer
        Public Property LastPageNumber As Integer
    End Class
End Namespace
