' Stand-in for ADOX.Table: a table of the catalogue; setting Name renames it.
Namespace ADOX

    Public Class Table

        Private ReadOnly _connectionString As String
        Private _name As String

        Public Sub New()
        End Sub

        Friend Sub New(connectionString As String, name As String)
            _connectionString = connectionString
            _name = name
        End Sub

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                If _connectionString IsNot Nothing AndAlso _name IsNot Nothing Then
                    Catalog.Execute(_connectionString, "ALTER TABLE [" & _name & "] RENAME TO [" & value & "]")
                End If
                _name = value
            End Set
        End Property

        ''' <summary>
        ''' A table made with New has no connection string here, while ADOX keeps indexes and
        ''' columns appended to it until the table joins the catalogue.
        ''' </summary>
        Public ReadOnly Property Indexes As Indexes
            Get
                Return New Indexes(_connectionString, _name)
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(_connectionString, _name)
            End Get
        End Property

    End Class

End Namespace
