' Stand-in for VFPToolkit for .NET (Visual FoxPro functions for .NET programs).
' Only what the program calls: VFPToolkit.dates.Month and .Year, done for real.
' (The files' other imports of it, VFPToolkitNET, VFPToolkit.strings, VfpToolkit.Compatibility,
' bring in nothing the code uses; no class named strings/math is defined, so Math.Round etc. stay unambiguous.)
Namespace VFPToolkit
    Public NotInheritable Class dates
        Public Shared Function Month(ByVal d As Date) As Integer
            Return d.Month
        End Function
        Public Shared Function Year(ByVal d As Date) As Integer
            Return d.Year
        End Function
    End Class
End Namespace
