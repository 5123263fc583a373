Imports System.IO
Imports Apollo.ApolloAPI

''' <summary>
''' Common part of the sales reports opened from the documents list (PCFMAP_152, 192, 193, 196,
''' 198, 199): a period and an optional client. Print reads the client document lines
''' (PCFMOV, A_TYPE "2", PCFMOV5 = date order) of the period, of the document types xTipos and not
''' cancelled, hands each one to xLinha of the report with its signed quantity xQty and net value
''' without VAT in base currency xNet (credit notes negative), and prints the temporary table
''' mTempFolder T0000nnn with report CR_PCFnnn (mPath8). The caller sets mRepName.
''' </summary>
Public Class PCFMAP_Periodo
    Protected xRpt As String = ""        ' report file, without folder
    Protected xTmp As String = ""        ' temporary table, without folder
    Protected xSpec As String = ""       ' its fields "NAME,T,len[,dec];..."
    Protected xTag As String = ""        ' its key (for reports that add up by key), or ""
    Protected xTipos As String = "FCD$"  ' document types read
    Protected aTmp, aMov, aPro As Integer
    Protected xQty, xNet As Double
    Private lCancel As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PCFMAP_Periodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        Label22.Text = Replace(Mid(Me.Name, 1, 10), "_", "")
        If Trim(mRepName) <> "" Then Me.Text = mRepName
    End Sub

    ''' <summary>Writes the current line of aMov to the temporary table aTmp.</summary>
    Protected Overridable Sub xLinha()
    End Sub

    ''' <summary>Runs on aTmp once every line is read (totals that need the whole period).</summary>
    Protected Overridable Sub xFim()
    End Sub

    ''' <summary>Field mField of the product of the current line ("" when not found); aMov stays current.</summary>
    Protected Function xPro(ByVal mField As String) As String
        Dim p As String = sx_GetString("A_PRODUCT")
        sx_Select(aPro)
        sx_Seek(p)
        Dim s As String = IIf(sx_Eof() OrElse sx_GetString("P_PRODUCT") <> p, "", sx_GetString(mField))
        sx_Select(aMov)
        Return s
    End Function

    ''' <summary>Positions aTmp on key k (the whole key), appending a record with the field/value pairs fv when missing.</summary>
    Protected Sub xAcha(ByVal k As String, ByVal ParamArray fv() As Object)
        sx_Select(aTmp)
        If sx_Seek(k) Then Exit Sub
        sx_AppendBlank()
        For i As Integer = 0 To fv.Length - 2 Step 2
            sx_PutString(fv(i), fv(i + 1))
        Next
    End Sub

    Protected Sub xSoma(ByVal mField As String, ByVal v As Double)
        sx_PutDouble(mField, sx_GetDouble(mField) + v)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        lCancel = False
        btnPrint.Enabled = False
        Dim w_file As String = mTempFolder & xTmp
        File.Delete(w_file & ".DBF") : File.Delete(w_file & ".CDX")
        Dim xCampos() As String = Split(xSpec, ";")
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, xCampos.Length)
        For Each c In xCampos
            Dim p() As String = Split(c, ",")
            sx_CreateField(p(0), p(1), CInt(p(2)), If(p.Length > 3, CInt(Val(p(3))), 0))
        Next
        sx_CreateExec()
        sx_Close()
        aTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        If xTag <> "" Then sx_IndexTag(w_file & ".CDX", "TmpCdx1", xTag, 0, 0, "") : sx_SetOrder(sx_TagArea("TmpCdx1"))
        aPro = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        aMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_SetSoftSeek(True)
        sx_Seek(DTOS(sDateFrom.Value))
        sx_SetSoftSeek(False)
        Dim xTo As String = DTOS(sDateTo.Value), xCli As String = Trim(sCliCode.Text), n As Integer = 0
        lExtract.Text = "Extracting..."
        Do While Not sx_Eof() AndAlso sx_GetString("A_DATE") <= xTo
            n += 1
            If n Mod 200 = 0 Then
                lExtract.Text = "Extracting... " & n : Application.DoEvents()
                If lCancel Then Exit Do
            End If
            Dim mTp As String = sx_GetString("A_DOC_TP")
            If sx_GetString("A_TYPE") = "2" AndAlso mTp <> "" AndAlso InStr(xTipos, mTp) > 0 AndAlso sx_GetString("A_STATUS") <> "D" _
                AndAlso (xCli = "" Or Trim(sx_GetString("A_CLIENT")) = xCli) Then
                Dim xSig As Integer = IIf(mTp = "C", -1, 1), xCambio As Double = sx_GetDouble("A_CAMBIO")
                xQty = xSig * sx_GetDouble("A_QUANT")
                xNet = xSig * xCalcItem(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"),
                    sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), sx_GetString("A_MOEDA"), xCambio)
                If xCambio > 0 Then xNet = Math.Round(xNet * xCambio, 2)
                xLinha()
                sx_Commit()
                sx_Select(aMov)
            End If
            sx_Skip(1)
        Loop
        sx_Select(aTmp)
        If Not lCancel Then xFim()
        sx_Select(aTmp)
        Dim nRows As Integer = sx_RecCount()
        sx_Select(aMov) : sx_Close()
        sx_Select(aPro) : sx_Close()
        sx_Select(aTmp) : sx_Close()
        btnPrint.Enabled = True
        lExtract.Text = ""
        If lCancel Then Exit Sub
        If nRows = 0 Then MsgBox("No transactions for the selected dates", MsgBoxStyle.Information) : Exit Sub
        mReport = mPath8 & xRpt
        mRepName = Me.Text & " " & sDateFrom.Text & " - " & sDateTo.Text
        mSubRep = "" : mPrtFilter = "" : mSubFilter = "" : mChangeSeq = True : mSelectedSort = ""
        If Not File.Exists(mReport) Then MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical) : Exit Sub
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If Not btnPrint.Enabled Then lCancel = True Else Me.Close()
    End Sub
End Class
