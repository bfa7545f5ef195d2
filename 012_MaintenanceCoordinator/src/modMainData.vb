' Wraps OleDb access to the Access databases. MainConnect supplies the main connection string from
' settings and MainDataReader opens readers on it. ACCSave writes one DataSet table back through a
' command builder, and AutoReset reseeds an AutoNumber column. Readers from MainDataReader own
' their connection, so callers must close them.
Option Strict On
Option Explicit On

Module modMainData
    Public Function MainConnect() As String
        Return My.Settings.MCMainConnectionString
    End Function
    ''' <summary>
    ''' Returns a reader whose connection closes with it, so the caller must close the reader.
    ''' Returns Nothing if the connection cannot open. A blank statement is reported but still
    ''' executed.
    ''' </summary>
    Public Function MainDataReader(ByVal strSql As String) As System.Data.OleDb.OleDbDataReader
        Dim strError As String = "Bad SQL statement. Could not retreive information." & vbNewLine & vbNewLine & strSql, strMessage As String
        Dim myCommand As System.Data.OleDb.OleDbCommand, myReader As System.Data.OleDb.OleDbDataReader = Nothing, myConnection As System.Data.OleDb.OleDbConnection
        ' A blank statement is only warned about; ExecuteReader then fails and the exception
        ' reaches the caller.
        If Trim(strSql) = "" Then
            MessageBox.Show(strError, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        strMessage = MainConnect()
        myConnection = New System.Data.OleDb.OleDbConnection(strMessage)
        Try
            myConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Main Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returns Nothing here, so callers must check for Nothing before using the reader.
            Exit Function
        End Try
        myCommand = New System.Data.OleDb.OleDbCommand(strSql, myConnection)
        Try
            myReader = myCommand.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
        Catch
            ' No reader exists to close the connection, so it is closed here before the exception
            ' is rethrown to the caller.
            myConnection.Close()
            Throw
        End Try
        MainDataReader = myReader
        myReader = Nothing
    End Function

    ''' <summary>
    ''' Returns True only when the fill, command building, update and AcceptChanges all succeed; the
    ''' builder derives INSERT, UPDATE and DELETE from "SELECT *", so the table needs a primary key.
    ''' </summary>
    Public Function ACCSave(ByVal ds As System.Data.DataSet, ByVal tblName As String, ByVal strConn As String) As Boolean
        On Error GoTo procErr
        Dim sConn As String = strConn
        Dim sSQL As String = "SELECT * FROM " & tblName
        Dim ErrMsg As String
        Dim SaveAdapter As New OleDb.OleDbDataAdapter(sSQL, sConn)

        Dim cb As OleDb.OleDbCommandBuilder
        ' Fill loads the table's current rows into the caller's DataTable before its changes are
        ' sent.
        SaveAdapter.Fill(ds.Tables(tblName))

        ACCSave = False
        cb = New OleDb.OleDbCommandBuilder(SaveAdapter)

        SaveAdapter.UpdateCommand = cb.GetUpdateCommand
        SaveAdapter.InsertCommand = cb.GetInsertCommand
        SaveAdapter.DeleteCommand = cb.GetDeleteCommand

        SaveAdapter.Update(ds, tblName)
        ds.AcceptChanges()
        ACCSave = True
        Exit Function
' The error is shown twice; Abort or Ignore returns False, and Retry resumes at the failed
' statement.
procErr:
        ACCSave = False
        ErrMsg = Err.Description & vbNewLine & vbNewLine & tblName & vbNewLine & vbNewLine
        MessageBox.Show(ErrMsg, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Dim ErrResponse As Short
        ErrResponse = CShort(MessageBox.Show(ErrMsg, "ACCSave Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error))
        If ErrResponse = System.Windows.Forms.DialogResult.Abort Then
            Exit Function
        ElseIf ErrResponse = System.Windows.Forms.DialogResult.Ignore Then
            Exit Function
        Else
            Resume
        End If
    End Function
    ''' <summary>
    ''' Reseeds the counter to one more than the highest stored value: a maximum of 41 gives
    ''' COUNTER(42), and an empty table gives COUNTER(2).
    ''' </summary>
    Public Sub AutoReset(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String)
        ' Every failing step is skipped and execution goes on, so no error reaches the caller.
        On Error Resume Next
        Dim sSQL As String = "SELECT " & fldName & " FROM " & tblName & " ORDER BY " & fldName & " DESC"
        Dim myConnection As OleDb.OleDbConnection, myCommand As OleDb.OleDbCommand, myReader As OleDb.OleDbDataReader
        Dim ModNum As Integer, sSQLA As String = ""
        myConnection = New OleDb.OleDbConnection(strConn)
        myConnection.Open()
        myCommand = New OleDb.OleDbCommand(sSQL, myConnection)
        myReader = myCommand.ExecuteReader
        ModNum = 1
        If myReader.HasRows Then
            myReader.Read()
            ' Descending order makes the first row the maximum; a null there fails conversion, and
            ' ModNum keeps the value 1.
            ModNum = CInt(myReader(fldName))
        End If
        myReader.Close()
        ModNum += 1
        sSQLA = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " COUNTER(" & CStr(ModNum) & ");"
        ' Using disposes the connection even when the ALTER statement fails.
        Using myConnection
            Using myAlter As New OleDb.OleDbCommand
                myAlter.Connection = myConnection
                myAlter.CommandText = sSQLA
                myAlter.ExecuteNonQuery()
                Console.WriteLine("Column Reseeded")
            End Using
            myConnection.Close()
        End Using
    End Sub
End Module
