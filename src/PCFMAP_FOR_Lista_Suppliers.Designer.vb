<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_FOR_Lista_Suppliers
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
        Me.lStatus = New System.Windows.Forms.Label()
        Me.sStatus = New System.Windows.Forms.ComboBox()
        Me.lType = New System.Windows.Forms.Label()
        Me.sType = New System.Windows.Forms.ComboBox()
        Me.lRegion = New System.Windows.Forms.Label()
        Me.sRegion = New System.Windows.Forms.ComboBox()
        Me.rbCode = New System.Windows.Forms.RadioButton()
        Me.rbName = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lStatus
        '
        Me.lStatus.Location = New System.Drawing.Point(12, 15)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(90, 20)
        Me.lStatus.Text = "Status"
        Me.lStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatus
        '
        Me.sStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sStatus.Location = New System.Drawing.Point(106, 12)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(220, 21)
        '
        'lType
        '
        Me.lType.Location = New System.Drawing.Point(12, 41)
        Me.lType.Name = "lType"
        Me.lType.Size = New System.Drawing.Size(90, 20)
        Me.lType.Text = "Type"
        Me.lType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sType
        '
        Me.sType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sType.Location = New System.Drawing.Point(106, 38)
        Me.sType.Name = "sType"
        Me.sType.Size = New System.Drawing.Size(220, 21)
        '
        'lRegion
        '
        Me.lRegion.Location = New System.Drawing.Point(12, 67)
        Me.lRegion.Name = "lRegion"
        Me.lRegion.Size = New System.Drawing.Size(90, 20)
        Me.lRegion.Text = "Region"
        Me.lRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRegion
        '
        Me.sRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sRegion.Location = New System.Drawing.Point(106, 64)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.Size = New System.Drawing.Size(220, 21)
        '
        'rbCode
        '
        Me.rbCode.Location = New System.Drawing.Point(340, 14)
        Me.rbCode.Name = "rbCode"
        Me.rbCode.Size = New System.Drawing.Size(140, 22)
        Me.rbCode.Checked = True
        Me.rbCode.Text = "Order by code"
        '
        'rbName
        '
        Me.rbName.Location = New System.Drawing.Point(340, 40)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(140, 22)
        Me.rbName.Text = "Order by name"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(12, 130)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 28)
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(402, 130)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(86, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFMAP_FOR_Lista_Suppliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 170)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.rbName)
        Me.Controls.Add(Me.rbCode)
        Me.Controls.Add(Me.sRegion)
        Me.Controls.Add(Me.lRegion)
        Me.Controls.Add(Me.sType)
        Me.Controls.Add(Me.lType)
        Me.Controls.Add(Me.sStatus)
        Me.Controls.Add(Me.lStatus)
        Me.KeyPreview = True
        Me.Name = "PCFMAP_FOR_Lista_Suppliers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List of suppliers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents sStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lType As System.Windows.Forms.Label
    Friend WithEvents sType As System.Windows.Forms.ComboBox
    Friend WithEvents lRegion As System.Windows.Forms.Label
    Friend WithEvents sRegion As System.Windows.Forms.ComboBox
    Friend WithEvents rbCode As System.Windows.Forms.RadioButton
    Friend WithEvents rbName As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
