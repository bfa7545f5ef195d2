' Stand-in for ADOX.Catalog: the tables of a Jet database (a SQLite file of the Jet stand-in).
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
                ' Only the connection string is stored here and nothing is opened; ADOX opens the
                ' connection when ActiveConnection is set.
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
