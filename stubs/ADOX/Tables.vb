' Stand-in for ADOX.Tables: the catalogue's tables by name.
Imports System.Data.OleDb

Namespace ADOX

    Public Class Tables

        Private ReadOnly _connectionString As String

        Friend Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        ''' <summary>
        ''' Names only here, and a number is read as a name, whereas ADOX also accepts an ordinal
        ''' position.
        ''' </summary>
        Default Public ReadOnly Property Item(Index As Object) As Table
            Get
                Dim name As String = CStr(Index)
                Using conn As New OleDbConnection(_connectionString)
                    conn.Open()
                    For Each r As DataRow In conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing).Rows
                        If String.Equals(CStr(r("TABLE_NAME")), name, StringComparison.OrdinalIgnoreCase) Then Return New Table(_connectionString, CStr(r("TABLE_NAME")))
                    Next
                End Using
                Throw New ArgumentException("Item cannot be found in the collection corresponding to the requested name or ordinal.")
            End Get
        End Property

    End Class

End Namespace
