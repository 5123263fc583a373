<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL22
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents sNumber, sDate, sClient, sName, sContact, sRef, sVend, sPrev, sPrazo, sMoeda, sCambio, sLocal As System.Windows.Forms.TextBox
    Friend WithEvents sStatus, sTotal, sCliName As System.Windows.Forms.Label
    Friend WithEvents lNumber, lDate, lClient, lName, lContact, lRef, lVend, lPrev, lPrazo, lMoeda, lCambio, lLocal, lStatus, lTotal As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnItems As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    ''' <summary>One caption and its control on a row of the form.</summary>
    Private Sub xRow(ByVal l As Label, ByVal t As String, ByVal c As Control, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer)
        l.Text = t : l.Location = New System.Drawing.Point(x, y + 3) : l.Size = New System.Drawing.Size(104, 18)
        c.Location = New System.Drawing.Point(x + 108, y) : c.Size = New System.Drawing.Size(w, 21)
        Me.Controls.Add(l) : Me.Controls.Add(c)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.sNumber = New TextBox : Me.sDate = New TextBox : Me.sClient = New TextBox : Me.sName = New TextBox
        Me.sContact = New TextBox : Me.sRef = New TextBox : Me.sVend = New TextBox : Me.sPrev = New TextBox
        Me.sPrazo = New TextBox : Me.sMoeda = New TextBox : Me.sCambio = New TextBox : Me.sLocal = New TextBox
        Me.sStatus = New Label : Me.sTotal = New Label : Me.sCliName = New Label
        Me.lNumber = New Label : Me.lDate = New Label : Me.lClient = New Label : Me.lName = New Label
        Me.lContact = New Label : Me.lRef = New Label : Me.lVend = New Label : Me.lPrev = New Label
        Me.lPrazo = New Label : Me.lMoeda = New Label : Me.lCambio = New Label : Me.lLocal = New Label
        Me.lStatus = New Label : Me.lTotal = New Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnItems = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(560, 32)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Controls.Add(Me.lblTitle)
        xRow(lNumber, "Number", sNumber, 8, 52, 90)
        xRow(lDate, "Date", sDate, 296, 52, 90)
        xRow(lClient, "Client", sClient, 8, 80, 90)
        Me.sCliName.Location = New System.Drawing.Point(300, 83) : Me.sCliName.Size = New System.Drawing.Size(268, 18)
        Me.Controls.Add(Me.sCliName)
        xRow(lName, "Name", sName, 8, 108, 452)
        xRow(lContact, "Contact", sContact, 8, 136, 452)
        xRow(lRef, "Client's ref.", sRef, 8, 164, 180)
        xRow(lVend, "Salesperson", sVend, 296, 164, 60)
        xRow(lPrev, "Delivery date", sPrev, 8, 192, 90)
        xRow(lPrazo, "Days", sPrazo, 296, 192, 60)
        xRow(lMoeda, "Currency", sMoeda, 8, 220, 60)
        xRow(lCambio, "Exchange", sCambio, 296, 220, 90)
        xRow(lLocal, "Delivery place", sLocal, 8, 248, 40)
        xRow(lStatus, "Status", sStatus, 296, 248, 60)
        xRow(lTotal, "Total", sTotal, 8, 276, 120)
        Me.sNumber.TabStop = False : Me.sClient.MaxLength = 8 : Me.sClient.CharacterCasing = CharacterCasing.Upper
        Me.sName.MaxLength = 35 : Me.sContact.MaxLength = 35 : Me.sRef.MaxLength = 15 : Me.sVend.MaxLength = 4
        Me.sMoeda.MaxLength = 3 : Me.sLocal.MaxLength = 2
        Me.btnSave.Location = New System.Drawing.Point(248, 312) : Me.btnSave.Size = New System.Drawing.Size(96, 32) : Me.btnSave.Text = "Save"
        Me.btnItems.Location = New System.Drawing.Point(360, 312) : Me.btnItems.Size = New System.Drawing.Size(96, 32) : Me.btnItems.Text = "Items"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(472, 312) : Me.btnCancel.Size = New System.Drawing.Size(96, 32) : Me.btnCancel.Text = "Return"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSave, Me.btnItems, Me.btnCancel})
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(576, 354)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PCFL22"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Order Header"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
