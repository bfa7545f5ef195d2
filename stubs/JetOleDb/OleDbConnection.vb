' Stand-in for System.Data.OleDb.OleDbConnection with the Jet provider: "Data Source=<file>" of the
' Jet connection string is opened as a SQLite database file (the path is used as written).
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection
        Implements ICloneable

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        Private _state As ConnectionState = ConnectionState.Closed
        Friend CurrentTransaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If _state <> ConnectionState.Closed Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>A value of the connection string by key, or "".</summary>
        Friend Shared Function ConnectionValue(connectionString As String, key As String) As String
            For Each part In If(connectionString, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(eq + 1).Trim().Trim(""""c, "'"c)
                End If
            Next
            Return ""
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return ConnectionValue(_connectionString, "Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property Provider As String
            Get
                Return ConnectionValue(_connectionString, "Provider")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Fixed here. The public OleDbConnection reports the version that the provider
                ' gives for the open data source, and throws when the connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property ConnectionTimeout As Integer
            Get
                ' Fixed at 15 here, ignoring any Connect Timeout key in the connection string. The
                ' public class reads that key and uses 15 only as its default.
                Return 15
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = DataSource
            If file.Length = 0 Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.")
            JetFunctions.RegisterAll()
            ' Jet lets one connection write while another reads: SQLite's WAL journal does the same.
            ' (Given here, as the SQLite connection sets its journal mode on every open.)
            _inner = New SqliteConnection("Data Source=" & file & ";Version=3;Pooling=False;Journal Mode=WAL")
            Try
                _inner.Open()
                Using cmd As New SqliteCommand("PRAGMA busy_timeout = 10000", _inner)
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                _inner.Dispose()
                _inner = Nothing
                Throw New OleDbException(ex.Message, ex)
            End Try
            _state = ConnectionState.Open
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        ''' <summary>Readers open on this connection; closing the connection closes them, as with Jet.</summary>
        Friend ReadOnly OpenReaders As New List(Of OleDbDataReader)

        Public Overrides Sub Close()
            If _state = ConnectionState.Closed Then Return
            For Each r In OpenReaders.ToArray()
                r.Close()
            Next
            OpenReaders.Clear()
            If CurrentTransaction IsNot Nothing Then
                Try
                    CurrentTransaction.Inner.Rollback()
                Catch
                End Try
                CurrentTransaction = Nothing
            End If
            _inner.Close()
            _inner.Dispose()
            _inner = Nothing
            _state = ConnectionState.Closed
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction(isolationLevel)
        End Function

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return BeginTransaction(IsolationLevel.ReadCommitted)
        End Function

        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As OleDbTransaction
            If _state <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            ' Starts a new transaction even when one is already open and replaces
            ' CurrentTransaction. The public OleDbConnection throws InvalidOperationException
            ' because it does not support parallel transactions.
            CurrentTransaction = New OleDbTransaction(Me, _inner.BeginTransaction(), isolationLevel)
            Return CurrentTransaction
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New OleDbConnection(_connectionString)
        End Function

        ''' <summary>
        ''' Does nothing here. The public method releases the OLE DB provider's pooled resources.
        ''' </summary>
        Public Shared Sub ReleaseObjectPool()
        End Sub

        ''' <summary>Tables and columns from SQLite's own catalogue, in the shape of the OLE DB schema rowsets.</summary>
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            If _state <> ConnectionState.Open Then Throw New InvalidOperationException("GetOleDbSchemaTable requires an open and available Connection.")
            Dim r(3) As String
            If restrictions IsNot Nothing Then
                For i As Integer = 0 To Math.Min(3, restrictions.Length - 1)
                    If restrictions(i) IsNot Nothing AndAlso Not IsDBNull(restrictions(i)) Then r(i) = CStr(restrictions(i))
                Next
            End If
            Dim dt As New DataTable(schema.ToString())
            If schema = OleDbSchemaGuid.Tables Then
                For Each c In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE", "TABLE_GUID", "DESCRIPTION", "TABLE_PROPID"}
                    dt.Columns.Add(c, GetType(String))
                Next
                dt.Columns.Add("DATE_CREATED", GetType(DateTime))
                dt.Columns.Add("DATE_MODIFIED", GetType(DateTime))
                For Each t In TableNames()
                    Dim kind As String = If(t.Value = "view", "VIEW", If(t.Key.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase), "SYSTEM TABLE", "TABLE"))
                    If r(2) IsNot Nothing AndAlso Not String.Equals(r(2), t.Key, StringComparison.OrdinalIgnoreCase) Then Continue For
                    If r(3) IsNot Nothing AndAlso Not String.Equals(r(3), kind, StringComparison.OrdinalIgnoreCase) Then Continue For
                    dt.Rows.Add(Nothing, Nothing, t.Key, kind)
                Next
            ElseIf schema = OleDbSchemaGuid.Columns Then
                For Each c In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "COLUMN_NAME"}
                    dt.Columns.Add(c, GetType(String))
                Next
                dt.Columns.Add("ORDINAL_POSITION", GetType(Long))
                dt.Columns.Add("COLUMN_HASDEFAULT", GetType(Boolean))
                dt.Columns.Add("COLUMN_DEFAULT", GetType(String))
                dt.Columns.Add("IS_NULLABLE", GetType(Boolean))
                dt.Columns.Add("DATA_TYPE", GetType(Integer))
                dt.Columns.Add("CHARACTER_MAXIMUM_LENGTH", GetType(Long))
                For Each t In TableNames()
                    If t.Value <> "table" OrElse t.Key.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase) Then Continue For
                    If r(2) IsNot Nothing AndAlso Not String.Equals(r(2), t.Key, StringComparison.OrdinalIgnoreCase) Then Continue For
                    Using cmd As New SqliteCommand("PRAGMA table_info(" & JetSql.QuoteName(t.Key) & ")", _inner)
                        Using rd = cmd.ExecuteReader()
                            While rd.Read()
                                Dim name As String = CStr(rd("name"))
                                If r(3) IsNot Nothing AndAlso Not String.Equals(r(3), name, StringComparison.OrdinalIgnoreCase) Then Continue While
                                Dim typ As String = If(IsDBNull(rd("type")), "", CStr(rd("type")))
                                Dim size As Object = DBNull.Value
                                If JetTypes.ClrType(typ) Is GetType(String) Then size = If(JetTypes.IsLong(typ), 0L, CLng(If(JetTypes.TypeSize(typ) > 0, JetTypes.TypeSize(typ), 255)))
                                dt.Rows.Add(Nothing, Nothing, t.Key, name, Convert.ToInt64(rd("cid")) + 1, Not IsDBNull(rd("dflt_value")),
                                            If(IsDBNull(rd("dflt_value")), Nothing, CStr(rd("dflt_value"))), Convert.ToInt64(rd("notnull")) = 0,
                                            CInt(JetTypes.ProviderType(typ)), size)
                            End While
                        End Using
                    End Using
                Next
            Else
                ' Only the Tables and Columns rowsets are built here. The public method serves the
                ' other OleDbSchemaGuid rowsets the provider supports, such as indexes and primary
                ' keys, and its rows carry more columns filled in.
                Throw New ArgumentException("The schema rowset is not supported by this provider.")
            End If
            Return dt
        End Function

        Private Function TableNames() As List(Of KeyValuePair(Of String, String))
            Dim list As New List(Of KeyValuePair(Of String, String))
            Using cmd As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table','view') ORDER BY name", _inner)
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        list.Add(New KeyValuePair(Of String, String)(CStr(rd(0)), CStr(rd(1))))
                    End While
                End Using
            End Using
            Return list
        End Function

        Public Overrides Function GetSchema() As DataTable
            ' Gives the Tables rowset here. The public GetSchema() returns the MetaDataCollections
            ' table, which lists the collections available.
            Return GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)
        End Function

        Public Overrides Function GetSchema(collectionName As String) As DataTable
            Return GetSchema(collectionName, Nothing)
        End Function

        Public Overrides Function GetSchema(collectionName As String, restrictionValues As String()) As DataTable
            ' Any name other than Columns gives the Tables rowset here. The public class throws
            ' ArgumentException for a collection name it does not know and offers other
            ' collections such as MetaDataCollections.
            Dim g As Guid = If(String.Equals(collectionName, "Columns", StringComparison.OrdinalIgnoreCase), OleDbSchemaGuid.Columns, OleDbSchemaGuid.Tables)
            Return GetOleDbSchemaTable(g, restrictionValues)
        End Function

    End Class

End Namespace
