<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL29_Totais
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblDoc As System.Windows.Forms.Label
    Friend WithEvents tblTot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDoc = New System.Windows.Forms.Label
        Me.tblTot = New System.Windows.Forms.TableLayoutPanel
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.lblDoc.Location = New System.Drawing.Point(12, 10)
        Me.lblDoc.Size = New System.Drawing.Size(300, 22)
        Me.lblDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tblTot.Location = New System.Drawing.Point(12, 38)
        Me.tblTot.Size = New System.Drawing.Size(300, 210)
        Me.tblTot.ColumnCount = 2
        Me.tblTot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.tblTot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.tblTot.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.btnReturn.Location = New System.Drawing.Point(112, 258)
        Me.btnReturn.Size = New System.Drawing.Size(96, 32)
        Me.btnReturn.Text = "Return"
        Me.Label22.Location = New System.Drawing.Point(252, 280)
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.Text = "PCFL29"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(324, 300)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDoc, Me.tblTot, Me.btnReturn, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "PCFL29_Totais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Totals"
        Me.ResumeLayout(False)
    End Sub
End Class
