' Stand-in for System.Data.OleDb.OleDbDataReader: reads SQLite rows and gives each value the type
' the Jet provider gives for the column's declared type (Boolean for YESNO, Date for DATETIME, …).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _command As OleDbCommand
        Private _inner As SqliteDataReader
        Private ReadOnly _behavior As CommandBehavior
        Private _closed As Boolean
        Private _decl() As String

        Private ReadOnly _innerCommand As SqliteCommand
        Private ReadOnly _connection As OleDbConnection

        Friend Sub New(command As OleDbCommand, innerCommand As SqliteCommand, inner As SqliteDataReader, behavior As CommandBehavior)
            _command = command
            _innerCommand = innerCommand
            _inner = inner
            _behavior = behavior
            LoadDecl()
            If command IsNot Nothing Then _connection = command.Connection
            If _connection IsNot Nothing Then _connection.OpenReaders.Add(Me)
        End Sub

        Private Sub LoadDecl()
            If _inner Is Nothing Then
                _decl = New String() {}
                Return
            End If
            ReDim _decl(_inner.FieldCount - 1)
            For i As Integer = 0 To _decl.Length - 1
                Try
                    _decl(i) = _inner.GetDataTypeName(i)
                Catch
                    _decl(i) = ""
                End Try
            Next
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                If _closed Then Throw New InvalidOperationException("Invalid attempt to FieldCount when reader is closed.")
                Return _decl.Length
            End Get
        End Property

        Public Overrides ReadOnly Property VisibleFieldCount As Integer
            Get
                If _inner Is Nothing Then Return 0
                Return _inner.VisibleFieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _inner IsNot Nothing AndAlso _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                If _inner Is Nothing Then Return 0
                Return _inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            If _closed Then Throw New InvalidOperationException("Invalid attempt to call Read when reader is closed.")
            If _inner Is Nothing Then Return False
            Try
                Return _inner.Read()
            Catch ex As SqliteException
                Throw New OleDbException(OleDbCommand.JetMessage(ex), ex)
            End Try
        End Function

        Public Overrides Function NextResult() As Boolean
            If _inner Is Nothing Then Return False
            Dim more As Boolean = _inner.NextResult()
            LoadDecl()
            _names = Nothing
            Return more
        End Function

        Public Overrides Sub Close()
            If _closed Then Return
            _closed = True
            If _inner IsNot Nothing Then _inner.Close()
            ' the SQLite statements go with the command; left open they keep the file locked
            If _innerCommand IsNot Nothing Then _innerCommand.Dispose()
            If _connection IsNot Nothing Then _connection.OpenReaders.Remove(Me)
            If (_behavior And CommandBehavior.CloseConnection) <> 0 AndAlso _connection IsNot Nothing Then _connection.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Private _names() As String

        ''' <summary>Column names as Jet gives them: a name that two tables of a join share comes back as Table.Column.</summary>
        Private Function Names() As String()
            If _names IsNot Nothing AndAlso _names.Length = _decl.Length Then Return _names
            Dim n(_decl.Length - 1) As String
            For i As Integer = 0 To n.Length - 1
                n(i) = _inner.GetName(i)
            Next
            Dim dup = n.GroupBy(Function(x) x, StringComparer.OrdinalIgnoreCase).Where(Function(g) g.Count() > 1).Select(Function(g) g.Key).ToList()
            If dup.Count > 0 Then
                Try
                    Dim st As DataTable = _inner.GetSchemaTable()
                    For i As Integer = 0 To n.Length - 1
                        Dim table As Object = st.Rows(i)("BaseTableName")
                        If dup.Contains(n(i), StringComparer.OrdinalIgnoreCase) AndAlso table IsNot Nothing AndAlso Not Convert.IsDBNull(table) AndAlso CStr(table) <> "" Then n(i) = CStr(table) & "." & n(i)
                    Next
                Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException
                End Try
            End If
            _names = n
            Return n
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return Names()(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim names1() As String = Names()
            For i As Integer = 0 To _decl.Length - 1
                If String.Equals(names1(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            ' "T.Col" asked as "Col" or the other way round
            For i As Integer = 0 To _decl.Length - 1
                Dim n As String = names1(i)
                ' System.Data.OleDb has no such suffix match and throws IndexOutOfRangeException
                ' for these names. Here the first column whose name ends in "." plus the asked
                ' name wins, so with columns A.Id and B.Id, asking for Id finds no exact match in
                ' the first loop and returns 0 in the second. Asking for T.Col also finds a column
                ' named Col.
                If n.EndsWith("." & name, StringComparison.OrdinalIgnoreCase) OrElse name.EndsWith("." & n, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Select Case JetTypes.ProviderType(_decl(ordinal))
                Case OleDbType.LongVarWChar : Return "DBTYPE_WLONGVARCHAR"
                Case OleDbType.Integer : Return "DBTYPE_I4"
                Case OleDbType.SmallInt : Return "DBTYPE_I2"
                Case OleDbType.Boolean : Return "DBTYPE_BOOL"
                Case OleDbType.Date : Return "DBTYPE_DATE"
                Case OleDbType.Currency : Return "DBTYPE_CY"
                Case OleDbType.Double : Return "DBTYPE_R8"
                Case OleDbType.Single : Return "DBTYPE_R4"
                Case OleDbType.LongVarBinary : Return "DBTYPE_LONGVARBINARY"
            End Select
            Return "DBTYPE_WVARCHAR"
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Dim t As Type = JetTypes.ClrType(_decl(ordinal))
            If t IsNot Nothing Then Return t
            Dim it As Type = _inner.GetFieldType(ordinal)
            If it Is GetType(Long) Then Return GetType(Integer)
            If it Is Nothing Then Return GetType(Object)
            Return it
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim raw As Object
            Try
                raw = _inner.GetValue(ordinal)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                ' a stored value that the declared type does not read: take its text
                raw = _inner.GetString(ordinal)
            End Try
            Return JetTypes.ToJet(_decl(ordinal), raw)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, _decl.Length)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return Convert.IsDBNull(GetValue(ordinal))
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Dim v = GetValue(ordinal)
            Dim data As Byte() = TryCast(v, Byte())
            If data Is Nothing Then
                If Convert.IsDBNull(v) Then Return 0
                data = Text.Encoding.Unicode.GetBytes(Convert.ToString(v))
            End If
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            If n > 0 Then Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Dim s As String = Convert.ToString(GetValue(ordinal))
            If buffer Is Nothing Then Return s.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, s.Length - dataOffset)))
            If n > 0 Then s.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Dim v = GetValue(ordinal)
            If TypeOf v Is Guid Then Return CType(v, Guid)
            Return New Guid(Convert.ToString(v))
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Dim v = GetValue(ordinal)
            If TypeOf v Is String Then Return CStr(v)
            Throw New InvalidCastException("Specified cast is not valid.")
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me, (_behavior And CommandBehavior.CloseConnection) <> 0)
        End Function

        ''' <summary>The schema of the result, as the Jet provider describes it (base table and column, key, autonumber, type).</summary>
        Public Overrides Function GetSchemaTable() As DataTable
            If _inner Is Nothing Then Return Nothing
            Dim st As DataTable = _inner.GetSchemaTable()
            Dim copy As DataTable = st.Clone()
            copy.Columns("DataType").DataType = GetType(Type)
            For Each c As DataColumn In copy.Columns
                c.ReadOnly = False
            Next
            For Each row As DataRow In st.Rows
                copy.ImportRow(row)
            Next
            For i As Integer = 0 To copy.Rows.Count - 1
                Dim row As DataRow = copy.Rows(i)
                Dim decl As String = _decl(i)
                row("ColumnName") = GetName(i)
                row("DataType") = GetFieldType(i)
                row("ProviderType") = CInt(JetTypes.ProviderType(decl))
                If copy.Columns.Contains("DataTypeName") Then row("DataTypeName") = GetDataTypeName(i)
                Dim isLong As Boolean = JetTypes.IsLong(decl)
                row("IsLong") = isLong
                If GetFieldType(i) Is GetType(String) Then
                    row("ColumnSize") = If(isLong, 1073741823, If(JetTypes.TypeSize(decl) > 0, JetTypes.TypeSize(decl), 255))
                ElseIf isLong Then
                    row("ColumnSize") = 1073741823
                End If
                ' SQLite reports "main" as catalogue; Jet has none
                If copy.Columns.Contains("BaseCatalogName") Then row("BaseCatalogName") = DBNull.Value
            Next
            copy.AcceptChanges()
            Return copy
        End Function

    End Class

End Namespace
