<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_K33_Itens_Orçamentos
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
        Me.sDateFrom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sDateTo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sCliCode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sProduct = New System.Windows.Forms.TextBox()
        Me.SitA = New System.Windows.Forms.CheckBox()
        Me.SitB = New System.Windows.Forms.CheckBox()
        Me.SitC = New System.Windows.Forms.CheckBox()
        Me.SitD = New System.Windows.Forms.CheckBox()
        Me.SitX = New System.Windows.Forms.CheckBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(420, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Quotation Items"
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "From"
        Me.sDateFrom.Location = New System.Drawing.Point(85, 40)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.Size = New System.Drawing.Size(100, 20)
        Me.sDateFrom.TabIndex = 2
        Me.Label2.Location = New System.Drawing.Point(200, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "To"
        Me.sDateTo.Location = New System.Drawing.Point(245, 40)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.Size = New System.Drawing.Size(100, 20)
        Me.sDateTo.TabIndex = 4
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Client"
        Me.sCliCode.Location = New System.Drawing.Point(85, 68)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(100, 20)
        Me.sCliCode.TabIndex = 6
        Me.Label4.Location = New System.Drawing.Point(200, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Product"
        Me.sProduct.Location = New System.Drawing.Point(245, 68)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(100, 20)
        Me.sProduct.TabIndex = 8
        Me.SitA.Location = New System.Drawing.Point(85, 100)
        Me.SitA.Name = "SitA"
        Me.SitA.Size = New System.Drawing.Size(250, 20)
        Me.SitA.TabIndex = 9
        Me.SitA.Text = "A - Open"
        Me.SitB.Location = New System.Drawing.Point(85, 124)
        Me.SitB.Name = "SitB"
        Me.SitB.Size = New System.Drawing.Size(250, 20)
        Me.SitB.TabIndex = 10
        Me.SitB.Text = "B - Sent"
        Me.SitC.Location = New System.Drawing.Point(85, 148)
        Me.SitC.Name = "SitC"
        Me.SitC.Size = New System.Drawing.Size(250, 20)
        Me.SitC.TabIndex = 11
        Me.SitC.Text = "C - Accepted (All Items)"
        Me.SitD.Location = New System.Drawing.Point(85, 172)
        Me.SitD.Name = "SitD"
        Me.SitD.Size = New System.Drawing.Size(250, 20)
        Me.SitD.TabIndex = 12
        Me.SitD.Text = "D - Accepted (Partial)"
        Me.SitX.Location = New System.Drawing.Point(85, 196)
        Me.SitX.Name = "SitX"
        Me.SitX.Size = New System.Drawing.Size(250, 20)
        Me.SitX.TabIndex = 13
        Me.SitX.Text = "X - Not Accepted"
        Me.btnPrint.Location = New System.Drawing.Point(245, 230)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 28)
        Me.btnPrint.TabIndex = 14
        Me.btnPrint.Text = "Print"
        Me.btnCancel.Location = New System.Drawing.Point(345, 230)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 28)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        '
        'PCFMAP_K33_Itens_Orçamentos
        '
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(455, 270)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Label1, Me.sDateFrom, Me.Label2, Me.sDateTo, Me.Label3, Me.sCliCode, Me.Label4, Me.sProduct, Me.SitA, Me.SitB, Me.SitC, Me.SitD, Me.SitX, Me.btnPrint, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "PCFMAP_K33_Itens_Orçamentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Selection Criteria"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sProduct As System.Windows.Forms.TextBox
    Friend WithEvents SitA As System.Windows.Forms.CheckBox
    Friend WithEvents SitB As System.Windows.Forms.CheckBox
    Friend WithEvents SitC As System.Windows.Forms.CheckBox
    Friend WithEvents SitD As System.Windows.Forms.CheckBox
    Friend WithEvents SitX As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
