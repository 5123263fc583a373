<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFR92_Activity_New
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lEstr = New System.Windows.Forms.Label()
        Me.sEstruct = New System.Windows.Forms.TextBox()
        Me.lEstrNm = New System.Windows.Forms.Label()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.DateTimePicker()
        Me.lGrupo = New System.Windows.Forms.Label()
        Me.sGrupo = New System.Windows.Forms.TextBox()
        Me.lTipo = New System.Windows.Forms.Label()
        Me.sTipo = New System.Windows.Forms.ComboBox()
        Me.lComm = New System.Windows.Forms.Label()
        Me.sComm = New System.Windows.Forms.TextBox()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.lLin = New System.Windows.Forms.Label()
        Me.sLinProd = New System.Windows.Forms.TextBox()
        Me.lLinQ = New System.Windows.Forms.Label()
        Me.sLinQty = New System.Windows.Forms.TextBox()
        Me.btnAddLine = New System.Windows.Forms.Button()
        Me.btnDelLine = New System.Windows.Forms.Button()
        Me.lTotals = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lEstr
        '
        Me.lEstr.AutoSize = False
        Me.lEstr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lEstr.Location = New System.Drawing.Point(12, 12)
        Me.lEstr.Name = "lEstr"
        Me.lEstr.Size = New System.Drawing.Size(100, 20)
        Me.lEstr.TabIndex = 0
        Me.lEstr.Text = "BOM (Product)"
        '
        'sEstruct
        '
        Me.sEstruct.MaxLength = 12
        Me.sEstruct.Location = New System.Drawing.Point(114, 12)
        Me.sEstruct.Name = "sEstruct"
        Me.sEstruct.Size = New System.Drawing.Size(120, 20)
        Me.sEstruct.TabIndex = 1
        '
        'lEstrNm
        '
        Me.lEstrNm.AutoSize = False
        Me.lEstrNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lEstrNm.Location = New System.Drawing.Point(240, 12)
        Me.lEstrNm.Name = "lEstrNm"
        Me.lEstrNm.Size = New System.Drawing.Size(300, 20)
        Me.lEstrNm.TabIndex = 2
        Me.lEstrNm.Text = ""
        '
        'lDate
        '
        Me.lDate.AutoSize = False
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lDate.Location = New System.Drawing.Point(560, 12)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(40, 20)
        Me.lDate.TabIndex = 3
        Me.lDate.Text = "Date"
        '
        'sDate
        '
        Me.sDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sDate.Location = New System.Drawing.Point(604, 12)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(140, 20)
        Me.sDate.TabIndex = 4
        '
        'lGrupo
        '
        Me.lGrupo.AutoSize = False
        Me.lGrupo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lGrupo.Location = New System.Drawing.Point(12, 38)
        Me.lGrupo.Name = "lGrupo"
        Me.lGrupo.Size = New System.Drawing.Size(100, 20)
        Me.lGrupo.TabIndex = 5
        Me.lGrupo.Text = "Group"
        '
        'sGrupo
        '
        Me.sGrupo.MaxLength = 3
        Me.sGrupo.Location = New System.Drawing.Point(114, 38)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.Size = New System.Drawing.Size(50, 20)
        Me.sGrupo.TabIndex = 6
        '
        'lTipo
        '
        Me.lTipo.AutoSize = False
        Me.lTipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lTipo.Location = New System.Drawing.Point(240, 38)
        Me.lTipo.Name = "lTipo"
        Me.lTipo.Size = New System.Drawing.Size(40, 20)
        Me.lTipo.TabIndex = 7
        Me.lTipo.Text = "Type"
        '
        'sTipo
        '
        Me.sTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sTipo.Location = New System.Drawing.Point(284, 38)
        Me.sTipo.Name = "sTipo"
        Me.sTipo.Size = New System.Drawing.Size(160, 20)
        Me.sTipo.TabIndex = 8
        '
        'lComm
        '
        Me.lComm.AutoSize = False
        Me.lComm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lComm.Location = New System.Drawing.Point(12, 64)
        Me.lComm.Name = "lComm"
        Me.lComm.Size = New System.Drawing.Size(100, 20)
        Me.lComm.TabIndex = 9
        Me.lComm.Text = "Comment"
        '
        'sComm
        '
        Me.sComm.MaxLength = 60
        Me.sComm.Location = New System.Drawing.Point(114, 64)
        Me.sComm.Name = "sComm"
        Me.sComm.Size = New System.Drawing.Size(630, 20)
        Me.sComm.TabIndex = 10
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = "9,1,0,0,0,85,Columns:0{Width:17;}" & vbTab & "1{Width:100;Caption:""Product"";}" & vbTab & "2{Width:220;Caption:""Name"";}" & vbTab & "3{Width:40;Caption:""M/O"";}" & vbTab & "4{Width:80;Caption:""Quantity"";}" & vbTab & "5{Width:80;Caption:""Unit"";}" & vbTab & "6{Width:80;Caption:""Cost"";}" & vbTab & "7{Width:80;Caption:""Total"";}" & vbTab & "8{Width:80;Caption:""Tot. Cost"";}"
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Location = New System.Drawing.Point(12, 94)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(736, 280)
        Me.Grid1.TabIndex = 11
        '
        'lLin
        '
        Me.lLin.AutoSize = False
        Me.lLin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lLin.Location = New System.Drawing.Point(12, 386)
        Me.lLin.Name = "lLin"
        Me.lLin.Size = New System.Drawing.Size(60, 20)
        Me.lLin.TabIndex = 12
        Me.lLin.Text = "Product"
        '
        'sLinProd
        '
        Me.sLinProd.MaxLength = 12
        Me.sLinProd.Location = New System.Drawing.Point(74, 386)
        Me.sLinProd.Name = "sLinProd"
        Me.sLinProd.Size = New System.Drawing.Size(110, 20)
        Me.sLinProd.TabIndex = 13
        '
        'lLinQ
        '
        Me.lLinQ.AutoSize = False
        Me.lLinQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lLinQ.Location = New System.Drawing.Point(196, 386)
        Me.lLinQ.Name = "lLinQ"
        Me.lLinQ.Size = New System.Drawing.Size(60, 20)
        Me.lLinQ.TabIndex = 14
        Me.lLinQ.Text = "Quantity"
        '
        'sLinQty
        '
        Me.sLinQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sLinQty.Location = New System.Drawing.Point(258, 386)
        Me.sLinQty.Name = "sLinQty"
        Me.sLinQty.Size = New System.Drawing.Size(80, 20)
        Me.sLinQty.TabIndex = 15
        '
        'btnAddLine
        '
        Me.btnAddLine.Location = New System.Drawing.Point(350, 382)
        Me.btnAddLine.Name = "btnAddLine"
        Me.btnAddLine.Size = New System.Drawing.Size(100, 28)
        Me.btnAddLine.TabIndex = 16
        Me.btnAddLine.Text = "Add Line"
        Me.btnAddLine.UseVisualStyleBackColor = True
        Me.btnAddLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnDelLine
        '
        Me.btnDelLine.Location = New System.Drawing.Point(456, 382)
        Me.btnDelLine.Name = "btnDelLine"
        Me.btnDelLine.Size = New System.Drawing.Size(100, 28)
        Me.btnDelLine.TabIndex = 17
        Me.btnDelLine.Text = "Remove Line"
        Me.btnDelLine.UseVisualStyleBackColor = True
        Me.btnDelLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'lTotals
        '
        Me.lTotals.AutoSize = False
        Me.lTotals.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lTotals.Location = New System.Drawing.Point(12, 416)
        Me.lTotals.Name = "lTotals"
        Me.lTotals.Size = New System.Drawing.Size(736, 20)
        Me.lTotals.TabIndex = 18
        Me.lTotals.Text = ""
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 456)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 28)
        Me.btnSave.TabIndex = 19
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(648, 456)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 20
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PCFR92_Activity_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(760, 500)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lTotals)
        Me.Controls.Add(Me.btnDelLine)
        Me.Controls.Add(Me.btnAddLine)
        Me.Controls.Add(Me.sLinQty)
        Me.Controls.Add(Me.lLinQ)
        Me.Controls.Add(Me.sLinProd)
        Me.Controls.Add(Me.lLin)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.sComm)
        Me.Controls.Add(Me.lComm)
        Me.Controls.Add(Me.sTipo)
        Me.Controls.Add(Me.lTipo)
        Me.Controls.Add(Me.sGrupo)
        Me.Controls.Add(Me.lGrupo)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.lEstrNm)
        Me.Controls.Add(Me.sEstruct)
        Me.Controls.Add(Me.lEstr)
        Me.KeyPreview = True
        Me.Name = "PCFR92_Activity_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - New Bill of Materials"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lEstr As System.Windows.Forms.Label
    Friend WithEvents sEstruct As System.Windows.Forms.TextBox
    Friend WithEvents lEstrNm As System.Windows.Forms.Label
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lGrupo As System.Windows.Forms.Label
    Friend WithEvents sGrupo As System.Windows.Forms.TextBox
    Friend WithEvents lTipo As System.Windows.Forms.Label
    Friend WithEvents sTipo As System.Windows.Forms.ComboBox
    Friend WithEvents lComm As System.Windows.Forms.Label
    Friend WithEvents sComm As System.Windows.Forms.TextBox
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lLin As System.Windows.Forms.Label
    Friend WithEvents sLinProd As System.Windows.Forms.TextBox
    Friend WithEvents lLinQ As System.Windows.Forms.Label
    Friend WithEvents sLinQty As System.Windows.Forms.TextBox
    Friend WithEvents btnAddLine As System.Windows.Forms.Button
    Friend WithEvents btnDelLine As System.Windows.Forms.Button
    Friend WithEvents lTotals As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
