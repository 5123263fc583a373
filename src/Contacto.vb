''' <summary>
''' Holds an integer id and a name for one contact, both set by the constructor and changeable
''' through properties that assign only when the value differs. ToString returns the name, so
''' anything that shows the object as text shows its name.
''' </summary>
Public Class Contacto

    Private _id As Integer
    Private _name As String

    Public Sub New(ByVal id As Integer, ByVal name As String)
        Me._id = id
        Me._name = name
    End Sub

    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            If _name <> value Then
                _name = value
            End If
        End Set
    End Property

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            If _id <> value Then
                _id = value
            End If
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return Me.Name
    End Function

End Class
