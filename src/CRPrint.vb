' Shows a Crystal Reports file in a maximized viewer form, with page navigation, search, print,
' export and e-mail. On load, the form checks that the report file named by the shared mReport
' exists and then calls xPrint. xPrint points every database table at its data folder, applies the
' filter, section suppression, header texts and grouping taken from shared settings, and binds the
' report to CRView1. The sSequence combo lets the user regroup the open report by any of its sort
' fields. Every exit path clears the shared print settings so the next report starts from
' defaults.
Imports Infragistics.Win.UltraWinToolbars
Imports System.Windows.Forms
Imports System.ComponentModel

Public Class CRPrint
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The loaded report. xPrint replaces it with a fresh document, and the exit paths close it.
    ''' </summary>
    Public oRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
    ''' <summary>
    ''' Index of the report's main table within oRpt.Database.Tables, found by xPrint. The value 99
    ''' means no table starting with T or F was found. sSequence_ValueChanged reuses this index, so
    ''' xPrint must run first.
    ''' </summary>
    Dim mFichPrincipal%

    Private Sub CRPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        me.Text = "RobotNet - Report Viewer " & mReport
        mSelectedSort = ""
        CRView1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        CRView1.ShowLogo = False
        Me.MaximizeBox = True
        Me.WindowState = FormWindowState.Maximized
        C1SizerLight1.ResizeFonts = False
        ' The logo is copied into the temp folder, overwriting any older copy. If no logo exists,
        ' the user is only told how to supply one, and loading carries on.
        If IO.File.Exists(mPath1 & "Logo.jpg") Then
            IO.File.Copy(mPath1 & "Logo.jpg", mTempFolder & "Logo.jpg", True)
            ' When mEnvironment equals that literal, the logo is also copied to two fixed drive
            ' paths.
            If mEnvironment = "Desenvolvimento" Then
                IO.File.Copy(mPath1 & "Logo.jpg", "C:\L2000Temp\Logo.jpg", True)
                IO.File.Copy(mPath1 & "Logo.jpg", "E:\L2000Temp\Logo.jpg", True)
            End If
        Else
            mMsg = ""
            mMsg = mMsg & "To print your company logo on the RobotNet reports you will need" & vbCrLf
            mMsg = mMsg & "to create a file named Logo.jpg with around 350 x 150 pixels" & vbCrLf
            mMsg = mMsg & "3.5 x 1.8 cm approximately (200 ppp) and place it in " & mPath1
            MsgBox(mMsg, MsgBoxStyle.Information, mSystemName)
        End If
        ' The sort selector is only offered when re-sorting is allowed for this report.
        If Not mChangeSeq Then
            sSequence.Visible = False
        End If
        ' A missing report file clears the shared settings, just as closing the form does, so a
        ' later report is not affected.
        If IO.File.Exists(mReport) Then
            xPrint()
        Else
            mSelectedSort = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSubRep = ""
            mSubRep2 = ""
            mSubFilter = ""
            mSummary = False
            mRepName = ""
            MsgBox("Report " & mReport & " does not exist!", MsgBoxStyle.Critical)
            Dispose()
        End If
    End Sub
    
    Private Sub CRPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mSelectedSort = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSubRep = ""
        mSubRep2 = ""
        mSubFilter = ""
        mSummary = False
        mRepName = ""
        oRpt.Close()
        Cursor = Cursors.Arrow
    end Sub
    
    ''' <summary>
    ''' Builds and displays the report. The steps run in order: load the file, relocate tables, set
    ''' the filter, suppress sections, set header texts, regroup, refresh, fill the sort combo,
    ''' patch subreports, then bind to the viewer. A load failure shows the exception text and
    ''' leaves the viewer unbound.
    ''' </summary>
    Public Function xPrint()
        Cursor = Cursors.WaitCursor
        oRpt = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            oRpt.Load(mReport)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Cursor = Cursors.Arrow
            Exit Function
        End Try
        ' Every report handled here is expected to contain a text object named RepName, which
        ' receives the report title.
        CType(oRpt.ReportDefinition.ReportObjects.Item("RepName"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mRepName
        mFichPrincipal = 99
        Dim xfic As String
        Dim sx As Object = 0
        Dim i As Integer, ix As Integer, fx As Object
        ' The chosen sort is kept in fx, which is later used both to pick header suppression and
        ' as the field name for regrouping.
        fx = mSelectedSort
        ' Each table's location is chosen by its name. "Products" goes to a fixed database in the
        ' temp folder. Names starting with T or F go to .dbf files in the temp folder and mark the
        ' main table. Names that occur inside the string "PCFOPE" go to mPath3. All other names go
        ' to mPath1.
        For i = 0 To oRpt.Database.Tables.Count - 1
            xfic = oRpt.Database.Tables(i).Name
            If xfic = "Products" Then
                oRpt.Database.Tables(i).Location = mTempFolder & "T0000PR4.mdb"
            ElseIf Mid(xfic, 1, 1) = "T" Or Mid(xfic, 1, 1) = "F" Then
                oRpt.Database.Tables(i).Location = mTempFolder & xfic & ".dbf"
                mFichPrincipal = i
            ElseIf InStr("PCFOPE", xfic) > 0 Then
                oRpt.Database.Tables(i).Location = mPath3 & xfic & ".dbf"
                ' sx records the index of the last table that is neither Products nor a T/F table.
                ' It stays 0 when no such table exists.
                sx = i
            Else
                oRpt.Database.Tables(i).Location = mPath1 & xfic & ".dbf"
                sx = i
            End If
        Next
        ' This is the fallback when no T/F table exists. For example, with tables [Products, CLI,
        ' ART], the loop never sets mFichPrincipal, sx ends at 2, and the ART table becomes the
        ' main table.
        If mFichPrincipal = 99 Then
            mFichPrincipal = sx
        End If
        oRpt.RecordSelectionFormula = mPrtFilter
        ' This sales report loses area 6 when mGraficos is "n".
        If mReport = mPath8 & "CR_PCF265_Sales.rpt" And mGraficos = "n" Then
            oRpt.ReportDefinition.Areas.Item(6).AreaFormat.EnableSuppress = True
        End If
        ' In summary mode, these listed reports hide their detail section, leaving only group and
        ' total lines.
        If mReport = mPath8 & "CR_PCF264.rpt" Or mReport = mPath8 & "CR_PCF150.rpt" Or mReport = mPath8 & "CR_PCF190.rpt" Or mReport = mPath8 & "CR_PCF191.rpt" Or mReport = mPath8 & "CR_PCF195.rpt" Then
            If mSummary Then
                oRpt.ReportDefinition.Areas.Item("DetailArea1").AreaFormat.EnableSuppress = True
            End If
        End If
        ' For both variants of this report, mOmmitTotals hides the first group's header and
        ' footer.
        If mReport = mPath8 & "CR_PCF192X.rpt" Or mReport = mPath8 & "CR_PCF192.rpt" Then
            If mOmmitTotals Then
                oRpt.ReportDefinition.Areas.Item("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                oRpt.ReportDefinition.Areas.Item("GroupFooterArea1").AreaFormat.EnableSuppress = True
            End If
        End If
        If mReport = mPath8 & "CR_PCFR71.rpt" Then
            ' The second group level is shown only when subtotals are requested.
            If Not mSubTotais Then
                oRpt.ReportDefinition.Areas.Item("GroupHeaderArea2").AreaFormat.EnableSuppress = True
                oRpt.ReportDefinition.Areas.Item("GroupFooterArea2").AreaFormat.EnableSuppress = True
            End If
        End If
        
        ' Reports are matched here by a code inside the file path, not by the full path. This one
        ' fills five company text objects. The other matches below fill only CompanyId.
        If InStr(mReport, "PCF170") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
            oRpt.ReportDefinition.ReportObjects("CompanyId1").Text = mCompanyId1
            oRpt.ReportDefinition.ReportObjects("CompanyId2").Text = mCompanyId2
            oRpt.ReportDefinition.ReportObjects("CompanyId3").Text = mCompanyId3
            oRpt.ReportDefinition.ReportObjects("CompanyId4").Text = mCompanyId4
        End If
        If InStr(mReport, "PCF272") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        If InStr(mReport, "PCF280") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        If InStr(mReport, "PCFL70") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        If InStr(mReport, "PCFF70") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        If InStr(mReport, "PCFR70") > 0 Or InStr(mReport, "PCFR72") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        If InStr(mReport, "PCFK70") > 0 Or InStr(mReport, "PCFK71") > 0 Or InStr(mReport, "PCFK73") > 0 Or InStr(mReport, "PCFK74") > 0 Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        If InStr(mReport, "Customized") Then
            CType(oRpt.ReportDefinition.ReportObjects.Item("CompanyId"), CrystalDecisions.CrystalReports.Engine.TextObject).Text = mCompanyId
        End If
        ' For these customer reports, sorting by NAME or CODE hides the first group's header and
        ' footer.
        If InStr(mReport, "PCFCLI1") > 0 Or InStr(mReport, "PCFCLI2") > 0 Then
            If fx = "NAME" Or fx = "CODE" Then
                oRpt.ReportDefinition.Areas.Item("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                oRpt.ReportDefinition.Areas.Item("GroupFooterArea1").AreaFormat.EnableSuppress = True
            End If
        End If
        ' The six Prc text objects take their captions from mCol1 to mCol6. Any missing object
        ' would fail at the Text assignment.
        If mReport = mPath8 & "CR_PCFPRO1.rpt" Or mReport = mPath8 & "CR_PCFPRO4.rpt" Then
            Dim xPrc1 As CrystalDecisions.CrystalReports.Engine.TextObject = oRpt.ReportDefinition.ReportObjects.Item("Prc1")
            Dim xPrc2 As CrystalDecisions.CrystalReports.Engine.TextObject = oRpt.ReportDefinition.ReportObjects.Item("Prc2")
            Dim xPrc3 As CrystalDecisions.CrystalReports.Engine.TextObject = oRpt.ReportDefinition.ReportObjects.Item("Prc3")
            Dim xPrc4 As CrystalDecisions.CrystalReports.Engine.TextObject = oRpt.ReportDefinition.ReportObjects.Item("Prc4")
            Dim xPrc5 As CrystalDecisions.CrystalReports.Engine.TextObject = oRpt.ReportDefinition.ReportObjects.Item("Prc5")
            Dim xPrc6 As CrystalDecisions.CrystalReports.Engine.TextObject = oRpt.ReportDefinition.ReportObjects.Item("Prc6")
            xPrc1.Text = mCol1
            xPrc2.Text = mCol2
            xPrc3.Text = mCol3
            xPrc4.Text = mCol4
            xPrc5.Text = mCol5
            xPrc6.Text = mCol6
        End If
        ' Regrouping is done by setting group 0's condition field to the field named by the
        ' selected sort, taken from the main table. This requires the report to have at least one
        ' group and the main table to have that field.
        If mSelectedSort <> "" Then
            Dim xfic2 As String
            xfic2 = oRpt.Database.Tables(mFichPrincipal).Name
            Dim iX2 As Object = oRpt.DataDefinition.SortFields
            Dim fl As CrystalDecisions.CrystalReports.Engine.FieldDefinition
            fl = oRpt.Database.Tables(mFichPrincipal).Fields.Item(fx)
            oRpt.DataDefinition.Groups.Item(0).ConditionField = fl
        End If
        ' Refresh runs after all definition changes so that the report reads its data with the new
        ' locations, filter and grouping.
        oRpt.Refresh()
        ' The combo is rebuilt from the report's own sort field names. MaxDropDownItems equals the
        ' count, so all entries show at once. With no sort fields, the combo keeps its previous
        ' items.
        Dim iX3 As Integer = oRpt.DataDefinition.SortFields.Count
        If iX3 > 0 Then
            sSequence.Items.Clear()
            For ix = 0 To iX3 - 1
                sSequence.Items.Add(oRpt.DataDefinition.SortFields.Item(ix).Field.Name)
            Next
            sSequence.Text = mSelectedSort
            sSequence.MaxDropDownItems = iX3
        End If
        ' Each named subreport gets the same table relocation, and optionally its own filter,
        ' through OpenSubreport.
        If mSubRep <> "" Then
            Dim subRep As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            OpenSubreport(mSubRep)
        End If
        If mSubRep2 <> "" Then
            Dim subRep As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            OpenSubreport(mSubRep2)
        End If
        ' The viewer gets the filter as well as the report, so both carry the same selection.
        CRView1.ReportSource = oRpt
        CRView1.SelectionFormula = mPrtFilter
        CRView1.Focus()
        ' Landscape reports open at 120 percent zoom and portrait ones at 150 percent.
        If oRpt.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape Then
            CRView1.Zoom(120)
        Else
            CRView1.Zoom(150)
        End If
        CRView1.Refresh()
        Cursor = Cursors.Arrow
    End Function

    Private Sub Toolbar3_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar3.ToolClick
        Dim xVal As Object
        ' Toolbar buttons are told apart by their Key strings, which must match the keys set on
        ' Toolbar3.
        Select Case e.Tool.Key
            Case Is = "Help"
                MsgBox("Not implemented yet")
            Case Is = "Prev Page"
                CRView1.ShowPreviousPage()
            Case Is = "Next Page"
                CRView1.ShowNextPage()
            Case Is = "Return"
                ' Return clears the shared settings and closes the report before disposing the
                ' form, the same steps as the Escape key.
                mSelectedSort = ""
                mPrtFilter = ""
                mChangeSeq = True
                mSubRep = ""
                mSubRep2 = ""
                mSubFilter = ""
                mSummary = False
                mRepName = ""
                Cursor = Cursors.Arrow
                oRpt.Close()
                Dispose()
            Case Is = "First Page"
                CRView1.ShowFirstPage()
            Case Is = "Last Page"
                CRView1.ShowLastPage()
            Case Is = "Search"
                ' Whatever the user types, including an empty reply from a cancelled box, is
                ' passed straight to the viewer's text search.
                xVal = InputBox("Search text in the report currently on the screen", "RobotNet")
                CRView1.SearchForText(xVal)
            Case Is = "Page Width"
                ' A zoom factor of 1 is the viewer's page-width setting, not 1 percent.
                CRView1.Zoom(1)
            Case Is = "Print"
                CRView1.PrintReport()
            Case Is = "Export"
                CRView1.ExportReport()
            Case Is = "Email"
                ' The e-mail form is opened modally only after the PDF has been written to the
                ' attachment path that xExportToPDF stores in mAttachFileName. mFunction is also
                ' set before the form opens.
                xExportToPDF()
                mFunction = "Mail Report"
                Dim f As New PCFEML
                f.ShowDialog()
        End Select
    End Sub

    ''' <summary>
    ''' Finds a subreport by its object name in the main report and relocates its tables. A T/F
    ''' first letter sends a table to the temp folder, and any other name goes to mPath1. If the
    ''' name refers to some other kind of object, nothing happens.
    ''' </summary>
    Private Sub OpenSubreport( _
    ByVal reportObjectName As String)

        ' Open the subreport object. 
        Dim subreportObject As CrystalDecisions.CrystalReports.Engine.SubreportObject
        Dim subreportDocument As Object
        Dim i As Object
        Dim xTbl As String
        If TypeOf oRpt.ReportDefinition.ReportObjects(reportObjectName) _
            Is CrystalDecisions.CrystalReports.Engine.SubreportObject Then
            subreportObject = oRpt.ReportDefinition.ReportObjects(reportObjectName)
            subreportDocument = subreportObject.OpenSubreport( _
                subreportObject.SubreportName)

            Dim intemp As Integer
            For intemp = 0 To (subreportDocument.Database.Tables.Count - 1)
                i = subreportDocument.Database.Tables(intemp).Name
                xTbl = Mid(i, 1, 1)

                If xTbl = "T" Or xTbl = "F" Then
                    subreportDocument.Database.Tables(intemp).Location = mTempFolder & i & ".dbf"
                Else
                    subreportDocument.Database.Tables(intemp).Location = mPath1 & i & ".dbf"
                End If
            Next

            ' A subreport filter is applied only when mSubFilter contains more than blanks.
            ' Otherwise the subreport keeps its saved selection.
            If Trim(mSubFilter) <> "" Then
                'Apply the filter to the subrpt(s)
                subreportDocument.RecordSelectionFormula = mSubFilter
            End If

        End If
    End Sub

    Private Sub CRPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key code 27 is Escape, which closes the viewer the same way as the Return button.
        If e.KeyCode = 27 Then
            mSelectedSort = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSubRep = ""
            mSubRep2 = ""
            mSubFilter = ""
            mSummary = False
            mRepName = ""
            Cursor = Cursors.Default
            oRpt.Close()
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' This handler also resets the shared settings and the cursor on close.
    ''' </summary>
    Private Sub CRPrint_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        mSelectedSort = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSubRep = ""
        mSubRep2 = ""
        mSummary = False
        mRepName = ""
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Regroups the open report by the field chosen in sSequence, then redraws the viewer. Nothing
    ''' is regrouped when re-sorting is disabled or the text is empty, but the viewer is still
    ''' refreshed.
    ''' </summary>
    Private Sub sSequence_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSequence.ValueChanged
        Dim xSeq As Object = sSequence.Text
        Dim xfic2$
        If mChangeSeq And xSeq <> "" Then
            ' For this product report, only the FAM sort shows the first group's header and
            ' footer.
            If mReport = mPath8 & "CR_PCFPRO1.rpt" Then
                If xSeq = "FAM" Then
                    oRpt.ReportDefinition.Areas.Item("GroupHeaderArea1").AreaFormat.EnableSuppress = False
                    oRpt.ReportDefinition.Areas.Item("GroupFooterArea1").AreaFormat.EnableSuppress = False
                Else
                    oRpt.ReportDefinition.Areas.Item("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                    oRpt.ReportDefinition.Areas.Item("GroupFooterArea1").AreaFormat.EnableSuppress = True
                End If
            End If
            If mReport = mPath8 & "CR_PCFCLI1.rpt" Or mReport = mPath8 & "CR_PCFCLI2.rpt" Then
                ' For the customer reports, any value starting with CODE hides the group sections.
                ' So does NAME.
                If xSeq = "NAME" Or Mid(xSeq, 1, 4) = "CODE" Then
                    oRpt.ReportDefinition.Areas.Item("GroupHeaderArea1").AreaFormat.EnableSuppress = True
                    oRpt.ReportDefinition.Areas.Item("GroupFooterArea1").AreaFormat.EnableSuppress = True
                Else
                    oRpt.ReportDefinition.Areas.Item("GroupHeaderArea1").AreaFormat.EnableSuppress = False
                    oRpt.ReportDefinition.Areas.Item("GroupFooterArea1").AreaFormat.EnableSuppress = False
                End If
            End If

            xfic2 = oRpt.Database.Tables(mFichPrincipal).Name
            Dim iX2 As Object = oRpt.DataDefinition.SortFields
            Dim fl As CrystalDecisions.CrystalReports.Engine.FieldDefinition
            ' The selected text is used directly as a field name of the main table found by
            ' xPrint.
            fl = oRpt.Database.Tables(mFichPrincipal).Fields.Item(xSeq)
            oRpt.DataDefinition.Groups.Item(0).ConditionField = fl
        End If
        CRView1.RefreshReport()
        CRView1.Focus()
        CRView1.Refresh()
    End Sub

    Public Function xSendByFax()

    End Function

    Private Sub ExportToHTML(ByVal file As String, _
    ByVal seperatePages As Boolean, _
    ByVal pageNavigator As Boolean)
        Dim HTMLOpts As New CrystalDecisions.Shared.HTMLFormatOptions()
        Dim options As New CrystalDecisions.Shared.ExportOptions()
        Dim destinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()

        ' The HTML file name and page-splitting choice are stored in HTMLOpts before the export.
        HTMLOpts.HTMLFileName = file
        HTMLOpts.HTMLEnableSeparatedPages = seperatePages

        Me.oRpt.ExportOptions.ExportDestinationType = _
                    CrystalDecisions.Shared.ExportDestinationType.DiskFile
        Me.oRpt.ExportOptions.ExportFormatType = _
                    CrystalDecisions.Shared.ExportFormatType.HTML40
        Me.oRpt.Export()
    End Sub

    Public Function xSendByMail()

    End Function

    ''' <summary>
    ''' Writes the current report as a PDF file named attach.pdf in the temp folder and stores that
    ''' path in mAttachFileName for the e-mail form.
    ''' </summary>
    Public Function xExportToPDF()
        mAttachFileName = mTempFolder & "attach.pdf"
        Dim ExpPdf As New CrystalDecisions.Shared.ExportOptions
        Dim dfd As New CrystalDecisions.Shared.DiskFileDestinationOptions
        Dim pdf As New CrystalDecisions.Shared.PdfRtfWordFormatOptions

        dfd.DiskFileName = mAttachFileName
        ' ExpPdf is pointed at the report's own export options, so the With block below configures
        ' oRpt directly, and the new ExportOptions created above is dropped.
        ExpPdf = oRpt.ExportOptions
        With ExpPdf
            .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            .DestinationOptions = dfd
            .FormatOptions = pdf
        End With
        oRpt.Export()
    End Function

    
End Class
