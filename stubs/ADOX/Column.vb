' Stand-in for ADOX.Column: a column of a table; setting Name renames it.
Namespace ADOX

    Public Class Column

        Private ReadOnly _connectionString As String
        Private ReadOnly _table As String
        Private _name As String

        Friend Sub New(connectionString As String, table As String, name As String)
            _connectionString = connectionString
            _table = table
            _name = name
        End Sub

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                Catalog.Execute(_connectionString, "ALTER TABLE [" & _table & "] RENAME COLUMN [" & _name & "] TO [" & value & "]")
                _name = value
            End Set
        End Property

    End Class

End Namespace
