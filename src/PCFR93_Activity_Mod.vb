''' <summary>
''' The bill of materials at record mPointerA1 of PCFEDP, shown (mFunction "View") or changed
''' ("Modify") with the screen of PCFR92_Activity_New.
''' </summary>
Public Class PCFR93_Activity_Mod
    Inherits PCFR92_Activity_New

    Protected Overrides Function xMode() As String
        Return IIf(mFunction = "View", "View", "Modify")
    End Function

End Class
