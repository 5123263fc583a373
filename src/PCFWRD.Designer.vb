<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFWRD
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Editor As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriarNovoFicheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbriFicheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarComoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestDePagementoTipo1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestDePagamentoTipo2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestDePagamentoTipo3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PagamentoDeInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EncomendaASupplierTipo1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncomendaASupplierTipo2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrçamentoTipo1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrçamentoTipo2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrçamentoTipo3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SalvaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFWRD))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Editor = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SalvaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OpçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriarNovoFicheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbriFicheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestDePagementoTipo1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestDePagamentoTipo2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestDePagamentoTipo3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.PagamentoDeInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.EncomendaASupplierTipo1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncomendaASupplierTipo2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrçamentoTipo1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrçamentoTipo2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrçamentoTipo3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarComoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "doc1"
        '
        'Editor
        '
        Me.Editor.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Editor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Editor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Editor.HideSelection = False
        Me.Editor.Location = New System.Drawing.Point(0, 24)
        Me.Editor.MaxLength = 0
        Me.Editor.Multiline = True
        Me.Editor.Name = "Editor"
        Me.Editor.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Editor.Size = New System.Drawing.Size(707, 465)
        Me.Editor.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(112, 26)
        '
        'SalvaToolStripMenuItem
        '
        Me.SalvaToolStripMenuItem.Name = "SalvaToolStripMenuItem"
        Me.SalvaToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SalvaToolStripMenuItem.Text = "Save"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpçõesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(707, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpçõesToolStripMenuItem
        '
        Me.OpçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CriarNovoFicheiroToolStripMenuItem, Me.AbriFicheiroToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator4, Me.GuardarToolStripMenuItem, Me.GuardarComoToolStripMenuItem, Me.ToolStripSeparator5, Me.SairToolStripMenuItem})
        Me.OpçõesToolStripMenuItem.Name = "OpçõesToolStripMenuItem"
        Me.OpçõesToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.OpçõesToolStripMenuItem.Text = "Options"
        '
        'CriarNovoFicheiroToolStripMenuItem
        '
        Me.CriarNovoFicheiroToolStripMenuItem.Name = "CriarNovoFicheiroToolStripMenuItem"
        Me.CriarNovoFicheiroToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CriarNovoFicheiroToolStripMenuItem.Text = "Create New File"
        '
        'AbriFicheiroToolStripMenuItem
        '
        Me.AbriFicheiroToolStripMenuItem.Name = "AbriFicheiroToolStripMenuItem"
        Me.AbriFicheiroToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AbriFicheiroToolStripMenuItem.Text = "Open Existing File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RequestDePagementoTipo1ToolStripMenuItem, Me.RequestDePagamentoTipo2ToolStripMenuItem1, Me.RequestDePagamentoTipo3ToolStripMenuItem1, Me.ToolStripSeparator8, Me.PagamentoDeInvoiceToolStripMenuItem, Me.ToolStripSeparator7, Me.EncomendaASupplierTipo1ToolStripMenuItem, Me.EncomendaASupplierTipo2ToolStripMenuItem1, Me.ToolStripSeparator6, Me.OrçamentoTipo1ToolStripMenuItem1, Me.OrçamentoTipo2ToolStripMenuItem1, Me.OrçamentoTipo3ToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem1.Text = "Standard Texts"
        '
        'RequestDePagementoTipo1ToolStripMenuItem
        '
        Me.RequestDePagementoTipo1ToolStripMenuItem.Name = "RequestDePagementoTipo1ToolStripMenuItem"
        Me.RequestDePagementoTipo1ToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.RequestDePagementoTipo1ToolStripMenuItem.Text = "Request Payment Type 1"
        '
        'RequestDePagamentoTipo2ToolStripMenuItem1
        '
        Me.RequestDePagamentoTipo2ToolStripMenuItem1.Name = "RequestDePagamentoTipo2ToolStripMenuItem1"
        Me.RequestDePagamentoTipo2ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.RequestDePagamentoTipo2ToolStripMenuItem1.Text = "Request Payment Type 2"
        '
        'RequestDePagamentoTipo3ToolStripMenuItem1
        '
        Me.RequestDePagamentoTipo3ToolStripMenuItem1.Name = "RequestDePagamentoTipo3ToolStripMenuItem1"
        Me.RequestDePagamentoTipo3ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.RequestDePagamentoTipo3ToolStripMenuItem1.Text = "Request Payment Type 3"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(201, 6)
        '
        'PagamentoDeInvoiceToolStripMenuItem
        '
        Me.PagamentoDeInvoiceToolStripMenuItem.Name = "PagamentoDeInvoiceToolStripMenuItem"
        Me.PagamentoDeInvoiceToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PagamentoDeInvoiceToolStripMenuItem.Text = "Send Payment"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(201, 6)
        '
        'EncomendaASupplierTipo1ToolStripMenuItem
        '
        Me.EncomendaASupplierTipo1ToolStripMenuItem.Name = "EncomendaASupplierTipo1ToolStripMenuItem"
        Me.EncomendaASupplierTipo1ToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.EncomendaASupplierTipo1ToolStripMenuItem.Text = "Supplier Order Type 1"
        '
        'EncomendaASupplierTipo2ToolStripMenuItem1
        '
        Me.EncomendaASupplierTipo2ToolStripMenuItem1.Name = "EncomendaASupplierTipo2ToolStripMenuItem1"
        Me.EncomendaASupplierTipo2ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.EncomendaASupplierTipo2ToolStripMenuItem1.Text = "Supplier Order Type 2"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(201, 6)
        '
        'OrçamentoTipo1ToolStripMenuItem1
        '
        Me.OrçamentoTipo1ToolStripMenuItem1.Name = "OrçamentoTipo1ToolStripMenuItem1"
        Me.OrçamentoTipo1ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.OrçamentoTipo1ToolStripMenuItem1.Text = "Quotation Type 1"
        '
        'OrçamentoTipo2ToolStripMenuItem1
        '
        Me.OrçamentoTipo2ToolStripMenuItem1.Name = "OrçamentoTipo2ToolStripMenuItem1"
        Me.OrçamentoTipo2ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.OrçamentoTipo2ToolStripMenuItem1.Text = "Quotation Type 2"
        '
        'OrçamentoTipo3ToolStripMenuItem1
        '
        Me.OrçamentoTipo3ToolStripMenuItem1.Name = "OrçamentoTipo3ToolStripMenuItem1"
        Me.OrçamentoTipo3ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.OrçamentoTipo3ToolStripMenuItem1.Text = "Quotation Type 3"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(164, 6)
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.GuardarToolStripMenuItem.Text = "Save"
        '
        'GuardarComoToolStripMenuItem
        '
        Me.GuardarComoToolStripMenuItem.Name = "GuardarComoToolStripMenuItem"
        Me.GuardarComoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.GuardarComoToolStripMenuItem.Text = "Save As ..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(164, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SairToolStripMenuItem.Text = "Exit"
        '
        'PCFWRD
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(707, 489)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Editor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "PCFWRD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Mini Text Processor"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
