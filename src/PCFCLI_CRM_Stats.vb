' Builds a bar-style statistics chart that counts activity records by status, optionally filtered
' by client, salesperson, campaign and a date range. On load the form fills the three filter
' pickers from their tables, then runs xCalc and xShowGraph. xCalc scans the activity table,
' stores six status counters and their maximum in shared fields, and shows them in text boxes.
' xShowGraph reads those fields plus the appearance fields set by the context menu, reloads a
' chart template and binds the six counts to the "Stats" series. Mouse handlers on the chart
' rotate its 3D view while a button is held.
Imports System.IO                           '-> Biblioteca parar Input/Output streams
Imports Infragistics.Win                    '-> Biblioteca para enriquecimentos visuais
Imports Infragistics.Win.UltraWinToolbars   '-> Biblioteca para ToolBars
Imports System.Drawing.Printing
Imports Dundas.Charting.WinControl
Imports Apollo.ApolloAPI

Public Class PCFCLI_CRM_Stats
    ''' <summary>
    ''' Appearance state read by xShowGraph and changed only by the popup menu. The starting values
    ''' give a 3D column chart with a FrameTitle5 border and no value labels or legend.
    ''' </summary>
    Dim mGraphType As String = "Barras"
    Dim mFrame As String = "Arredondado"
    Dim m3D As Boolean = True
    Dim mLabels As Boolean = False
    Dim mLegendas As Boolean = False
    ''' <summary>
    ''' Template file name with a leading backslash, because xShowGraph appends it directly to
    ''' mRobotNetFolder.
    ''' </summary>
    Dim mTemplate As String = "\Sales3.xml"

    ''' <summary>
    ''' Six slots, indices 0 to 5, filled in the same order as the six status counters and the six
    ''' axis labels in xShowGraph.
    ''' </summary>
    Dim aValores(5) As Integer
    Dim mStatA, mStatB, mStatC, mStatD, mStatX, mStatOther As Integer
    ''' <summary>
    ''' Largest of the six counters after xCalc; it sizes the Y axis and decides whether xCalc
    ''' redraws.
    ''' </summary>
    Dim mMax As Integer

    Dim mCor0 As System.Drawing.Color
    Dim mCor1 As System.Drawing.Color
    Dim mCor2 As System.Drawing.Color
    Dim mCor3 As System.Drawing.Color
    Dim mCor4 As System.Drawing.Color
    Dim mCor5 As System.Drawing.Color
    Dim mCor6 As System.Drawing.Color
    Dim mCor7 As System.Drawing.Color
    Dim mCor8 As System.Drawing.Color
    Dim mCor9 As System.Drawing.Color

    ''' <summary>
    ''' Point.Empty means no drag is in progress; MouseDown sets it, MouseUp clears it, and
    ''' MouseMove rotates only while it is set.
    ''' </summary>
    Private mouseDownPoint As System.Drawing.Point = Point.Empty
    ''' <summary>
    ''' 3D angles captured at MouseDown, so each MouseMove rotates from the starting pose rather
    ''' than adding to the previous move.
    ''' </summary>
    Private origYAngle As Integer = 0
    Private origXAngle As Integer = 0

    '============================================================================
    '   rotina.....: PCFCLI_CRM_Stats_Load
    '   objetivo...: inicialização do form
    '   parâmetros.: -
    '   retorno....: nenhum
    '============================================================================
    Private Sub PCFCLI_CRM_Stats_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim nTemp, iCont, mCampCode, mCampName As Object

        ' The help text is built in the shared RobotNet.mMsg buffer and then copied to Label01, so
        ' the buffer is reset first.
        RobotNet.mMsg = ""
        RobotNet.mMsg += "Esta opção cria um gráfico com dados estatísticos relativos às Activities registadas no sistema e à situação em que elas se encontram."
        RobotNet.mMsg += vbNewLine & vbNewLine
        RobotNet.mMsg += "O aspecto do gráfico pode ser costumizado através de um menu de contexto (clique com o botão esquerdo do rato em cima do gráfico)."
        RobotNet.mMsg += vbNewLine & vbNewLine
        RobotNet.mMsg += "O operador pode escolher estatisticas para todas as Activities, para apenas um vendedor, cliente ou Campaign"
        RobotNet.mMsg += vbNewLine & vbNewLine
        RobotNet.mMsg += "A opção «Copy» permite guardar no clipboard do Windows uma imagem do gráfico correntemente no ecrã para posterior transferência para qualquer aplicação através da opção «Paste/Colar»."

        Label01.Text = RobotNet.mMsg
        NicePanel1.HeaderText = "CRM - Estatísticas"
        ' The default range starts at 1 Jan 2010 and ends today; xCalc compares each record's date
        ' against these two texts.
        sFrom.Text = #1/1/2010#
        sTo.Text = Today()

        UltraProgressBar1.Visible = False

        ' Each client item is the client code followed directly by the name. xCalc and sVend_Enter
        ' rely on the code being the first 8 characters of the item.
        sClient.Items.Clear()

        RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        While sx_Eof() = 0
            sClient.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        sClient.MaxDropDownItems = 50
        sClient.DropDownListWidth = 400

        ' The salesperson grid is filled in the table's current order, with no tag set, unlike the
        ' client and campaign lists.
        RobotNetX.XUSE(RobotNet.fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        nTemp = sx_RecCount()
        ' MaxVisible is set to the record count so that every salesperson row can be shown in the
        ' drop-down.
        sVend.MaxVisible = nTemp
        sx_GoTop()
        iCont = 0
        While sx_Eof() = 0
            sVend.AddRow()
            ' Row index iCont tracks AddRow, so each new row gets the code in column 0 and the
            ' name in column 1.
            sVend.ItemText(iCont, 0) = sx_GetString("A_CODE")
            sVend.ItemText(iCont, 1) = sx_GetString("A_NAME")
            iCont = iCont + 1
            sx_Skip(1)
        End While
        sx_Close()

        RobotNetX.XUSE(RobotNet.fPCFCAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCAM1"))

        sCampaign.AllHeaderCaptions = "Id;Name"
        nTemp = sx_RecCount()
        sCampaign.MaxVisible = nTemp
        sx_GoTop()
        iCont = 0
        While sx_Eof() = 0
            mCampCode = sx_GetString("C_Campaign")
            mCampName = sx_GetString("C_CAMP_NM")
            sCampaign.AddRow()
            sCampaign.ItemText(iCont, 0) = mCampCode
            sCampaign.ItemText(iCont, 1) = mCampName
            iCont = iCont + 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Both the counts and the chart are ready before the form first appears.
        xCalc()  '	Fazer cálculos...
        xShowGraph()

    End Sub

    '============================================================================
    '   rotina.....: btnRetorna_Click
    '   objetivo...: evento click
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        ' Return closes the form by disposing it.
        MyBase.Dispose()
    End Sub

    '============================================================================
    '   rotina.....: btnCopy_Click
    '   objetivo...: evento click
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' The chart is rendered as a BMP into memory and wrapped in a Bitmap, so the clipboard
        ' receives an image rather than a chart object.
        Dim source As IO.MemoryStream = New IO.MemoryStream
        Chart1.SaveAsImage(source, Imaging.ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(source))

    End Sub

    '============================================================================
    '   rotina.....: xcalc
    '   objetivo...: fazer os cálculos
    '   parâmetros.: -
    '   retorno....: nenhum
    '============================================================================
    Public Function xCalc()

        Dim nTemp, mTypeAct, mCampaign, mOper, dDate, dFollow, ValidRec As Object

        ' All counters are reset on each call, so repeated Calc clicks never add to earlier
        ' totals.
        mStatA = 0
        mStatB = 0
        mStatC = 0
        mStatD = 0
        mStatX = 0
        mStatOther = 0
        mMax = 0

        UltraProgressBar1.Visible = True

        '   USE PCFMKT SHARE
        Dim nMktArea As Object = RobotNetX.XUSE(RobotNet.fPCFMKT, "SHARE")
        ' Records are read in PCFMKT1 tag order. The loop reselects nMktArea before each skip so
        ' the cursor moves on the activity table.
        sx_SetOrder(sx_TagArea("PCFMKT1"))
        nTemp = sx_RecCount()
        sx_Select(nMktArea)
        sx_GoTop()

        Dim iCont As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        ' The progress bar advances one step every 50 records, up to the maximum of 250. At 12,500
        ' records iVal reaches 250, so iCont is set back to 50 and the bar restarts at 0. The next
        ' update then comes at record 100 with value 2.
        While sx_Eof() = 0
            iCont = iCont + 1
            Dim iMod As Object
            iMod = iCont Mod 50
            If iMod = 0 Then
                Dim iVal As Object
                iVal = CInt(iCont / 50)
                If iVal >= UltraProgressBar1.Maximum Then
                    iCont = 50
                    iVal = 0
                End If
                UltraProgressBar1.Value = iVal
                Me.UltraProgressBar1.Refresh()
            End If

            mCliCode = sx_GetString("K_CLIENT")
            mTypeAct = sx_GetString("K_TYPE_ACT")
            mCampaign = sx_GetString("K_Campaign")

            mVend = sx_GetString("K_VEND")
            mStatus = sx_GetString("K_STATUS")
            mOper = sx_GetString("K_OPER")

            ' A date field that begins with a space is treated as 1 Jan 1900, which falls outside
            ' any range starting later, so such records are excluded.
            If Mid(sx_GetString("K_DATE"), 1, 1) = Space(1) Then
                dDate = #1/1/1900#
            Else
                dDate = RobotNetX.xx_GetDateString("K_DATE")
            End If
            dFollow = RobotNetX.xx_GetDateString("K_FOLLOW")

            '--------- ler o registo
            ValidRec = True
            ' Each filter applies only when its box is not blank. Blank boxes let every client,
            ' salesperson or campaign through, and any mismatch clears ValidRec.
            If Len(Trim(sClient.Text)) > 0 Then
                ' Only the first 8 characters of the client text are compared, matching the code
                ' prefix of the combo items.
                If Mid(sClient.Text, 1, 8) <> mCliCode Then
                    ValidRec = False
                End If
            End If
            If Len(Trim(sVend.EditText)) > 0 Then
                ' Salesperson codes are compared on their first 3 characters, campaign codes on
                ' their first 8.
                If Mid(sVend.EditText, 1, 3) <> mVend Then
                    ValidRec = False
                End If
            End If
            If Len(Trim(sCampaign.EditText)) > 0 Then
                If Mid(sCampaign.EditText, 1, 8) <> mCampaign Then
                    ValidRec = False
                End If
            End If

            ' The date filter always applies and is inclusive at both ends. A record dated exactly
            ' on sFrom or sTo is counted.
            If dDate < sFrom.Text Or dDate > sTo.Text Then
                ValidRec = False
            End If

            If ValidRec = True Then
                ' Status letters A, B, C, D and X each have their own counter. Any other value,
                ' including blank, is counted as other, so every valid record is counted exactly
                ' once.
                Select Case mStatus
                    Case "A"
                        mStatA = mStatA + 1
                    Case "B"
                        mStatB = mStatB + 1
                    Case "C"
                        mStatC = mStatC + 1
                    Case "D"
                        mStatD = mStatD + 1
                    Case "X"
                        mStatX = mStatX + 1
                    Case Else
                        mStatOther = mStatOther + 1
                End Select
            End If
            '--------- ler o registo

            sx_Select(nMktArea)
            sx_Skip(1)
        End While

        ' All open areas are closed after the scan, including the activity table.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        Me.UltraProgressBar1.Refresh()
        UltraProgressBar1.Visible = False

        sStatA.Text = mStatA
        sStatB.Text = mStatB
        sStatC.Text = mStatC
        sStatD.Text = mStatD
        sStatX.Text = mStatX
        sStatOther.Text = mStatOther
        ' The total is the sum of the six counters, which equals the number of records that passed
        ' every filter.
        sTot.Text = mStatA + mStatB + mStatC + mStatD + mStatX + mStatOther

        ' determinar o valor mais elevado
        mMax = mStatA
        If mStatB > mMax Then
            mMax = mStatB
        End If
        If mStatB > mMax Then
            mMax = mStatB
        End If
        If mStatC > mMax Then
            mMax = mStatC
        End If
        If mStatD > mMax Then
            mMax = mStatD
        End If
        If mStatX > mMax Then
            mMax = mStatX
        End If
        If mStatOther > mMax Then
            mMax = mStatOther
        End If

        ' When every count is zero the chart is not redrawn here, and xShowGraph later falls back
        ' to a default axis height.
        If mMax > 0 Then
            xShowGraph()
        End If

    End Function

    '============================================================================
    '   rotina.....: btnCalc_Click
    '   objetivo...: evento click
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' The chart is always redrawn after the calculation, so it is refreshed even when every
        ' count is zero.
        xCalc()
        xShowGraph()

    End Sub

    '============================================================================
    '   rotina.....: sPopup_ToolClick
    '   objetivo...: evento click
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub sPopup_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) _
    Handles sPopup.ToolClick

        ' Each menu key changes exactly one appearance field. A key that matches no case changes
        ' nothing, but the chart is still redrawn below.
        Select Case e.Tool.Key
            Case "TR"
                ' Keys TR to EX choose one of the SalesN.xml templates loaded from
                ' mRobotNetFolder.
                mTemplate = "\Sales1.xml"
            Case "BG"
                mTemplate = "\Sales3.xml"
            Case "AM"
                mTemplate = "\Sales4.xml"
            Case "AQ"
                mTemplate = "\Sales5.xml"
            Case "TB"
                mTemplate = "\Sales6.xml"
            Case "AZ"
                mTemplate = "\Sales7.xml"
            Case "TC"
                mTemplate = "\Sales8.xml"
            Case "CH"
                mTemplate = "\Sales9.xml"
            Case "EX"
                mTemplate = "\Sales10.xml"
            Case "gBarras"
                mGraphType = "Barras"
            Case "gCilindros"
                mGraphType = "Cylinder"
            Case "gPie"
                mGraphType = "Pie"
            Case "gLinhas"
                mGraphType = "Line"
            Case "gArea"
                mGraphType = "Area"
            Case "gCurve"
                mGraphType = "Curve"
            Case "gEmboss"
                mFrame = "Emboss"
            Case "gDestacado"
                mFrame = "Destacado"
            Case "gCavado"
                mFrame = "Cavado"
            Case "gArredondado"
                mFrame = "Arredondado"
            Case "gQuadrado"
                mFrame = "Quadrado"
            Case "gArredondadoInt"
                mFrame = "ArredondadoInt"
            ' 2D/3D, value labels and legend are simple on/off pairs, each set by its own menu
            ' key.
            Case "2D"
                m3D = False
            Case "3D"
                m3D = True
            Case "Show Values"
                mLabels = True
            Case "Hide Values"
                mLabels = False
            Case "Mostra Legenda"
                mLegendas = True
            Case "Esconde Legenda"
                mLegendas = False
        End Select

        xShowGraph()

    End Sub

    '============================================================================
    '   rotina.....: xShowGraph
    '   objetivo...: mudar a formatação do gráfico
    '   parâmetros.: -
    '   retorno....: nenhum
    '============================================================================
    Public Function xShowGraph()

        ' The axis top is 10% above the largest count, converted to Integer. For example, mMax 10
        ' gives 11, mMax 45 gives 49.5 which rounds to 50, and mMax 0 gives 100.
        Dim nAxisMax As Integer = mMax * 1.1
        If nAxisMax = 0 Then
            nAxisMax = 100
        End If

        Chart1.ChartAreas("Default").AxisY.Minimum = 0
        Chart1.ChartAreas("Default").AxisY.Maximum = nAxisMax
        ' The Y axis keeps its scale but is hidden, so only the bars and the category labels show.
        Chart1.ChartAreas("Default").AxisY.Enabled = AxisEnabled.[False]

        Chart1.Series("Stats").Type = SeriesChartType.Column
        Chart1.Series("Stats")("DrawingStyle") = "Default"

        ' Counters are copied into aValores in label order: A, B, C, D, X, other.
        aValores(0) = mStatA
        aValores(1) = mStatB
        aValores(2) = mStatC
        aValores(3) = mStatD
        aValores(4) = mStatX
        aValores(5) = mStatOther

        mCor0 = System.Drawing.Color.RosyBrown
        mCor1 = System.Drawing.Color.Khaki
        mCor2 = System.Drawing.Color.DarkSeaGreen
        mCor3 = System.Drawing.Color.Chocolate
        mCor4 = System.Drawing.Color.Firebrick
        mCor5 = System.Drawing.Color.Olive
        mCor6 = System.Drawing.Color.Tan
        mCor7 = System.Drawing.Color.Beige
        mCor8 = System.Drawing.Color.SaddleBrown
        mCor9 = System.Drawing.Color.Sienna

        ' The template is loaded on every redraw, and the settings below are applied after it.
        Chart1.LoadTemplate(mRobotNetFolder & mTemplate)

        ' Legenda
        If mLegendas = True Then
            Chart1.Legends("Default").Enabled = True
        Else
            Chart1.Legends("Default").Enabled = False
        End If

        If mLabels = True Then
            ' Labels use thousands grouping with no decimals and are drawn at -45 degrees.
            Chart1.Series("Stats").LabelFormat = "###,###"
            Chart1.Series("Stats").FontAngle = -45
            Chart1.Series("Stats").ShowLabelAsValue = True
        Else
            Chart1.Series("Stats").ShowLabelAsValue = False
        End If

        If m3D = True Then
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
        Else
            Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        End If

        If mGraphType = "Barras" Then
            Chart1.Series("Stats").Type = SeriesChartType.Column
            Chart1.Series("Stats")("DrawingStyle") = "Default"
        ElseIf mGraphType = "Cylinder" Then
            ' Cylinder drawing turns 3D on for this redraw even when 2D was chosen; m3D itself is
            ' left unchanged.
            If m3D = False Then
                Chart1.ChartAreas("Default").Area3DStyle.Enable3D = True
            End If
            Chart1.Series("Stats").Type = SeriesChartType.Column
            Chart1.Series("Stats")("DrawingStyle") = "Cylinder"
        ElseIf mGraphType = "Line" Then
            Chart1.Series("Stats").Type = SeriesChartType.Line
        ElseIf mGraphType = "Area" Then
            Chart1.Series("Stats").Type = SeriesChartType.Area
        ElseIf mGraphType = "Curve" Then
            Chart1.Series("Stats").Type = SeriesChartType.Spline
        ElseIf mGraphType = "Pie" Then
            Chart1.Series("Stats").Type = SeriesChartType.Pie
        Else
            MsgBox(mGraphType)
        End If

        ' Each frame name maps to one BorderSkinStyle. For example, Destacado gives Raised, Cavado
        ' gives Sunken and Quadrado gives FrameTitle3.
        If mFrame = "Emboss" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Emboss
        ElseIf mFrame = "Destacado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Raised
        ElseIf mFrame = "Cavado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.Sunken
        ElseIf mFrame = "Arredondado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle5
        ElseIf mFrame = "Quadrado" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle3
        ElseIf mFrame = "ArredondadoInt" Then
            Chart1.BorderSkin.SkinStyle = BorderSkinStyle.FrameTitle4
        Else
            MsgBox(mFrame)
        End If

        ' Activate anti-aliasing for axis, text and graphics
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = TextAntiAliasingQuality.High

        ' Paste data into the chart
        Dim strArray(5) As String
        strArray(0) = "Aber"        ' Aberto
        strArray(1) = "Pend"        ' Activo
        strArray(2) = "Fech"        ' Concluído
        strArray(3) = "Adia"        ' Adiado
        strArray(4) = "Canc"        ' Cancelado
        strArray(5) = "Outr"        ' Vazio

        ' The six short labels and the six values are bound pairwise by index, so both arrays must
        ' keep the same order and length.
        Chart1.Series("Stats").Points.DataBindXY(strArray, aValores)

        Chart1.DataBind()
        Chart1.Refresh()

    End Function

    '============================================================================
    '   rotina.....: chart1_MouseDown
    '   objetivo...: evento mouse_down do gráfico
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub chart1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown

        ' The drag starts here: the press point and both current 3D angles are stored for
        ' MouseMove.
        Chart1.Cursor = Cursors.NoMove2D

        mouseDownPoint = New System.Drawing.Point(e.X, e.Y)
        origYAngle = Chart1.ChartAreas(0).Area3DStyle.YAngle
        origXAngle = Chart1.ChartAreas(0).Area3DStyle.XAngle

    End Sub

    '============================================================================
    '   rotina.....: chart1_MouseUp
    '   objetivo...: evento mouse_up do gráfico
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub chart1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp

        Chart1.Cursor = Cursors.Default
        ' Clearing the point to Empty stops MouseMove from rotating until the next press.
        mouseDownPoint = Point.Empty

    End Sub

    '============================================================================
    '   rotina.....: chart1_MouseMove
    '   objetivo...: evento mouse_move do gráfico
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove

        ' Rotation happens only while a press is recorded, so moving the mouse over the chart
        ' without a button does nothing.
        If Not mouseDownPoint.IsEmpty Then

            ' Calculate the number of degrees the cursor was moved.
            Dim xDegrees As Integer = mouseDownPoint.X - e.X
            Dim yDegrees As Integer = e.Y - mouseDownPoint.Y

            ' Set the Y rotation.
            Dim newYAngle As Integer = origYAngle
            Dim i As Integer = 0
            ' The Y angle is stepped one degree at a time and wraps within -180 to 180. From 178
            ' with xDegrees 5 it goes 179, 180, -179, -178, ending at -177.
            While i <> xDegrees
                ' Scale the rotation angle.
                If xDegrees > 0 Then
                    ' Adjust scaled value.
                    If newYAngle >= 180 Then
                        newYAngle = -180
                    End If
                    newYAngle += 1
                Else
                    ' Adjust scaled value.
                    If newYAngle <= -180 Then
                        newYAngle = 180
                    End If
                    newYAngle -= 1
                End If
                ' Increment loop variable.
                If xDegrees > 0 Then
                    i += 1
                Else
                    i -= 1
                End If
            End While
            Chart1.ChartAreas(0).Area3DStyle.YAngle = newYAngle

            ' Set the X rotation.
            Dim newXAngle As Integer = origXAngle
            i = 0
            ' The X angle is stepped the same way, but it wraps within -90 to 90. From 89 with
            ' yDegrees 3 it goes 90, -89, ending at -88.
            While i <> yDegrees
                ' Scale the rotation angle.
                If yDegrees > 0 Then
                    ' Adjust scaled value.
                    If newXAngle >= 90 Then
                        newXAngle = -90
                    End If
                    newXAngle += 1
                Else
                    ' Adjust scaled value.
                    If newXAngle <= -90 Then
                        newXAngle = 90
                    End If
                    newXAngle -= 1
                End If
                ' Increment loop variable.
                If yDegrees > 0 Then
                    i += 1
                Else
                    i -= 1
                End If
            End While
            Chart1.ChartAreas(0).Area3DStyle.XAngle = newXAngle

            ' Invalidate
            Chart1.Invalidate()
            Chart1.Update()

        End If

    End Sub

    '============================================================================
    '   rotina.....: sVend_Enter
    '   objetivo...: evento enter
    '   parâmetros.: sender, e
    '   retorno....: nenhum
    '============================================================================
    Private Sub sVend_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVend.Enter

        ' When focus moves to the salesperson picker, the client text is cut to its 8-character
        ' code prefix, the part xCalc compares.
        sClient.Text = Mid(sClient.Text, 1, 8)
        sClient.Refresh()

    End Sub


End Class
