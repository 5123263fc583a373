''' <summary>
''' New client order (from PCFL80) or new quotation (from PCFK80): the header screen PCFL22 in its
''' "new" mode. The caller sets mFunction = "Add New" and mPointer1 = 0; on save mPointer1, mNumber
''' and mCliCode hold the new document, and a new order goes on to its items (PCFL23).
''' </summary>
Public Class PCFL11
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        mNew = True
        If mModulo = "PCFK80" Then Me.Text = "RobotNet - New Quotation"
    End Sub
End Class
