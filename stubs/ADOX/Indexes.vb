' Stand-in for ADOX.Indexes: a table's indexes; appending an index creates it (a primary key rebuilds the table on it).
Namespace ADOX

    Public Class Indexes

        Private ReadOnly _connectionString As String
        Private ReadOnly _table As String

        Friend Sub New(connectionString As String, table As String)
            _connectionString = connectionString
            _table = table
        End Sub

        Public Sub Append(Item As Object)
            Dim ix As Index = CType(Item, Index)
            Catalog.Execute(_connectionString, "CREATE " & If(ix.Unique OrElse ix.PrimaryKey, "UNIQUE ", "") & "INDEX [" & ix.Name & "] ON [" & _table & "] ([" &
                            String.Join("], [", ix.Columns.Names) & "])" & If(ix.PrimaryKey, " WITH PRIMARY", ""))
        End Sub

    End Class

End Namespace
