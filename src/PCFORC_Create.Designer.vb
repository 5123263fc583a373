<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFORC_Create
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sClient = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sStatus = New System.Windows.Forms.TextBox()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sTotal = New System.Windows.Forms.TextBox()
        Me.rbInvoice = New System.Windows.Forms.RadioButton()
        Me.rbGuia = New System.Windows.Forms.RadioButton()
        Me.rbOrder = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sDocDate = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(700, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Create a document from a quotation"
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Client"
        Me.sClient.Location = New System.Drawing.Point(85, 40)
        Me.sClient.Name = "sClient"
        Me.sClient.Size = New System.Drawing.Size(380, 20)
        Me.sClient.TabIndex = 2
        Me.sClient.ReadOnly = True
        Me.Label2.Location = New System.Drawing.Point(480, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Status"
        Me.sStatus.Location = New System.Drawing.Point(535, 40)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(180, 20)
        Me.sStatus.TabIndex = 4
        Me.sStatus.ReadOnly = True
        Me.Grid1.Location = New System.Drawing.Point(12, 70)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(760, 260)
        Me.Grid1.TabIndex = 5
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.MultiSelect = False
        Me.Grid1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(560, 341)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Total"
        Me.sTotal.Location = New System.Drawing.Point(642, 338)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(130, 20)
        Me.sTotal.TabIndex = 7
        Me.sTotal.ReadOnly = True
        Me.rbInvoice.Location = New System.Drawing.Point(12, 340)
        Me.rbInvoice.Name = "rbInvoice"
        Me.rbInvoice.Size = New System.Drawing.Size(120, 22)
        Me.rbInvoice.TabIndex = 8
        Me.rbInvoice.Text = "Invoice"
        Me.rbGuia.Location = New System.Drawing.Point(140, 340)
        Me.rbGuia.Name = "rbGuia"
        Me.rbGuia.Size = New System.Drawing.Size(160, 22)
        Me.rbGuia.TabIndex = 9
        Me.rbGuia.Text = "Shipping Document"
        Me.rbOrder.Location = New System.Drawing.Point(308, 340)
        Me.rbOrder.Name = "rbOrder"
        Me.rbOrder.Size = New System.Drawing.Size(120, 22)
        Me.rbOrder.TabIndex = 10
        Me.rbOrder.Text = "Client Order"
        Me.Label4.Location = New System.Drawing.Point(12, 371)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Date"
        Me.sDocDate.Location = New System.Drawing.Point(85, 368)
        Me.sDocDate.Name = "sDocDate"
        Me.sDocDate.Size = New System.Drawing.Size(100, 20)
        Me.sDocDate.TabIndex = 11
        Me.btnSave.Location = New System.Drawing.Point(577, 400)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(95, 28)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Create"
        Me.btnReturn.Location = New System.Drawing.Point(677, 400)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(95, 28)
        Me.btnReturn.TabIndex = 13
        Me.btnReturn.Text = "Return"
        '
        'PCFORC_Create
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(784, 440)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Label1, Me.sClient, Me.Label2, Me.sStatus, Me.Grid1, Me.Label3, Me.sTotal, Me.rbInvoice, Me.rbGuia, Me.rbOrder, Me.Label4, Me.sDocDate, Me.btnSave, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFORC_Create"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Document from Quotation"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sClient As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sStatus As System.Windows.Forms.TextBox
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sTotal As System.Windows.Forms.TextBox
    Friend WithEvents rbInvoice As System.Windows.Forms.RadioButton
    Friend WithEvents rbGuia As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrder As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDocDate As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
