' Stand-in for ADOX (Microsoft ADO Ext. for DDL and Security) and ADODB (ActiveX Data Objects),
' only as far as the program uses them: ADOX.Catalog.Create makes a database file, ADODB.Connection
' opens/closes it, Catalog.Tables.Append writes a table's columns and keys into it.
' There is no Jet engine here: the "database" named by "Data Source=" in the connection string is a
' plain XML file: <Catalog><Table Name=".."><Column Name=".." Type="130" Size="16"/>
' <Key Name=".." Type="1" Column=".."/></Table></Catalog>. Create fails if the file exists, Open if it
' is missing, Append if the table is already there (as Jet does).
Imports System.IO
Imports System.Xml.Linq

Namespace ADODB
    ''' <summary>
    ''' Catalog and Tables never keep the schema in memory. Each Count or Append reloads the whole
    ''' XML file through Catalog.Path and Append saves it back. So the catalog's connection must be
    ''' open, through Create or ActiveConnection, before Tables is used. Column sizes and key
    ''' columns are stored as given, with nothing checked against existing tables.
    ''' </summary>
    Public Class Connection
        Public Property ConnectionString As String = ""
        Public Property State As Integer   ' 0 closed, 1 open (adStateOpen)
        Friend ReadOnly Property DataSource As String
            Get
                Return SourceOf(ConnectionString)
            End Get
        End Property
        Friend Shared Function SourceOf(ByVal cs As String) As String
            For Each part As String In If(cs, "").Split(";"c)
                Dim kv = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then Return kv(1).Trim()
            Next
            Throw New ArgumentException("No Data Source in connection string: " & cs)
        End Function
        ''' <summary>
        ''' userID, password and options are ignored here; ADO hands user and password to the
        ''' provider.
        ''' </summary>
        Public Sub Open(Optional ByVal connectionString As String = Nothing, Optional ByVal userID As String = "", Optional ByVal password As String = "", Optional ByVal options As Integer = -1)
            If connectionString IsNot Nothing Then Me.ConnectionString = connectionString
            If Not File.Exists(DataSource) Then Throw New FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
            State = 1
        End Sub
        Public Sub Close()
            If State = 0 Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            State = 0
        End Sub
    End Class
End Namespace

Namespace ADOX
    Public Enum DataTypeEnum
        adDouble = 5
        adWChar = 130
        adLongVarWChar = 203
        adLongVarBinary = 205
    End Enum
    Public Enum KeyTypeEnum
        adKeyPrimary = 1
        adKeyForeign = 2
        adKeyUnique = 3
    End Enum

    Public Class Catalog
        Private mConn As ADODB.Connection
        Public ReadOnly Property Tables As New Tables(Me)
        ''' <summary>Takes an open Connection or a connection string (then opens one).</summary>
        Public Property ActiveConnection As Object
            Get
                Return mConn
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is ADODB.Connection Then
                    mConn = value
                Else
                    mConn = New ADODB.Connection : mConn.Open(CStr(value))
                End If
            End Set
        End Property
        ''' <summary>Creates the database file and leaves the catalog connected to it.</summary>
        Public Function Create(ByVal connectString As String) As Object
            Dim path = ADODB.Connection.SourceOf(connectString)
            If File.Exists(path) Then Throw New IOException("Database already exists: " & path)
            Call New XDocument(New XElement("Catalog")).Save(path)
            mConn = New ADODB.Connection : mConn.Open(connectString)
            Return mConn
        End Function
        Friend Function Path() As String
            If mConn Is Nothing OrElse mConn.State = 0 Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            Return mConn.DataSource
        End Function
    End Class

    Public Class Tables
        Private ReadOnly mCat As Catalog
        Friend Sub New(ByVal cat As Catalog)
            mCat = cat
        End Sub
        Private Function Doc() As XDocument
            Return XDocument.Load(mCat.Path())
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return Doc().Root.Elements("Table").Count()
            End Get
        End Property
        Public Sub Append(ByVal tbl As Object)
            Dim t As Table = tbl
            Dim d = Doc()
            If d.Root.Elements("Table").Any(Function(e) String.Equals(e.@Name, t.Name, StringComparison.OrdinalIgnoreCase)) Then
                Throw New InvalidOperationException("Table '" & t.Name & "' already exists.")
            End If
            Dim x As New XElement("Table", New XAttribute("Name", t.Name))
            For Each c In t.Columns.Items
                x.Add(New XElement("Column", New XAttribute("Name", c.Name), New XAttribute("Type", CInt(c.Type)), New XAttribute("Size", c.DefinedSize)))
            Next
            For Each k In t.Keys.Items
                x.Add(New XElement("Key", New XAttribute("Name", k.Name), New XAttribute("Type", CInt(k.Type)), New XAttribute("Column", k.Column)))
            Next
            d.Root.Add(x)
            d.Save(mCat.Path())
        End Sub
    End Class

    Public Class Table
        Public Property Name As String = ""
        Public ReadOnly Property Columns As New Columns
        Public ReadOnly Property Keys As New Keys
    End Class

    Public Class Column
        Public Property Name As String
        Public Property Type As DataTypeEnum
        Public Property DefinedSize As Integer
    End Class
    Public Class Columns
        Friend ReadOnly Items As New List(Of Column)
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        ''' <summary>
        ''' An omitted type gives adWChar in this stub, unlike ADOX, whose Columns.Append defaults
        ''' to adVarWChar.
        ''' </summary>
        Public Sub Append(ByVal item As Object, Optional ByVal type As DataTypeEnum = DataTypeEnum.adWChar, Optional ByVal definedSize As Integer = 0)
            Items.Add(New Column With {.Name = CStr(item), .Type = type, .DefinedSize = definedSize})
        End Sub
    End Class

    Public Class Key
        Public Property Name As String
        Public Property Type As KeyTypeEnum
        Public Property Column As String
    End Class
    Public Class Keys
        Friend ReadOnly Items As New List(Of Key)
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Sub Append(ByVal key As Object, Optional ByVal type As KeyTypeEnum = KeyTypeEnum.adKeyPrimary, Optional ByVal column As Object = Nothing)
            Items.Add(New Key With {.Name = CStr(key), .Type = type, .Column = CStr(column)})
        End Sub
    End Class
End Namespace
