<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AbreFicheiro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnEnd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRetry As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Progress1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AbreFicheiro))
        Me.btnEnd = New Infragistics.Win.Misc.UltraButton
        Me.btnRetry = New Infragistics.Win.Misc.UltraButton
        Me.Progress1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(32, 64)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(136, 32)
        Me.btnEnd.TabIndex = 1
        Me.btnEnd.Text = "Termina a Aplicação"
        '
        'btnRetry
        '
        Me.btnRetry.Location = New System.Drawing.Point(184, 64)
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.Size = New System.Drawing.Size(136, 32)
        Me.btnRetry.TabIndex = 2
        Me.btnRetry.Text = "Tenta Novamente"
        '
        'Progress1
        '
        Me.Progress1.Location = New System.Drawing.Point(8, 64)
        Me.Progress1.Name = "Progress1"
        Me.Progress1.Size = New System.Drawing.Size(336, 24)
        Me.Progress1.TabIndex = 3
        Me.Progress1.Text = "[Formatted]"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "\pcffiles\data\pcfpro.dbf"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "não pode ser aberto ..."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Tentando abrir o ficheiro"
        '
        'AbreFicheiro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 101)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnRetry)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.Progress1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AbreFicheiro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Abertura de Ficheiro"
        Me.ResumeLayout(False)

    End Sub
End Class
