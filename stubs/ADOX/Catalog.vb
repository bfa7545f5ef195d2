' Stand-in for ADOX.Catalog: the tables of a Jet database (a SQLite file of the Jet stand-in);
' Create makes a new, empty database file.
Imports System.Data.OleDb

Namespace ADOX

    <Runtime.InteropServices.ProgId("ADOX.Catalog")>
    Public Class Catalog

        Private _connectionString As String = ""

        ''' <summary>An open ADODB.Connection or a connection string.</summary>
        Public Property ActiveConnection As Object
            Get
                Return _connectionString
            End Get
            Set(value As Object)
                If TypeOf value Is ADODB.Connection Then
                    _connectionString = CType(value, ADODB.Connection).ConnectionString
                Else
                    _connectionString = CStr(value)
                End If
            End Set
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                Return New Tables(_connectionString)
            End Get
        End Property

        Public Function Create(ConnectString As String) As Object
            Dim file As String = OleDbConnectionStringValue(ConnectString, "Data Source")
            If IO.File.Exists(file) Then Throw New InvalidOperationException("Database already exists.")
            IO.File.WriteAllBytes(file, New Byte() {})
            _connectionString = ConnectString
            Return Nothing
        End Function

        Friend Shared Function OleDbConnectionStringValue(connectionString As String, key As String) As String
            For Each part In If(connectionString, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return part.Substring(eq + 1).Trim().Trim(""""c)
            Next
            Return ""
        End Function

        ''' <summary>Runs one Jet statement on the catalogue's database.</summary>
        Friend Shared Sub Execute(connectionString As String, sql As String)
            Using conn As New OleDbConnection(connectionString)
                conn.Open()
                Using cmd As New OleDbCommand(sql, conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Friend Shared Function ColumnNames(connectionString As String, table As String) As List(Of String)
            Dim names As New List(Of String)
            Using conn As New OleDbConnection(connectionString)
                conn.Open()
                For Each r As DataRow In conn.GetOleDbSchemaTable(OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, table, Nothing}).Rows
                    names.Add(CStr(r("COLUMN_NAME")))
                Next
            End Using
            Return names
        End Function

    End Class

End Namespace
