' Stand-in for JRO.JetEngine (COM class DE88C160-FF2C-11D1-BB6F-00C04FAE22DA): CompactDatabase writes a
' compacted copy of the source database (a SQLite file) to the destination, leaving the source as it is.
Imports Mono.Data.Sqlite

Namespace JRO

    <Runtime.InteropServices.Guid("DE88C160-FF2C-11D1-BB6F-00C04FAE22DA")>
    <Runtime.InteropServices.ProgId("JRO.JetEngine")>
    Public Class JetEngine

        Public Sub CompactDatabase(SourceConnection As String, Destconnection As String)
            Dim src As String = DataSource(SourceConnection)
            Dim dest As String = DataSource(Destconnection)
            If Not IO.File.Exists(src) Then Throw New IO.FileNotFoundException("Could not find file '" & src & "'.")
            If IO.File.Exists(dest) Then Throw New InvalidOperationException("Database already exists.")
            Using conn As New SqliteConnection("Data Source=" & src & ";Version=3;Pooling=False")
                conn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO '" & dest.Replace("'", "''") & "'", conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function DataSource(connectionString As String) As String
            For Each part In If(connectionString, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then Return part.Substring(eq + 1).Trim().Trim(""""c)
            Next
            Return connectionString
        End Function

    End Class

End Namespace
