<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLI_CRM_Lista_Activities
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFCLI_CRM_Lista_Activities))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim RibbonTab1 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("ribbon1")
        Dim RibbonGroup4 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup4")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Anotação")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Proposta")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Visita")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reunião")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Seguimento")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reclamação")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Problema")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim RibbonGroup1 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Modify")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Delete")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Print")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Estatisticas")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Campaigns")
        Dim RibbonGroup2 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup2")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFilter")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Limpa Filter")
        Dim RibbonGroup3 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup3")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Modify")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Delete")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Print")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Campaigns")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFilter")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Salesperson")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Campaign")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Status")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Salesperson")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Campaign")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Status")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pending")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Closed")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pending")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Closed")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Limpa Filter")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Estatisticas")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Anotação")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Phonema")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Proposta")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Visita")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reunião")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Seguimento")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reclamação")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Problema")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miNewActivity = New System.Windows.Forms.ToolStripMenuItem()
        Me.miContacto = New System.Windows.Forms.ToolStripMenuItem()
        Me.miTelefonema = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.miProposta = New System.Windows.Forms.ToolStripMenuItem()
        Me.miVisita = New System.Windows.Forms.ToolStripMenuItem()
        Me.miReuniao = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSeguimento = New System.Windows.Forms.ToolStripMenuItem()
        Me.miReclamacao = New System.Windows.Forms.ToolStripMenuItem()
        Me.miProblema = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAgenda = New System.Windows.Forms.ToolStripMenuItem()
        Me.miModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPendente = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCompleto = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAdiado = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCancelado = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.miPrintList = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPrintOne = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEstatiticas = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.miCampaigns = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miUmSalesperson = New System.Windows.Forms.ToolStripMenuItem()
        Me.miUmaCampaign = New System.Windows.Forms.ToolStripMenuItem()
        Me.miUmCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAbertos = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPending = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClosed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.miTodos = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDelCampaign = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDelOper = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDelCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.miDelData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.miDelTodos = New System.Windows.Forms.ToolStripMenuItem()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.C1SizerLight2 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel = New System.Windows.Forms.Panel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sSelect = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me._PCFFOR_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraToolbarsManager1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFFOR_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFFOR_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFFOR_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miNewActivity, Me.miModify, Me.miDelete, Me.ToolStripMenuItem2, Me.ToolStripSeparator3, Me.miPrintList, Me.miPrintOne, Me.miEstatiticas, Me.ToolStripSeparator1, Me.miCampaigns, Me.ToolStripSeparator2, Me.FilterToolStripMenuItem, Me.EliminaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(194, 322)
        '
        'miNewActivity
        '
        Me.miNewActivity.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miContacto, Me.miTelefonema, Me.miEmail, Me.ToolStripSeparator7, Me.miProposta, Me.miVisita, Me.miReuniao, Me.miSeguimento, Me.miReclamacao, Me.miProblema, Me.miAgenda})
        Me.miNewActivity.Image = CType(resources.GetObject("miNewActivity.Image"), System.Drawing.Image)
        Me.miNewActivity.Name = "miNewActivity"
        Me.miNewActivity.Size = New System.Drawing.Size(193, 30)
        Me.miNewActivity.Text = "Adiciona Activity"
        '
        'miContacto
        '
        Me.miContacto.Image = CType(resources.GetObject("miContacto.Image"), System.Drawing.Image)
        Me.miContacto.Name = "miContacto"
        Me.miContacto.Size = New System.Drawing.Size(160, 30)
        Me.miContacto.Text = "Anotação"
        '
        'miTelefonema
        '
        Me.miTelefonema.Image = CType(resources.GetObject("miTelefonema.Image"), System.Drawing.Image)
        Me.miTelefonema.Name = "miTelefonema"
        Me.miTelefonema.Size = New System.Drawing.Size(160, 30)
        Me.miTelefonema.Text = "Phonema"
        '
        'miEmail
        '
        Me.miEmail.Image = CType(resources.GetObject("miEmail.Image"), System.Drawing.Image)
        Me.miEmail.Name = "miEmail"
        Me.miEmail.Size = New System.Drawing.Size(160, 30)
        Me.miEmail.Text = "Email"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(157, 6)
        '
        'miProposta
        '
        Me.miProposta.Image = CType(resources.GetObject("miProposta.Image"), System.Drawing.Image)
        Me.miProposta.Name = "miProposta"
        Me.miProposta.Size = New System.Drawing.Size(160, 30)
        Me.miProposta.Text = "Proposta"
        '
        'miVisita
        '
        Me.miVisita.Image = CType(resources.GetObject("miVisita.Image"), System.Drawing.Image)
        Me.miVisita.Name = "miVisita"
        Me.miVisita.Size = New System.Drawing.Size(160, 30)
        Me.miVisita.Text = "Visita"
        '
        'miReuniao
        '
        Me.miReuniao.Image = CType(resources.GetObject("miReuniao.Image"), System.Drawing.Image)
        Me.miReuniao.Name = "miReuniao"
        Me.miReuniao.Size = New System.Drawing.Size(160, 30)
        Me.miReuniao.Text = "Reunião"
        '
        'miSeguimento
        '
        Me.miSeguimento.Image = CType(resources.GetObject("miSeguimento.Image"), System.Drawing.Image)
        Me.miSeguimento.Name = "miSeguimento"
        Me.miSeguimento.Size = New System.Drawing.Size(160, 30)
        Me.miSeguimento.Text = "Seguimento"
        '
        'miReclamacao
        '
        Me.miReclamacao.Image = CType(resources.GetObject("miReclamacao.Image"), System.Drawing.Image)
        Me.miReclamacao.Name = "miReclamacao"
        Me.miReclamacao.Size = New System.Drawing.Size(160, 30)
        Me.miReclamacao.Text = "Reclamação"
        '
        'miProblema
        '
        Me.miProblema.Image = CType(resources.GetObject("miProblema.Image"), System.Drawing.Image)
        Me.miProblema.Name = "miProblema"
        Me.miProblema.Size = New System.Drawing.Size(160, 30)
        Me.miProblema.Text = "Problema"
        '
        'miAgenda
        '
        Me.miAgenda.Image = CType(resources.GetObject("miAgenda.Image"), System.Drawing.Image)
        Me.miAgenda.Name = "miAgenda"
        Me.miAgenda.Size = New System.Drawing.Size(160, 30)
        Me.miAgenda.Text = "Agenda"
        '
        'miModify
        '
        Me.miModify.Image = CType(resources.GetObject("miModify.Image"), System.Drawing.Image)
        Me.miModify.Name = "miModify"
        Me.miModify.Size = New System.Drawing.Size(193, 30)
        Me.miModify.Text = "Modifica Activity"
        '
        'miDelete
        '
        Me.miDelete.Image = CType(resources.GetObject("miDelete.Image"), System.Drawing.Image)
        Me.miDelete.Name = "miDelete"
        Me.miDelete.Size = New System.Drawing.Size(193, 30)
        Me.miDelete.Text = "Elimina Activity"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miOpen, Me.miPendente, Me.miCompleto, Me.miAdiado, Me.miCancelado})
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(193, 30)
        Me.ToolStripMenuItem2.Text = "Muda Situação"
        '
        'miOpen
        '
        Me.miOpen.Name = "miOpen"
        Me.miOpen.Size = New System.Drawing.Size(148, 22)
        Me.miOpen.Text = "A - Aberto"
        '
        'miPendente
        '
        Me.miPendente.Name = "miPendente"
        Me.miPendente.Size = New System.Drawing.Size(148, 22)
        Me.miPendente.Text = "B - Pendente"
        '
        'miCompleto
        '
        Me.miCompleto.Name = "miCompleto"
        Me.miCompleto.Size = New System.Drawing.Size(148, 22)
        Me.miCompleto.Text = "C - Completo"
        '
        'miAdiado
        '
        Me.miAdiado.Name = "miAdiado"
        Me.miAdiado.Size = New System.Drawing.Size(148, 22)
        Me.miAdiado.Text = "D - Adiado"
        '
        'miCancelado
        '
        Me.miCancelado.Name = "miCancelado"
        Me.miCancelado.Size = New System.Drawing.Size(148, 22)
        Me.miCancelado.Text = "X - Cancelado"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(190, 6)
        '
        'miPrintList
        '
        Me.miPrintList.Image = CType(resources.GetObject("miPrintList.Image"), System.Drawing.Image)
        Me.miPrintList.Name = "miPrintList"
        Me.miPrintList.Size = New System.Drawing.Size(193, 30)
        Me.miPrintList.Text = "Print List of Activities"
        '
        'miPrintOne
        '
        Me.miPrintOne.Image = CType(resources.GetObject("miPrintOne.Image"), System.Drawing.Image)
        Me.miPrintOne.Name = "miPrintOne"
        Me.miPrintOne.Size = New System.Drawing.Size(193, 30)
        Me.miPrintOne.Text = "Print Uma Activity"
        '
        'miEstatiticas
        '
        Me.miEstatiticas.Image = CType(resources.GetObject("miEstatiticas.Image"), System.Drawing.Image)
        Me.miEstatiticas.Name = "miEstatiticas"
        Me.miEstatiticas.Size = New System.Drawing.Size(193, 30)
        Me.miEstatiticas.Text = "Estatísticas"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'miCampaigns
        '
        Me.miCampaigns.Image = CType(resources.GetObject("miCampaigns.Image"), System.Drawing.Image)
        Me.miCampaigns.Name = "miCampaigns"
        Me.miCampaigns.Size = New System.Drawing.Size(193, 30)
        Me.miCampaigns.Text = "Campaigns"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(190, 6)
        '
        'FilterToolStripMenuItem
        '
        Me.FilterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miUmSalesperson, Me.miUmaCampaign, Me.miUmCliente, Me.ToolStripMenuItem1, Me.ToolStripSeparator4, Me.miTodos})
        Me.FilterToolStripMenuItem.Image = CType(resources.GetObject("FilterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FilterToolStripMenuItem.Name = "FilterToolStripMenuItem"
        Me.FilterToolStripMenuItem.Size = New System.Drawing.Size(193, 30)
        Me.FilterToolStripMenuItem.Text = "Filter"
        '
        'miUmSalesperson
        '
        Me.miUmSalesperson.Name = "miUmSalesperson"
        Me.miUmSalesperson.Size = New System.Drawing.Size(136, 22)
        Me.miUmSalesperson.Text = "Salesperson"
        '
        'miUmaCampaign
        '
        Me.miUmaCampaign.Name = "miUmaCampaign"
        Me.miUmaCampaign.Size = New System.Drawing.Size(136, 22)
        Me.miUmaCampaign.Text = "Campaign"
        '
        'miUmCliente
        '
        Me.miUmCliente.Name = "miUmCliente"
        Me.miUmCliente.Size = New System.Drawing.Size(136, 22)
        Me.miUmCliente.Text = "Client"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAbertos, Me.miPending, Me.miClosed})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem1.Text = "Status"
        '
        'miAbertos
        '
        Me.miAbertos.Name = "miAbertos"
        Me.miAbertos.Size = New System.Drawing.Size(136, 22)
        Me.miAbertos.Text = "A - Abertos"
        '
        'miPending
        '
        Me.miPending.Name = "miPending"
        Me.miPending.Size = New System.Drawing.Size(136, 22)
        Me.miPending.Text = "B - Pending"
        '
        'miClosed
        '
        Me.miClosed.Name = "miClosed"
        Me.miClosed.Size = New System.Drawing.Size(136, 22)
        Me.miClosed.Text = "C - Closed"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(133, 6)
        '
        'miTodos
        '
        Me.miTodos.Name = "miTodos"
        Me.miTodos.Size = New System.Drawing.Size(136, 22)
        Me.miTodos.Text = "Limpa Filter"
        '
        'EliminaToolStripMenuItem
        '
        Me.EliminaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miDelCampaign, Me.miDelOper, Me.miDelCli, Me.ToolStripSeparator5, Me.miDelData, Me.ToolStripSeparator6, Me.miDelTodos})
        Me.EliminaToolStripMenuItem.Image = CType(resources.GetObject("EliminaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminaToolStripMenuItem.Name = "EliminaToolStripMenuItem"
        Me.EliminaToolStripMenuItem.Size = New System.Drawing.Size(193, 30)
        Me.EliminaToolStripMenuItem.Text = "Limpa Ficheiro"
        '
        'miDelCampaign
        '
        Me.miDelCampaign.Name = "miDelCampaign"
        Me.miDelCampaign.Size = New System.Drawing.Size(157, 22)
        Me.miDelCampaign.Text = "Uma Campaign"
        '
        'miDelOper
        '
        Me.miDelOper.Name = "miDelOper"
        Me.miDelOper.Size = New System.Drawing.Size(157, 22)
        Me.miDelOper.Text = "Um Operador"
        '
        'miDelCli
        '
        Me.miDelCli.Name = "miDelCli"
        Me.miDelCli.Size = New System.Drawing.Size(157, 22)
        Me.miDelCli.Text = "Um Cliente"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(154, 6)
        '
        'miDelData
        '
        Me.miDelData.Name = "miDelData"
        Me.miDelData.Size = New System.Drawing.Size(157, 22)
        Me.miDelData.Text = "until uma Data"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(154, 6)
        '
        'miDelTodos
        '
        Me.miDelTodos.Name = "miDelTodos"
        Me.miDelTodos.Size = New System.Drawing.Size(157, 22)
        Me.miDelTodos.Text = "Toda a Lista"
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(0, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 40
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1184, 534)
        Me.Grid1.TabIndex = 1
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'PCFCLI_CRM_Lista_Campaigns_Fill_Panel
        '
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Controls.Add(Me.NicePanel1)
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Controls.Add(Me.Grid1)
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Location = New System.Drawing.Point(8, 158)
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Name = "PCFCLI_CRM_Lista_Campaigns_Fill_Panel"
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.Size = New System.Drawing.Size(1184, 534)
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.TabIndex = 32
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Stretch
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sSelect)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.User2
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Filter"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(462, 322)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(271, 109)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 132
        '
        'sSelect
        '
        Me.sSelect.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.sSelect.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sSelect.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.sSelect.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sSelect.Location = New System.Drawing.Point(47, 53)
        Me.sSelect.Name = "sSelect"
        Me.sSelect.Size = New System.Drawing.Size(191, 21)
        Me.sSelect.TabIndex = 37
        '
        '_PCFFOR_Toolbars_Dock_Area_Top
        '
        Me._PCFFOR_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.LightSteelBlue
        Me._PCFFOR_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFFOR_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFFOR_Toolbars_Dock_Area_Top.Name = "_PCFFOR_Toolbars_Dock_Area_Top"
        Me._PCFFOR_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1200, 158)
        Me._PCFFOR_Toolbars_Dock_Area_Top.ToolbarsManager = Me.UltraToolbarsManager1
        '
        'UltraToolbarsManager1
        '
        Me.UltraToolbarsManager1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraToolbarsManager1.DesignerFlags = 0
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance10.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.UltraToolbarsManager1.DockAreaAppearance = Appearance10
        Me.UltraToolbarsManager1.DockWithinContainer = Me
        Me.UltraToolbarsManager1.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.UltraToolbarsManager1.ImageSizeLarge = New System.Drawing.Size(42, 36)
        Me.UltraToolbarsManager1.LockToolbars = True
        Me.UltraToolbarsManager1.MenuAnimationStyle = CType(1, Infragistics.Win.UltraWinToolbars.MenuAnimationStyle)
        Me.UltraToolbarsManager1.MiniToolbar.AutoShow = CType(0, Infragistics.Win.UltraWinToolbars.MiniToolbarAutoShow)
        Me.UltraToolbarsManager1.Office2007UICompatibility = False
        Me.UltraToolbarsManager1.Ribbon.ApplicationMenuButtonImage = CType(resources.GetObject("UltraToolbarsManager1.Ribbon.ApplicationMenuButtonImage"), System.Drawing.Image)
        Me.UltraToolbarsManager1.Ribbon.Caption = "List of Activities"
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance6.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.SizeInPoints = 12.0!
        Me.UltraToolbarsManager1.Ribbon.CaptionAreaAppearance = Appearance6
        Me.UltraToolbarsManager1.Ribbon.GroupBorderStyle = CType(16, Infragistics.Win.UIElementBorderStyle)
        Appearance7.BackColor = System.Drawing.Color.RoyalBlue
        Appearance7.BackColor2 = System.Drawing.Color.RoyalBlue
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.UltraToolbarsManager1.Ribbon.GroupSettings.CaptionAppearance = Appearance7
        RibbonTab1.Caption = "Options"
        RibbonGroup4.Caption = "Activities"
        ButtonTool7.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool8.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool9.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool10.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool11.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool12.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool13.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool14.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool15.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15})
        RibbonGroup1.Caption = "Operações Disponíveis"
        ButtonTool1.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool2.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool3.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool4.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool6.InstanceProps.IsFirstInGroup = True
        ButtonTool6.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool6})
        RibbonGroup2.Caption = "Fitro"
        PopupMenuTool2.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool5.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool2, ButtonTool5})
        RibbonGroup3.Caption = ""
        ButtonTool16.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool16})
        RibbonTab1.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup4, RibbonGroup1, RibbonGroup2, RibbonGroup3})
        Me.UltraToolbarsManager1.Ribbon.NonInheritedRibbonTabs.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonTab() {RibbonTab1})
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.UltraToolbarsManager1.Ribbon.TabSettings.Appearance = Appearance14
        Me.UltraToolbarsManager1.Ribbon.Visible = True
        Me.UltraToolbarsManager1.RuntimeCustomizationOptions = Infragistics.Win.UltraWinToolbars.RuntimeCustomizationOptions.None
        Me.UltraToolbarsManager1.ShowFullMenusDelay = 500
        Me.UltraToolbarsManager1.ShowQuickCustomizeButton = False
        Me.UltraToolbarsManager1.Style = CType(3, Infragistics.Win.UltraWinToolbars.ToolbarStyle)
        Me.UltraToolbarsManager1.ToolbarSettings.UseLargeImages = Infragistics.Win.DefaultableBoolean.[True]
        Appearance13.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool18.SharedPropsInternal.Caption = "Add"
        ButtonTool18.SharedPropsInternal.Spring = True
        ButtonTool18.SharedPropsInternal.ToolTipText = "Adiciona uma nova Activity"
        Appearance15.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool19.SharedPropsInternal.Caption = "Modify"
        ButtonTool19.SharedPropsInternal.Spring = True
        ButtonTool19.SharedPropsInternal.ToolTipText = "Modifica uma das Activities no ecrã"
        Appearance12.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool20.SharedPropsInternal.Caption = "Delete"
        ButtonTool20.SharedPropsInternal.Spring = True
        ButtonTool20.SharedPropsInternal.ToolTipText = "Elimina uma das Activities no ecrã"
        Appearance22.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesSmall.Appearance = Appearance22
        ButtonTool21.SharedPropsInternal.Caption = "Print Lista"
        ButtonTool21.SharedPropsInternal.Spring = True
        ButtonTool21.SharedPropsInternal.ToolTipText = "Print uma lista de Activities"
        Appearance23.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool22.SharedPropsInternal.Caption = "Return"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Fecha este ecrã"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool17.SharedPropsInternal.Caption = "Campaigns"
        ButtonTool17.SharedPropsInternal.Spring = True
        ButtonTool17.SharedPropsInternal.ToolTipText = "Acesso ao ficheiro de Campaigns"
        Appearance9.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        PopupMenuTool1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        PopupMenuTool1.SharedPropsInternal.Caption = "Filter"
        ButtonTool23.InstanceProps.RecentlyUsed = False
        PopupMenuTool1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool23, ButtonTool24, ButtonTool25, PopupMenuTool3})
        ButtonTool26.SharedPropsInternal.Caption = "Salesperson"
        ButtonTool26.SharedPropsInternal.DisplayStyle = CType(1, Infragistics.Win.UltraWinToolbars.ToolDisplayStyle)
        ButtonTool27.SharedPropsInternal.Caption = "Client"
        ButtonTool28.SharedPropsInternal.Caption = "Campaign"
        PopupMenuTool4.SharedPropsInternal.Caption = "Status"
        PopupMenuTool4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool29, ButtonTool30, ButtonTool31})
        ButtonTool32.SharedPropsInternal.Caption = "Pending"
        ButtonTool33.SharedPropsInternal.Caption = "Closed"
        ButtonTool34.SharedPropsInternal.Caption = "Open"
        Appearance24.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool35.SharedPropsInternal.Caption = "Limpa Filter"
        Appearance25.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool36.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool36.SharedPropsInternal.Caption = "Estatisticas"
        Appearance26.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool37.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        ButtonTool37.SharedPropsInternal.Caption = "Anotação"
        Appearance27.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool38.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        ButtonTool38.SharedPropsInternal.Caption = "Phonema"
        Appearance28.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool39.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool39.SharedPropsInternal.Caption = "Email"
        Appearance32.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool40.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        ButtonTool40.SharedPropsInternal.Caption = "Proposta"
        Appearance29.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool41.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool41.SharedPropsInternal.Caption = "Visita"
        Appearance31.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool42.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        ButtonTool42.SharedPropsInternal.Caption = "Reunião"
        Appearance30.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool43.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        ButtonTool43.SharedPropsInternal.Caption = "Seguimento"
        Appearance33.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool44.SharedPropsInternal.AppearancesSmall.Appearance = Appearance33
        ButtonTool44.SharedPropsInternal.Caption = "Reclamação"
        Appearance16.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool45.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        ButtonTool45.SharedPropsInternal.Caption = "Problema"
        Appearance21.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool46.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        Appearance20.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool46.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool46.SharedPropsInternal.Caption = "Agenda"
        Me.UltraToolbarsManager1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool17, PopupMenuTool1, ButtonTool26, ButtonTool27, ButtonTool28, PopupMenuTool4, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46})
        Me.UltraToolbarsManager1.UseLargeImagesOnToolbar = True
        '
        '_PCFFOR_Toolbars_Dock_Area_Bottom
        '
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.LightSteelBlue
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 692)
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.Name = "_PCFFOR_Toolbars_Dock_Area_Bottom"
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1200, 8)
        Me._PCFFOR_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_PCFFOR_Toolbars_Dock_Area_Left
        '
        Me._PCFFOR_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.LightSteelBlue
        Me._PCFFOR_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFFOR_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._PCFFOR_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 158)
        Me._PCFFOR_Toolbars_Dock_Area_Left.Name = "_PCFFOR_Toolbars_Dock_Area_Left"
        Me._PCFFOR_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(8, 534)
        Me._PCFFOR_Toolbars_Dock_Area_Left.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_PCFFOR_Toolbars_Dock_Area_Right
        '
        Me._PCFFOR_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.LightSteelBlue
        Me._PCFFOR_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFFOR_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._PCFFOR_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1192, 158)
        Me._PCFFOR_Toolbars_Dock_Area_Right.Name = "_PCFFOR_Toolbars_Dock_Area_Right"
        Me._PCFFOR_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(8, 534)
        Me._PCFFOR_Toolbars_Dock_Area_Right.ToolbarsManager = Me.UltraToolbarsManager1
        '
        'C1SizerLight2
        '
        Me.C1SizerLight2.SetAutoResize(Me, True)
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFCLI_CRM_Lista_Activities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel)
        Me.Controls.Add(Me._PCFFOR_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFFOR_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFFOR_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFFOR_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFCLI_CRM_Lista_Activities"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Resource Management"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFCLI_CRM_Lista_Campaigns_Fill_Panel.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrintList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miCampaigns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTodos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miNewActivity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miUmaCampaign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EliminaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDelCampaign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDelOper As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDelCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miDelData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miDelTodos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1SizerLight2 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents PCFCLI_CRM_Lista_Campaigns_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _PCFFOR_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents miPrintOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miUmCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miUmSalesperson As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sSelect As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAbertos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClosed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents miContacto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miProposta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miVisita As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miReuniao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTelefonema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeguimento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miReclamacao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miProblema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAgenda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPendente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miCompleto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAdiado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miCancelado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEstatiticas As System.Windows.Forms.ToolStripMenuItem
End Class
