<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Bobines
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
        Me.lHeader = New System.Windows.Forms.Label()
        Me.cbActive = New System.Windows.Forms.CheckBox()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.lBob = New System.Windows.Forms.Label()
        Me.sBobine = New System.Windows.Forms.TextBox()
        Me.lType = New System.Windows.Forms.Label()
        Me.sType = New System.Windows.Forms.TextBox()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.DateTimePicker()
        Me.lForn = New System.Windows.Forms.Label()
        Me.sForn = New System.Windows.Forms.TextBox()
        Me.lLocal = New System.Windows.Forms.Label()
        Me.sLocal = New System.Windows.Forms.TextBox()
        Me.lIni = New System.Windows.Forms.Label()
        Me.sQtyIni = New System.Windows.Forms.TextBox()
        Me.lCortes = New System.Windows.Forms.Label()
        Me.sCortes = New System.Windows.Forms.TextBox()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.sStatus = New System.Windows.Forms.TextBox()
        Me.lPass = New System.Windows.Forms.Label()
        Me.sPass = New System.Windows.Forms.TextBox()
        Me.lRes = New System.Windows.Forms.Label()
        Me.sRes = New System.Windows.Forms.TextBox()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lHeader
        '
        Me.lHeader.AutoSize = False
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lHeader.Location = New System.Drawing.Point(12, 10)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(600, 20)
        Me.lHeader.TabIndex = 0
        Me.lHeader.Text = ""
        '
        'cbActive
        '
        Me.cbActive.Location = New System.Drawing.Point(620, 10)
        Me.cbActive.Name = "cbActive"
        Me.cbActive.Size = New System.Drawing.Size(130, 20)
        Me.cbActive.TabIndex = 1
        Me.cbActive.Text = "Only reels in use"
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = "12,1,0,0,0,85,Columns:0{Width:17;}" & vbTab & "1{Width:110;Caption:""Reel"";}" & vbTab & "2{Width:40;Caption:""Type"";}" & vbTab & "3{Width:80;Caption:""Date"";}" & vbTab & "4{Width:70;Caption:""Supplier"";}" & vbTab & "5{Width:60;Caption:""Location"";}" & vbTab & "6{Width:80;Caption:""Initial"";}" & vbTab & "7{Width:80;Caption:""Cuts"";}" & vbTab & "8{Width:80;Caption:""Actual"";}" & vbTab & "9{Width:70;Caption:""Pass"";}" & vbTab & "10{Width:70;Caption:""Res"";}" & vbTab & "11{Width:40;Caption:""Recno"";Visible:False;}"
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Location = New System.Drawing.Point(12, 36)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(736, 250)
        Me.Grid1.TabIndex = 2
        '
        'lBob
        '
        Me.lBob.AutoSize = False
        Me.lBob.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lBob.Location = New System.Drawing.Point(12, 298)
        Me.lBob.Name = "lBob"
        Me.lBob.Size = New System.Drawing.Size(70, 20)
        Me.lBob.TabIndex = 3
        Me.lBob.Text = "Reel"
        '
        'sBobine
        '
        Me.sBobine.MaxLength = 15
        Me.sBobine.Location = New System.Drawing.Point(84, 298)
        Me.sBobine.Name = "sBobine"
        Me.sBobine.Size = New System.Drawing.Size(120, 20)
        Me.sBobine.TabIndex = 4
        '
        'lType
        '
        Me.lType.AutoSize = False
        Me.lType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lType.Location = New System.Drawing.Point(214, 298)
        Me.lType.Name = "lType"
        Me.lType.Size = New System.Drawing.Size(40, 20)
        Me.lType.TabIndex = 5
        Me.lType.Text = "Type"
        '
        'sType
        '
        Me.sType.MaxLength = 1
        Me.sType.Location = New System.Drawing.Point(256, 298)
        Me.sType.Name = "sType"
        Me.sType.Size = New System.Drawing.Size(30, 20)
        Me.sType.TabIndex = 6
        '
        'lDate
        '
        Me.lDate.AutoSize = False
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lDate.Location = New System.Drawing.Point(300, 298)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(40, 20)
        Me.lDate.TabIndex = 7
        Me.lDate.Text = "Date"
        '
        'sDate
        '
        Me.sDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sDate.Location = New System.Drawing.Point(342, 298)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(110, 20)
        Me.sDate.TabIndex = 8
        '
        'lForn
        '
        Me.lForn.AutoSize = False
        Me.lForn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lForn.Location = New System.Drawing.Point(466, 298)
        Me.lForn.Name = "lForn"
        Me.lForn.Size = New System.Drawing.Size(60, 20)
        Me.lForn.TabIndex = 9
        Me.lForn.Text = "Supplier"
        '
        'sForn
        '
        Me.sForn.MaxLength = 8
        Me.sForn.Location = New System.Drawing.Point(528, 298)
        Me.sForn.Name = "sForn"
        Me.sForn.Size = New System.Drawing.Size(90, 20)
        Me.sForn.TabIndex = 10
        '
        'lLocal
        '
        Me.lLocal.AutoSize = False
        Me.lLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lLocal.Location = New System.Drawing.Point(12, 324)
        Me.lLocal.Name = "lLocal"
        Me.lLocal.Size = New System.Drawing.Size(70, 20)
        Me.lLocal.TabIndex = 11
        Me.lLocal.Text = "Location"
        '
        'sLocal
        '
        Me.sLocal.MaxLength = 2
        Me.sLocal.Location = New System.Drawing.Point(84, 324)
        Me.sLocal.Name = "sLocal"
        Me.sLocal.Size = New System.Drawing.Size(40, 20)
        Me.sLocal.TabIndex = 12
        '
        'lIni
        '
        Me.lIni.AutoSize = False
        Me.lIni.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lIni.Location = New System.Drawing.Point(214, 324)
        Me.lIni.Name = "lIni"
        Me.lIni.Size = New System.Drawing.Size(40, 20)
        Me.lIni.TabIndex = 13
        Me.lIni.Text = "Initial"
        '
        'sQtyIni
        '
        Me.sQtyIni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sQtyIni.Location = New System.Drawing.Point(256, 324)
        Me.sQtyIni.Name = "sQtyIni"
        Me.sQtyIni.Size = New System.Drawing.Size(90, 20)
        Me.sQtyIni.TabIndex = 14
        '
        'lCortes
        '
        Me.lCortes.AutoSize = False
        Me.lCortes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lCortes.Location = New System.Drawing.Point(360, 324)
        Me.lCortes.Name = "lCortes"
        Me.lCortes.Size = New System.Drawing.Size(40, 20)
        Me.lCortes.TabIndex = 15
        Me.lCortes.Text = "Cuts"
        '
        'sCortes
        '
        Me.sCortes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sCortes.Location = New System.Drawing.Point(402, 324)
        Me.sCortes.Name = "sCortes"
        Me.sCortes.Size = New System.Drawing.Size(90, 20)
        Me.sCortes.TabIndex = 16
        '
        'lStatus
        '
        Me.lStatus.AutoSize = False
        Me.lStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lStatus.Location = New System.Drawing.Point(506, 324)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(40, 20)
        Me.lStatus.TabIndex = 17
        Me.lStatus.Text = "Status"
        '
        'sStatus
        '
        Me.sStatus.MaxLength = 1
        Me.sStatus.Location = New System.Drawing.Point(550, 324)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(30, 20)
        Me.sStatus.TabIndex = 18
        '
        'lPass
        '
        Me.lPass.AutoSize = False
        Me.lPass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lPass.Location = New System.Drawing.Point(12, 350)
        Me.lPass.Name = "lPass"
        Me.lPass.Size = New System.Drawing.Size(70, 20)
        Me.lPass.TabIndex = 19
        Me.lPass.Text = "Pass"
        '
        'sPass
        '
        Me.sPass.MaxLength = 15
        Me.sPass.Location = New System.Drawing.Point(84, 350)
        Me.sPass.Name = "sPass"
        Me.sPass.Size = New System.Drawing.Size(120, 20)
        Me.sPass.TabIndex = 20
        '
        'lRes
        '
        Me.lRes.AutoSize = False
        Me.lRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lRes.Location = New System.Drawing.Point(214, 350)
        Me.lRes.Name = "lRes"
        Me.lRes.Size = New System.Drawing.Size(40, 20)
        Me.lRes.TabIndex = 21
        Me.lRes.Text = "Res"
        '
        'sRes
        '
        Me.sRes.MaxLength = 15
        Me.sRes.Location = New System.Drawing.Point(256, 350)
        Me.sRes.Name = "sRes"
        Me.sRes.Size = New System.Drawing.Size(120, 20)
        Me.sRes.TabIndex = 22
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(12, 420)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(90, 28)
        Me.btnNew.TabIndex = 23
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(108, 420)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 28)
        Me.btnSave.TabIndex = 24
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(204, 420)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 28)
        Me.btnDelete.TabIndex = 25
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(330, 420)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(50, 28)
        Me.btnPrev.TabIndex = 26
        Me.btnPrev.Text = "<"
        Me.btnPrev.UseVisualStyleBackColor = True
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(386, 420)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(50, 28)
        Me.btnNext.TabIndex = 27
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(658, 420)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(90, 28)
        Me.btnReturn.TabIndex = 28
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PCFPRO_Bobines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(760, 470)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.sRes)
        Me.Controls.Add(Me.lRes)
        Me.Controls.Add(Me.sPass)
        Me.Controls.Add(Me.lPass)
        Me.Controls.Add(Me.sStatus)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.sCortes)
        Me.Controls.Add(Me.lCortes)
        Me.Controls.Add(Me.sQtyIni)
        Me.Controls.Add(Me.lIni)
        Me.Controls.Add(Me.sLocal)
        Me.Controls.Add(Me.lLocal)
        Me.Controls.Add(Me.sForn)
        Me.Controls.Add(Me.lForn)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.sType)
        Me.Controls.Add(Me.lType)
        Me.Controls.Add(Me.sBobine)
        Me.Controls.Add(Me.lBob)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.cbActive)
        Me.Controls.Add(Me.lHeader)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Bobines"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Reels"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents cbActive As System.Windows.Forms.CheckBox
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lBob As System.Windows.Forms.Label
    Friend WithEvents sBobine As System.Windows.Forms.TextBox
    Friend WithEvents lType As System.Windows.Forms.Label
    Friend WithEvents sType As System.Windows.Forms.TextBox
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lForn As System.Windows.Forms.Label
    Friend WithEvents sForn As System.Windows.Forms.TextBox
    Friend WithEvents lLocal As System.Windows.Forms.Label
    Friend WithEvents sLocal As System.Windows.Forms.TextBox
    Friend WithEvents lIni As System.Windows.Forms.Label
    Friend WithEvents sQtyIni As System.Windows.Forms.TextBox
    Friend WithEvents lCortes As System.Windows.Forms.Label
    Friend WithEvents sCortes As System.Windows.Forms.TextBox
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents sStatus As System.Windows.Forms.TextBox
    Friend WithEvents lPass As System.Windows.Forms.Label
    Friend WithEvents sPass As System.Windows.Forms.TextBox
    Friend WithEvents lRes As System.Windows.Forms.Label
    Friend WithEvents sRes As System.Windows.Forms.TextBox
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
