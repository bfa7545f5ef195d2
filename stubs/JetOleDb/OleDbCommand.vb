' Stand-in for System.Data.OleDb.OleDbCommand: Jet SQL is translated (JetSql) and run on the SQLite connection.
Imports System.ComponentModel
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand
        Implements ICloneable

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
            CommandTimeout = 30
            CommandType = CommandType.Text
            UpdatedRowSource = UpdateRowSource.Both
            DesignTimeVisible = True
        End Sub

        Public Sub New(cmdText As String)
            Me.New()
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Me.New(cmdText)
            Me.Connection = connection
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            Me.Transaction = transaction
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        ''' <summary>
        ''' Does nothing here. The public OleDbCommand.Cancel asks the provider to stop the command
        ''' that is running.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here and does not check the connection. The public OleDbCommand.Prepare
        ''' throws InvalidOperationException when Connection is not set or not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Sub ResetCommandTimeout()
            CommandTimeout = 30
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim c As New OleDbCommand(_commandText, _connection, _transaction)
            c.CommandType = CommandType
            c.CommandTimeout = CommandTimeout
            c.UpdatedRowSource = UpdatedRowSource
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(CType(p.Clone(), OleDbParameter))
            Next
            Return c
        End Function

        Private Sub CheckOpen(method As String)
            If _connection Is Nothing Then Throw New InvalidOperationException(method & ": Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException(method & " requires an open and available Connection. The connection's current state is closed.")
            If _commandText.Trim().Length = 0 Then Throw New InvalidOperationException(method & ": CommandText property has not been initialized")
        End Sub

        Private Function CurrentSqliteTransaction() As SqliteTransaction
            Dim t As OleDbTransaction = If(_transaction, _connection.CurrentTransaction)
            If t Is Nothing OrElse t.Connection IsNot _connection OrElse _connection.CurrentTransaction IsNot t Then Return Nothing
            Return t.Inner
        End Function

        ''' <summary>The SQLite command for this command's Jet SQL, with the parameters bound by position.</summary>
        Private Function BuildInner() As SqliteCommand
            Dim count As Integer
            Dim text As String = _commandText
            If CommandType = CommandType.TableDirect Then text = "SELECT * FROM [" & text & "]"
            If CommandType = CommandType.StoredProcedure Then text = "SELECT * FROM [" & text & "]"
            Dim sql As String = JetSql.TranslateQuery(text, count)
            Dim cmd As New SqliteCommand(sql, _connection.Inner)
            Dim tx = CurrentSqliteTransaction()
            If tx IsNot Nothing Then cmd.Transaction = tx
            Dim inputs As New List(Of OleDbParameter)
            For Each p As OleDbParameter In _parameters
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then inputs.Add(p)
            Next
            If inputs.Count < count Then
                cmd.Dispose()
                Throw New OleDbException("No value given for one or more required parameters.")
            End If
            For i As Integer = 0 To count - 1
                Dim sp As New SqliteParameter("@p" & i.ToString(Globalization.CultureInfo.InvariantCulture))
                sp.Value = JetTypes.ToSqlite(inputs(i).Value, inputs(i).OleDbType)
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            CheckOpen("ExecuteNonQuery")
            Try
                If JetSql.IsDdl(_commandText) Then Return JetSql.ExecuteDdl(_connection.Inner, CurrentSqliteTransaction(), _commandText)
                Using cmd = BuildInner()
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(JetMessage(ex), ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader(CommandBehavior.Default)
                If r.Read() AndAlso r.FieldCount > 0 Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            CheckOpen("ExecuteReader")
            Try
                If JetSql.IsDdl(_commandText) Then
                    JetSql.ExecuteDdl(_connection.Inner, CurrentSqliteTransaction(), _commandText)
                    Return New OleDbDataReader(Me, Nothing, Nothing, behavior)
                End If
                Dim cmd = BuildInner()
                Dim innerBehavior As CommandBehavior = behavior And Not CommandBehavior.CloseConnection
                Dim rd As SqliteDataReader
                Try
                    rd = cmd.ExecuteReader(innerBehavior)
                Catch
                    cmd.Dispose()
                    Throw
                End Try
                Return New OleDbDataReader(Me, cmd, rd, behavior)
            Catch ex As SqliteException
                Throw New OleDbException(JetMessage(ex), ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Friend Shared Function JetMessage(ex As SqliteException) As String
            Dim m As String = ex.Message
            If m.Contains("UNIQUE constraint failed") OrElse m.Contains("PRIMARY KEY must be unique") OrElse m.Contains("is not unique") Then
                Return "The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship. (" & m & ")"
            End If
            If m.Contains("no such column") Then Return "No value given for one or more required parameters. (" & m & ")"
            If m.Contains("no such table") Then Return "The Microsoft Jet database engine cannot find the input table or query. (" & m & ")"
            Return m
        End Function

    End Class

End Namespace
