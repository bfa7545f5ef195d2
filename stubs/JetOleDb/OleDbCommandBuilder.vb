' Stand-in for System.Data.OleDb.OleDbCommandBuilder: INSERT/UPDATE/DELETE with ? placeholders
' built from the adapter's SELECT, as the Jet provider's builder does.
Imports System.Data.Common

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
        End Sub

        Public Sub New(adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As OleDbDataAdapter
            Get
                Return CType(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return CType(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetInsertCommand(useColumnsForParameterNames As Boolean) As OleDbCommand
            Return CType(MyBase.GetInsertCommand(useColumnsForParameterNames), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return CType(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand(useColumnsForParameterNames As Boolean) As OleDbCommand
            Return CType(MyBase.GetUpdateCommand(useColumnsForParameterNames), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return CType(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand(useColumnsForParameterNames As Boolean) As OleDbCommand
            Return CType(MyBase.GetDeleteCommand(useColumnsForParameterNames), OleDbCommand)
        End Function

        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, datarow As DataRow, statementType As StatementType, whereClause As Boolean)
            Dim p As OleDbParameter = CType(parameter, OleDbParameter)
            Dim t As Object = datarow("ProviderType")
            If t IsNot Nothing AndAlso Not IsDBNull(t) Then p.OleDbType = CType(CInt(t), OleDbType)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        ''' <summary>
        ''' Always wraps the name in brackets, ignoring QuotePrefix and QuoteSuffix and leaving an
        ''' inner ] as it is. The public builder uses the prefix and suffix that are set and doubles
        ''' an embedded suffix.
        ''' </summary>
        Public Overrides Function QuoteIdentifier(unquotedIdentifier As String) As String
            Return "[" & unquotedIdentifier & "]"
        End Function

        Public Overrides Function UnquoteIdentifier(quotedIdentifier As String) As String
            Return JetSql.UnquoteName(quotedIdentifier)
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a As OleDbDataAdapter = CType(adapter, OleDbDataAdapter)
            ' called with the old adapter (to let go) before the new one is kept
            If adapter Is MyBase.DataAdapter Then
                RemoveHandler a.RowUpdating, AddressOf OnRowUpdatingHandler
            Else
                AddHandler a.RowUpdating, AddressOf OnRowUpdatingHandler
            End If
        End Sub

        Private Sub OnRowUpdatingHandler(sender As Object, e As OleDbRowUpdatingEventArgs)
            MyBase.RowUpdatingHandler(e)
        End Sub

        ''' <summary>
        ''' Always throws here. The public method fills the command's Parameters from the provider's
        ''' stored-procedure metadata.
        ''' </summary>
        Public Shared Sub DeriveParameters(command As OleDbCommand)
            Throw New NotSupportedException()
        End Sub

    End Class

End Namespace
