''' <summary>
''' Reel cuts control (toolbar of PCF180): the document lines of the period cut from a reel
''' (A_BOBINE), with the reel's initial quantity, the total cut (B_CORTES) and what is left, by
''' reel (PCFBOB, report CR_PCF193). Shipping documents are included.
''' </summary>
Public Class PCFMAP_193_Controlo_de_Cortes
    Private aBob As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        xRpt = "CR_PCF193.rpt" : xTmp = "T0000193" : xTipos = "FCD$G"
        xSpec = "BOBINE,C,15;PRODUCT,C,12;NUMBER,C,8;DOC_TP,C,1;DATA,D,8;CLIENT,C,8;QUANT,N,12,3;QTY_INI,N,12,3;CORTES,N,12,3;SALDO,N,12,3"
    End Sub

    Protected Overrides Sub xLinha()
        Dim b As String = sx_GetString("A_BOBINE")
        If Trim(b) = "" Then Exit Sub
        Dim v() As String = {sx_GetString("A_PRODUCT"), sx_GetString("A_NUMBER"), sx_GetString("A_DOC_TP"), sx_GetString("A_CLIENT")}
        Dim d As Date = xx_GetDateString("A_DATE"), xIni, xCor As Double
        If aBob = 0 Then aBob = XUSE(fPCFBOB, "SHARE") : sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Select(aBob)
        If sx_Seek(v(0) & Mid(b, 1, 15)) Then xIni = sx_GetDouble("B_QTY_INI") : xCor = sx_GetDouble("B_CORTES")
        sx_Select(aTmp)
        sx_AppendBlank()
        sx_PutString("BOBINE", b) : sx_PutString("PRODUCT", v(0)) : sx_PutString("NUMBER", v(1)) : sx_PutString("DOC_TP", v(2))
        sx_PutString("CLIENT", v(3)) : sx_PutDateString("DATA", d) : sx_PutDouble("QUANT", xQty)
        sx_PutDouble("QTY_INI", xIni) : sx_PutDouble("CORTES", xCor) : sx_PutDouble("SALDO", xIni - xCor)
    End Sub

    Private Sub PCFMAP_193_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If aBob <> 0 Then sx_Select(aBob) : sx_Close()
    End Sub
End Class
