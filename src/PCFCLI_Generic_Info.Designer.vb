<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLI_Generic_Info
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
        Me.lHeader = New System.Windows.Forms.Label()
        Me.lPlafond = New System.Windows.Forms.Label()
        Me.sPlafond = New System.Windows.Forms.TextBox()
        Me.lPlafInt = New System.Windows.Forms.Label()
        Me.sPlafInt = New System.Windows.Forms.TextBox()
        Me.lSaldo = New System.Windows.Forms.Label()
        Me.sSaldo = New System.Windows.Forms.TextBox()
        Me.lVencido = New System.Windows.Forms.Label()
        Me.sVencido = New System.Windows.Forms.TextBox()
        Me.lLetras = New System.Windows.Forms.Label()
        Me.sLetras = New System.Windows.Forms.TextBox()
        Me.lGuias = New System.Windows.Forms.Label()
        Me.sGuias = New System.Windows.Forms.TextBox()
        Me.lEncomendas = New System.Windows.Forms.Label()
        Me.sEncomendas = New System.Windows.Forms.TextBox()
        Me.lRisco = New System.Windows.Forms.Label()
        Me.sRisco = New System.Windows.Forms.TextBox()
        Me.lDisponivel = New System.Windows.Forms.Label()
        Me.sDisponivel = New System.Windows.Forms.TextBox()
        Me.lFacturado = New System.Windows.Forms.Label()
        Me.sFacturado = New System.Windows.Forms.TextBox()
        Me.lUltAno = New System.Windows.Forms.Label()
        Me.sUltAno = New System.Windows.Forms.TextBox()
        Me.lVend = New System.Windows.Forms.Label()
        Me.sVend = New System.Windows.Forms.TextBox()
        Me.lDocs = New System.Windows.Forms.Label()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCC = New System.Windows.Forms.Button()
        Me.btnFact = New System.Windows.Forms.Button()
        Me.btnEnc = New System.Windows.Forms.Button()
        Me.btnOrc = New System.Windows.Forms.Button()
        Me.btnPrecos = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lHeader
        '
        Me.lHeader.Location = New System.Drawing.Point(12, 8)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(730, 22)
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPlafond
        '
        Me.lPlafond.Location = New System.Drawing.Point(12, 39)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(130, 20)
        Me.lPlafond.Text = "Credit limit"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(146, 36)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.Size = New System.Drawing.Size(110, 21)
        '
        'lPlafInt
        '
        Me.lPlafInt.Location = New System.Drawing.Point(12, 65)
        Me.lPlafInt.Name = "lPlafInt"
        Me.lPlafInt.Size = New System.Drawing.Size(130, 20)
        Me.lPlafInt.Text = "Internal limit"
        Me.lPlafInt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafInt
        '
        Me.sPlafInt.Location = New System.Drawing.Point(146, 62)
        Me.sPlafInt.Name = "sPlafInt"
        Me.sPlafInt.Size = New System.Drawing.Size(110, 21)
        '
        'lSaldo
        '
        Me.lSaldo.Location = New System.Drawing.Point(12, 91)
        Me.lSaldo.Name = "lSaldo"
        Me.lSaldo.Size = New System.Drawing.Size(130, 20)
        Me.lSaldo.Text = "Open balance"
        Me.lSaldo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSaldo
        '
        Me.sSaldo.Location = New System.Drawing.Point(146, 88)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.Size = New System.Drawing.Size(110, 21)
        '
        'lVencido
        '
        Me.lVencido.Location = New System.Drawing.Point(12, 117)
        Me.lVencido.Name = "lVencido"
        Me.lVencido.Size = New System.Drawing.Size(130, 20)
        Me.lVencido.Text = "Overdue"
        Me.lVencido.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVencido
        '
        Me.sVencido.Location = New System.Drawing.Point(146, 114)
        Me.sVencido.Name = "sVencido"
        Me.sVencido.Size = New System.Drawing.Size(110, 21)
        '
        'lLetras
        '
        Me.lLetras.Location = New System.Drawing.Point(12, 143)
        Me.lLetras.Name = "lLetras"
        Me.lLetras.Size = New System.Drawing.Size(130, 20)
        Me.lLetras.Text = "Bills not yet due"
        Me.lLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLetras
        '
        Me.sLetras.Location = New System.Drawing.Point(146, 140)
        Me.sLetras.Name = "sLetras"
        Me.sLetras.Size = New System.Drawing.Size(110, 21)
        '
        'lGuias
        '
        Me.lGuias.Location = New System.Drawing.Point(12, 169)
        Me.lGuias.Name = "lGuias"
        Me.lGuias.Size = New System.Drawing.Size(130, 20)
        Me.lGuias.Text = "Delivery notes"
        Me.lGuias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sGuias
        '
        Me.sGuias.Location = New System.Drawing.Point(146, 166)
        Me.sGuias.Name = "sGuias"
        Me.sGuias.Size = New System.Drawing.Size(110, 21)
        '
        'lEncomendas
        '
        Me.lEncomendas.Location = New System.Drawing.Point(270, 39)
        Me.lEncomendas.Name = "lEncomendas"
        Me.lEncomendas.Size = New System.Drawing.Size(150, 20)
        Me.lEncomendas.Text = "Pending orders"
        Me.lEncomendas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEncomendas
        '
        Me.sEncomendas.Location = New System.Drawing.Point(424, 36)
        Me.sEncomendas.Name = "sEncomendas"
        Me.sEncomendas.Size = New System.Drawing.Size(110, 21)
        '
        'lRisco
        '
        Me.lRisco.Location = New System.Drawing.Point(270, 65)
        Me.lRisco.Name = "lRisco"
        Me.lRisco.Size = New System.Drawing.Size(150, 20)
        Me.lRisco.Text = "Total risk"
        Me.lRisco.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRisco
        '
        Me.sRisco.Location = New System.Drawing.Point(424, 62)
        Me.sRisco.Name = "sRisco"
        Me.sRisco.Size = New System.Drawing.Size(110, 21)
        '
        'lDisponivel
        '
        Me.lDisponivel.Location = New System.Drawing.Point(270, 91)
        Me.lDisponivel.Name = "lDisponivel"
        Me.lDisponivel.Size = New System.Drawing.Size(150, 20)
        Me.lDisponivel.Text = "Available"
        Me.lDisponivel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDisponivel
        '
        Me.sDisponivel.Location = New System.Drawing.Point(424, 88)
        Me.sDisponivel.Name = "sDisponivel"
        Me.sDisponivel.Size = New System.Drawing.Size(110, 21)
        '
        'lFacturado
        '
        Me.lFacturado.Location = New System.Drawing.Point(270, 117)
        Me.lFacturado.Name = "lFacturado"
        Me.lFacturado.Size = New System.Drawing.Size(150, 20)
        Me.lFacturado.Text = "Sales this year"
        Me.lFacturado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFacturado
        '
        Me.sFacturado.Location = New System.Drawing.Point(424, 114)
        Me.sFacturado.Name = "sFacturado"
        Me.sFacturado.Size = New System.Drawing.Size(110, 21)
        '
        'lUltAno
        '
        Me.lUltAno.Location = New System.Drawing.Point(270, 143)
        Me.lUltAno.Name = "lUltAno"
        Me.lUltAno.Size = New System.Drawing.Size(150, 20)
        Me.lUltAno.Text = "Sales last 12 months"
        Me.lUltAno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUltAno
        '
        Me.sUltAno.Location = New System.Drawing.Point(424, 140)
        Me.sUltAno.Name = "sUltAno"
        Me.sUltAno.Size = New System.Drawing.Size(110, 21)
        '
        'lVend
        '
        Me.lVend.Location = New System.Drawing.Point(270, 169)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(150, 20)
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.Location = New System.Drawing.Point(424, 166)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(110, 21)
        '
        'lDocs
        '
        Me.lDocs.Location = New System.Drawing.Point(12, 200)
        Me.lDocs.Name = "lDocs"
        Me.lDocs.Size = New System.Drawing.Size(300, 20)
        Me.lDocs.Text = "Open documents"
        Me.lDocs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid1
        '
        Me.Grid1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Location = New System.Drawing.Point(12, 222)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(736, 240)
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.Location = New System.Drawing.Point(12, 476)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(36, 28)
        Me.btnPrev.Text = "<"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(52, 476)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(36, 28)
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCC
        '
        Me.btnCC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCC.Location = New System.Drawing.Point(100, 476)
        Me.btnCC.Name = "btnCC"
        Me.btnCC.Size = New System.Drawing.Size(110, 28)
        Me.btnCC.Text = "Current &Account"
        Me.btnCC.UseVisualStyleBackColor = True
        '
        'btnFact
        '
        Me.btnFact.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFact.Location = New System.Drawing.Point(214, 476)
        Me.btnFact.Name = "btnFact"
        Me.btnFact.Size = New System.Drawing.Size(80, 28)
        Me.btnFact.Text = "&Invoices"
        Me.btnFact.UseVisualStyleBackColor = True
        '
        'btnEnc
        '
        Me.btnEnc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEnc.Location = New System.Drawing.Point(298, 476)
        Me.btnEnc.Name = "btnEnc"
        Me.btnEnc.Size = New System.Drawing.Size(80, 28)
        Me.btnEnc.Text = "&Orders"
        Me.btnEnc.UseVisualStyleBackColor = True
        '
        'btnOrc
        '
        Me.btnOrc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOrc.Location = New System.Drawing.Point(382, 476)
        Me.btnOrc.Name = "btnOrc"
        Me.btnOrc.Size = New System.Drawing.Size(80, 28)
        Me.btnOrc.Text = "&Quotations"
        Me.btnOrc.UseVisualStyleBackColor = True
        '
        'btnPrecos
        '
        Me.btnPrecos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrecos.Location = New System.Drawing.Point(466, 476)
        Me.btnPrecos.Name = "btnPrecos"
        Me.btnPrecos.Size = New System.Drawing.Size(96, 28)
        Me.btnPrecos.Text = "Price &analysis"
        Me.btnPrecos.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(574, 476)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 28)
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(662, 476)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(86, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFCLI_Generic_Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnPrecos)
        Me.Controls.Add(Me.btnOrc)
        Me.Controls.Add(Me.btnEnc)
        Me.Controls.Add(Me.btnFact)
        Me.Controls.Add(Me.btnCC)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lDocs)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.sUltAno)
        Me.Controls.Add(Me.lUltAno)
        Me.Controls.Add(Me.sFacturado)
        Me.Controls.Add(Me.lFacturado)
        Me.Controls.Add(Me.sDisponivel)
        Me.Controls.Add(Me.lDisponivel)
        Me.Controls.Add(Me.sRisco)
        Me.Controls.Add(Me.lRisco)
        Me.Controls.Add(Me.sEncomendas)
        Me.Controls.Add(Me.lEncomendas)
        Me.Controls.Add(Me.sGuias)
        Me.Controls.Add(Me.lGuias)
        Me.Controls.Add(Me.sLetras)
        Me.Controls.Add(Me.lLetras)
        Me.Controls.Add(Me.sVencido)
        Me.Controls.Add(Me.lVencido)
        Me.Controls.Add(Me.sSaldo)
        Me.Controls.Add(Me.lSaldo)
        Me.Controls.Add(Me.sPlafInt)
        Me.Controls.Add(Me.lPlafInt)
        Me.Controls.Add(Me.sPlafond)
        Me.Controls.Add(Me.lPlafond)
        Me.Controls.Add(Me.lHeader)
        Me.KeyPreview = True
        Me.Name = "PCFCLI_Generic_Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client - Generic Information"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents lPlafond As System.Windows.Forms.Label
    Friend WithEvents sPlafond As System.Windows.Forms.TextBox
    Friend WithEvents lPlafInt As System.Windows.Forms.Label
    Friend WithEvents sPlafInt As System.Windows.Forms.TextBox
    Friend WithEvents lSaldo As System.Windows.Forms.Label
    Friend WithEvents sSaldo As System.Windows.Forms.TextBox
    Friend WithEvents lVencido As System.Windows.Forms.Label
    Friend WithEvents sVencido As System.Windows.Forms.TextBox
    Friend WithEvents lLetras As System.Windows.Forms.Label
    Friend WithEvents sLetras As System.Windows.Forms.TextBox
    Friend WithEvents lGuias As System.Windows.Forms.Label
    Friend WithEvents sGuias As System.Windows.Forms.TextBox
    Friend WithEvents lEncomendas As System.Windows.Forms.Label
    Friend WithEvents sEncomendas As System.Windows.Forms.TextBox
    Friend WithEvents lRisco As System.Windows.Forms.Label
    Friend WithEvents sRisco As System.Windows.Forms.TextBox
    Friend WithEvents lDisponivel As System.Windows.Forms.Label
    Friend WithEvents sDisponivel As System.Windows.Forms.TextBox
    Friend WithEvents lFacturado As System.Windows.Forms.Label
    Friend WithEvents sFacturado As System.Windows.Forms.TextBox
    Friend WithEvents lUltAno As System.Windows.Forms.Label
    Friend WithEvents sUltAno As System.Windows.Forms.TextBox
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents sVend As System.Windows.Forms.TextBox
    Friend WithEvents lDocs As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCC As System.Windows.Forms.Button
    Friend WithEvents btnFact As System.Windows.Forms.Button
    Friend WithEvents btnEnc As System.Windows.Forms.Button
    Friend WithEvents btnOrc As System.Windows.Forms.Button
    Friend WithEvents btnPrecos As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
