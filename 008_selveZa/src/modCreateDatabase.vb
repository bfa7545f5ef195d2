Imports System.Data.OleDb

Public Module modCreateDatabase

    ''' <summary>
    ''' Creates an empty database at dbPath with the tables of the schema file Schema\schemaName.sql
    ''' shipped beside the program (schemaName is the database file name without extension, such as
    ''' "MCMain"). An existing file is left as it is and gives False.
    ''' </summary>
    Public Function CreateDatabase(ByVal dbPath As String, ByVal schemaName As String) As Boolean
        CreateDatabase = False
        If IO.File.Exists(dbPath) Then Exit Function

        Dim schemaFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema", schemaName & ".sql")
        Dim lines As New List(Of String)
        Try
            For Each line As String In IO.File.ReadAllLines(schemaFile)
                If Not line.TrimStart().StartsWith("--") Then lines.Add(line)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        Dim cnNew As New OleDbConnection(CreateConnection(dbPath))
        Try
            IO.File.Create(dbPath).Dispose()
            cnNew.Open()
            For Each strSQL As String In String.Join(vbLf, lines).Split(";"c)
                If Trim(strSQL) <> "" Then
                    Using cmd As New OleDbCommand(strSQL, cnNew)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            Next
            cnNew.Close()
        Catch ex As Exception
            cnNew.Close()
            If IO.File.Exists(dbPath) Then IO.File.Delete(dbPath)
            MessageBox.Show(ex.Message, "Create Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        CreateDatabase = True
    End Function

End Module
