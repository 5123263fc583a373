Imports Infragistics.Win.UltraWinGrid

' Designer layout of PCFL24 (add an item to a client order), whose InitializeComponent the first
' commit lacks: the item's fields and totals on the left, the product finder (Grid1, rows chosen by
' double click) and the reels of the chosen product (Grid2) on the right.
Partial Public Class PCFL24

    ''' <summary>
    ''' Places c inside p at (x, y) with width w and adds it to p's controls, so each layout call
    ''' sets position, size and parent in one step.
    ''' </summary>
    Private Sub xAt(ByVal p As Control, ByVal c As Control, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, Optional ByVal t As String = Nothing)
        ' Height is 18 for a Label and 21 for any other control.
        c.Location = New Point(x, y) : c.Size = New Size(w, If(TypeOf c Is Label, 18, 21))
        ' With t omitted, the control keeps whatever text it already has.
        If t IsNot Nothing Then c.Text = t
        p.Controls.Add(c)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel : Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel : Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.Grid1 = New UltraGrid : Me.Grid2 = New UltraGrid
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit : Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit : Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit : Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit : Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit : Me.sCusto = New AxPOWEREDITLib.AxPowerEdit : Me.sPrevista = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit : Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit : Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit : Me.sNotes = New AxPOWEREDITLib.AxPowerEdit : Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo : Me.sPack = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sCorte = New AxPOWERCOMBOLib.AxPowerCombo : Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.btnFam = New Infragistics.Win.Misc.UltraButton : Me.btnGen = New Infragistics.Win.Misc.UltraButton : Me.btnNom = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton : Me.btnCalc = New Infragistics.Win.Misc.UltraButton : Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel : Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel : Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel : Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
        Me.P1 = New PureComponents.EntrySet.Controls.Label : Me.P2 = New PureComponents.EntrySet.Controls.Label : Me.P3 = New PureComponents.EntrySet.Controls.Label
        Me.P4 = New PureComponents.EntrySet.Controls.Label : Me.P5 = New PureComponents.EntrySet.Controls.Label : Me.P6 = New PureComponents.EntrySet.Controls.Label
        Me.lblCliNm = New Label : Me.lblPack = New Label : Me.xxx = New TextBox
        Me.Label1 = New Label : Me.Label2 = New Label : Me.Label3 = New Label : Me.Label4 = New Label : Me.Label5 = New Label
        Me.Label6 = New Label : Me.Label7 = New Label : Me.Label8 = New Label : Me.Label9 = New Label : Me.Label10 = New Label
        Me.Label11 = New Label : Me.Label12 = New Label : Me.Label13 = New Label : Me.Label14 = New Label : Me.Label15 = New Label
        Me.Label21 = New Label : Me.Label22 = New Label : Me.Label24 = New Label : Me.Label25 = New Label : Me.Label26 = New Label
        Me.Label27 = New Label : Me.Label28 = New Label : Me.Label29 = New Label
        Me.SuspendLayout()
        ' The item
        Dim p As Control = Me.NicePanel1
        Me.NicePanel1.Location = New Point(4, 4) : Me.NicePanel1.Size = New Size(470, 470)
        Me.NicePanel1.HeaderText = "New item"
        xAt(p, lblCliNm, 8, 26, 450)
        xAt(p, Label1, 8, 50, 90, "Product") : xAt(p, sProduct, 100, 48, 120)
        xAt(p, btnFam, 226, 46, 74, "Family") : xAt(p, btnNom, 304, 46, 74, "Name") : xAt(p, btnGen, 382, 46, 74, "Generic")
        xAt(p, Label2, 8, 78, 90, "Description") : xAt(p, sDesc1, 100, 76, 356) : xAt(p, sDesc2, 100, 100, 356)
        xAt(p, sDesc3, 100, 124, 356) : xAt(p, sDesc4, 100, 148, 356)
        xAt(p, Label6, 8, 178, 90, "Quantity") : xAt(p, sQuant, 100, 176, 90)
        xAt(p, Label7, 200, 178, 40, "Unit") : xAt(p, sUn, 244, 176, 60)
        xAt(p, lblPack, 8, 204, 90, "Packing") : xAt(p, sPack, 100, 202, 60)
        xAt(p, Label15, 200, 204, 60, "Cut from") : xAt(p, sCorte, 264, 202, 60)
        xAt(p, Label9, 8, 230, 90, "Unit price") : xAt(p, sUnit, 100, 228, 100)
        xAt(p, Label10, 210, 230, 50, "Cost") : xAt(p, sCusto, 264, 228, 100)
        xAt(p, Label21, 8, 256, 90, "Discounts %") : xAt(p, sDesct1, 100, 254, 50) : xAt(p, sDesct2, 156, 254, 50)
        xAt(p, sDesct3, 212, 254, 50) : xAt(p, sDesct4, 268, 254, 50)
        xAt(p, Label22, 8, 282, 90, "VAT %") : xAt(p, sTaxaIva, 100, 280, 60) : xAt(p, sKm, 200, 280, 100, "Km")
        xAt(p, Label13, 8, 308, 90, "Expected") : xAt(p, sPrevista, 100, 306, 90)
        xAt(p, Label14, 200, 308, 40, "Line") : xAt(p, sLinha, 244, 306, 50)
        xAt(p, Label24, 8, 334, 90, "Notes") : xAt(p, sNotes, 100, 332, 356)
        xAt(p, Label25, 8, 362, 90, "Prices 1-6") : xAt(p, P1, 100, 362, 58) : xAt(p, P2, 160, 362, 58) : xAt(p, P3, 220, 362, 58)
        xAt(p, P4, 280, 362, 58) : xAt(p, P5, 340, 362, 58) : xAt(p, P6, 400, 362, 58)
        xAt(p, xxx, 0, 0, 10) : Me.xxx.Visible = False
        ' The numeric editors start as numbers, as the code computes with them before any input.
        Me.sQuant.Text = "1"
        For Each c As Control In New Control() {sUnit, sCusto, sDesct1, sDesct2, sDesct3, sDesct4, P1, P2, P3, P4, P5, P6, sComDesc, sSemDesc, sDesconto, sLucro, sUnitCom}
            c.Text = "0"
        Next
        ' Totals of the item
        p = Me.NicePanel4
        Me.NicePanel4.Location = New Point(4, 478) : Me.NicePanel4.Size = New Size(470, 150) : Me.NicePanel4.HeaderText = "Item totals"
        xAt(p, Label4, 8, 28, 120, "Without discount") : xAt(p, sSemDesc, 130, 28, 100)
        xAt(p, Label5, 8, 50, 120, "Discount") : xAt(p, sDesconto, 130, 50, 100)
        xAt(p, Label8, 8, 72, 120, "With discount") : xAt(p, sComDesc, 130, 72, 100)
        xAt(p, Label11, 240, 28, 100, "Profit") : xAt(p, sLucro, 344, 28, 100)
        xAt(p, Label12, 240, 50, 100, "Net unit price") : xAt(p, sUnitCom, 344, 50, 100)
        xAt(p, Label3, 8, 100, 450, "Product: F10 family, F11 name, F12 generic, F2 paste; Enter to confirm")
        For Each l As Control In New Control() {sSemDesc, sDesconto, sComDesc, sLucro, sUnitCom}
            CType(l, Label).TextAlign = ContentAlignment.MiddleRight : CType(l, Label).BorderStyle = BorderStyle.FixedSingle
        Next
        ' Products and reels
        Me.NicePanel2.Location = New Point(478, 4) : Me.NicePanel2.Size = New Size(524, 380) : Me.NicePanel2.HeaderText = "Products"
        Me.NicePanel2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Grid1.Location = New Point(4, 26) : Me.Grid1.Size = New Size(516, 350)
        Me.Grid1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Grid1.DisplayLayout.BandsSerializer.Add(PCFL23.xProductBand())
        Me.NicePanel2.Controls.Add(Me.Grid1)
        Me.NicePanel3.Location = New Point(478, 388) : Me.NicePanel3.Size = New Size(524, 296) : Me.NicePanel3.HeaderText = "Reels"
        Me.Grid2.Location = New Point(4, 26) : Me.Grid2.Size = New Size(516, 266)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        Me.Label26.Visible = False : Me.Label27.Visible = False : Me.Label28.Visible = False : Me.Label29.Visible = False
        ' Buttons
        Dim b() As Infragistics.Win.Misc.UltraButton = {btnSave, btnCalc, btnCancel}
        Dim t() As String = {"Save", "Calculate", "Cancel"}
        For i As Integer = 0 To 2
            b(i).Text = t(i) : b(i).Location = New Point(84 + i * 130, 640) : b(i).Size = New Size(120, 36)
            Me.Controls.Add(b(i))
        Next
        Me.ToolTip1.AutoPopDelay = 15000 : Me.ToolTip1.InitialDelay = 100 : Me.ToolTip1.ShowAlways = True
        Me.ClientSize = New Size(1006, 688)
        Me.Controls.AddRange(New Control() {Me.NicePanel1, Me.NicePanel4, Me.NicePanel2, Me.NicePanel3, Me.Label26, Me.Label27, Me.Label28, Me.Label29})
        Me.KeyPreview = True
        Me.Name = "PCFL24"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Add Order Item"
        Me.ResumeLayout(False)
    End Sub
End Class
