' Stand-in for the Jet OLE DB provider (System.Data.OleDb with "Provider=Microsoft.Jet.OLEDB.4.0"),
' which Mono does not implement (every OleDbConnection throws). It reads and writes the tables of the
' XML "database" that the ADOX stand-in creates (see ADOX.vb): rows are kept as
' <Row><Column>value</Column>...</Row> under their <Table>, binary values in base64.
' The program's files import System.Data.OleDb; these classes stand in the program's own namespace
' (ElteVan, and ElteVan.OleDb for the "OleDb.OleDbDataAdapter" form), which Visual Basic looks in
' before the imported ones. Only what the catalogues call: a connection, an adapter of
' "SELECT * FROM <table>" with Fill and Update of added rows, and a command builder.
Imports System.Data
Imports System.IO
Imports System.Xml.Linq

Namespace ElteVan.OleDb
    Public Class OleDbConnection
        Implements IDisposable
        Public Property ConnectionString As String = ""
        Public Property State As ConnectionState = ConnectionState.Closed
        Friend ReadOnly Property DataSource As String
            Get
                Return ADODB.Connection.SourceOf(ConnectionString)
            End Get
        End Property
        Public Sub Open()
            If Not File.Exists(DataSource) Then Throw New FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
            State = ConnectionState.Open
        End Sub
        Public Sub Close()
            State = ConnectionState.Closed
        End Sub
        Public Sub ResetState()
            State = ConnectionState.Closed
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Private ReadOnly mTable As String
        Private ReadOnly mConn As OleDbConnection
        Public Property MissingSchemaAction As MissingSchemaAction = MissingSchemaAction.Add

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Dim m = Text.RegularExpressions.Regex.Match(selectCommandText, "^\s*SELECT\s+\*\s+FROM\s+\[?(\w+)\]?\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException("Only SELECT * FROM <table>: " & selectCommandText)
            mTable = m.Groups(1).Value : mConn = selectConnection
        End Sub

        Private Function Source(ByRef doc As XDocument) As XElement
            If mConn.State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            doc = XDocument.Load(mConn.DataSource)
            Dim t = doc.Root.Elements("Table").FirstOrDefault(Function(e) String.Equals(e.@Name, mTable, StringComparison.OrdinalIgnoreCase))
            If t Is Nothing Then Throw New InvalidOperationException("The Microsoft Jet database engine cannot find the input table or query '" & mTable & "'.")
            Return t
        End Function

        Private Shared Function TypeOf_(ByVal adType As Integer) As Type
            Select Case adType
                Case 5 : Return GetType(Double)
                Case 205 : Return GetType(Byte())
                Case Else : Return GetType(String)
            End Select
        End Function

        ''' <summary>The table's columns (and its primary key with AddWithKey) and rows into ds(srcTable).</summary>
        Public Function Fill(ByVal ds As DataSet, ByVal srcTable As String) As Integer
            Dim doc As XDocument = Nothing
            Dim t = Source(doc)
            Dim dt = If(ds.Tables.Contains(srcTable), ds.Tables(srcTable), ds.Tables.Add(srcTable))
            For Each c In t.Elements("Column")
                If Not dt.Columns.Contains(c.@Name) Then dt.Columns.Add(c.@Name, TypeOf_(CInt(c.@Type)))
            Next
            If MissingSchemaAction = MissingSchemaAction.AddWithKey Then
                dt.PrimaryKey = t.Elements("Key").Where(Function(k) k.@Type = "1").Select(Function(k) dt.Columns(k.@Column)).ToArray()
            End If
            Dim n = 0
            For Each r In t.Elements("Row")
                Dim row = dt.NewRow()
                For Each v In r.Elements()
                    row(v.Name.LocalName) = If(dt.Columns(v.Name.LocalName).DataType Is GetType(Byte()), CObj(Convert.FromBase64String(v.Value)), Convert.ChangeType(v.Value, dt.Columns(v.Name.LocalName).DataType, Globalization.CultureInfo.InvariantCulture))
                Next
                dt.Rows.Add(row) : n += 1
            Next
            dt.AcceptChanges()
            Return n
        End Function

        ''' <summary>Writes the rows added to ds(srcTable) into the table, refusing a duplicate key as Jet does.</summary>
        Public Function Update(ByVal ds As DataSet, ByVal srcTable As String) As Integer
            Dim doc As XDocument = Nothing
            Dim t = Source(doc)
            Dim keys = t.Elements("Key").Where(Function(k) k.@Type = "1").Select(Function(k) k.@Column).ToList()
            Dim n = 0
            For Each row As DataRow In ds.Tables(srcTable).Rows
                If row.RowState <> DataRowState.Added Then Continue For
                If keys.Count > 0 AndAlso t.Elements("Row").Any(Function(e) keys.All(Function(k) e.Element(k)?.Value = Convert.ToString(row(k), Globalization.CultureInfo.InvariantCulture))) Then
                    Throw New InvalidOperationException("The changes you requested to the table were not successful because they would create duplicate values in the primary key.")
                End If
                Dim x As New XElement("Row")
                For Each c As DataColumn In row.Table.Columns
                    If row.IsNull(c) Then Continue For
                    x.Add(New XElement(c.ColumnName, If(TypeOf row(c) Is Byte(), Convert.ToBase64String(row(c)), Convert.ToString(row(c), Globalization.CultureInfo.InvariantCulture))))
                Next
                t.Add(x) : n += 1
            Next
            doc.Save(mConn.DataSource)
            ds.Tables(srcTable).AcceptChanges()
            Return n
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>The adapter writes its added rows itself; the builder only has to exist.</summary>
    Public Class OleDbCommandBuilder
        Implements IDisposable
        Public Sub New(ByVal adapter As OleDbDataAdapter)
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace

Namespace ElteVan
    Public Class OleDbConnection
        Inherits OleDb.OleDbConnection
    End Class
    Public Class OleDbDataAdapter
        Inherits OleDb.OleDbDataAdapter
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDb.OleDbConnection)
            MyBase.New(selectCommandText, selectConnection)
        End Sub
    End Class
    Public Class OleDbCommandBuilder
        Inherits OleDb.OleDbCommandBuilder
        Public Sub New(ByVal adapter As OleDb.OleDbDataAdapter)
            MyBase.New(adapter)
        End Sub
    End Class
End Namespace
