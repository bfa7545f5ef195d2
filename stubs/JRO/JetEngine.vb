' Stand-in for JRO.JetEngine (COM class DE88C160-FF2C-11D1-BB6F-00C04FAE22DA): CompactDatabase writes a
' compacted copy of the source database (a SQLite file) to the destination, leaving the source as it is.
Imports Mono.Data.Sqlite

Namespace JRO

    <Runtime.InteropServices.Guid("DE88C160-FF2C-11D1-BB6F-00C04FAE22DA")>
    <Runtime.InteropServices.ProgId("JRO.JetEngine")>
    Public Class JetEngine

        Public Sub CompactDatabase(SourceConnection As String, Destconnection As String)
            Dim src As String = New System.Data.OleDb.OleDbConnection(SourceConnection).DataSource
            Dim dest As String = New System.Data.OleDb.OleDbConnection(Destconnection).DataSource
            If Not IO.File.Exists(src) Then Throw New IO.FileNotFoundException("Could not find file '" & src & "'.")
            If IO.File.Exists(dest) Then Throw New InvalidOperationException("Database already exists.")
            Using conn As New SqliteConnection("Data Source=" & src & ";Version=3;Pooling=False")
                conn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO '" & dest.Replace("'", "''") & "'", conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
