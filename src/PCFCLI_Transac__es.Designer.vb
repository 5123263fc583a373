<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLI_Transacções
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
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sFrom = New System.Windows.Forms.TextBox()
        Me.lTo = New System.Windows.Forms.Label()
        Me.sTo = New System.Windows.Forms.TextBox()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.lTotal = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lHeader
        '
        Me.lHeader.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lHeader.Location = New System.Drawing.Point(12, 8)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(836, 22)
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.Location = New System.Drawing.Point(12, 41)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(50, 20)
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFrom
        '
        Me.sFrom.Location = New System.Drawing.Point(66, 38)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.Size = New System.Drawing.Size(90, 21)
        '
        'lTo
        '
        Me.lTo.Location = New System.Drawing.Point(172, 41)
        Me.lTo.Name = "lTo"
        Me.lTo.Size = New System.Drawing.Size(30, 20)
        Me.lTo.Text = "To"
        Me.lTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTo
        '
        Me.sTo.Location = New System.Drawing.Point(206, 38)
        Me.sTo.Name = "sTo"
        Me.sTo.Size = New System.Drawing.Size(90, 21)
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(312, 37)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(80, 24)
        Me.btnShow.Text = "&Show"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'Grid1
        '
        Me.Grid1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Location = New System.Drawing.Point(12, 66)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(836, 444)
        '
        'lTotal
        '
        Me.lTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lTotal.Location = New System.Drawing.Point(420, 516)
        Me.lTotal.Name = "lTotal"
        Me.lTotal.Size = New System.Drawing.Size(300, 24)
        Me.lTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(12, 520)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 28)
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(762, 520)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(86, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFCLI_Transacções
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 560)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lTotal)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.sTo)
        Me.Controls.Add(Me.lTo)
        Me.Controls.Add(Me.sFrom)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.lHeader)
        Me.KeyPreview = True
        Me.Name = "PCFCLI_Transacções"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client transactions"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.TextBox
    Friend WithEvents lTo As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.TextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lTotal As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
