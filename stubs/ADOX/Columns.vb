' Stand-in for ADOX.Columns: a table's columns by name.
Namespace ADOX

    Public Class Columns

        Private ReadOnly _connectionString As String
        Private ReadOnly _table As String

        Friend Sub New(connectionString As String, table As String)
            _connectionString = connectionString
            _table = table
        End Sub

        ''' <summary>An index's columns: the names appended, kept until the index is appended.</summary>
        Friend Sub New()
        End Sub

        Friend ReadOnly Names As New List(Of String)

        ''' <summary>
        ''' Only the name is listed here; on an existing table's Columns, ADOX's Append adds the
        ''' column to the table.
        ''' </summary>
        Public Sub Append(Item As Object)
            Names.Add(CStr(Item))
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Column
            Get
                For Each n In Catalog.ColumnNames(_connectionString, _table)
                    If String.Equals(n, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return New Column(_connectionString, _table, n)
                Next
                Throw New ArgumentException("Item cannot be found in the collection corresponding to the requested name or ordinal.")
            End Get
        End Property

    End Class

End Namespace
