' Helpers that change and save an OLE DB database given only its connection string: they create
' and drop tables, add, drop and rename columns, add autonumber or primary-key columns, test a
' connection and save one DataSet table. Most build a Jet-style DDL statement as text, then open a
' fresh connection, run that one command and close it. The renames and the index go through an
' ADOX catalog over an ADODB connection instead. Calls share no state and can run in any order.
' Most failures are swallowed, with a message box only when the program's command line is exactly
' "DEVDEBUG".
Imports System.Data.OleDb
Public Module modDBFunctions
    ''' <summary>
    ''' Values are OleDbType members so that strType can turn them into DDL keywords. Several names
    ''' share one value: adText, adVarWChar and adLongVarWChar are all VarWChar and become TEXT, and
    ''' adInteger and adBigInt both become INTEGER.
    ''' </summary>
    Public Enum colType As Integer
        adBigInt = OleDb.OleDbType.BigInt
        adSmallInt = OleDb.OleDbType.SmallInt
        adBoolean = OleDb.OleDbType.Boolean
        adMemo = OleDb.OleDbType.LongVarChar
        adBinary = OleDb.OleDbType.Binary
        adText = OleDb.OleDbType.VarWChar
        adDouble = OleDb.OleDbType.Double
        adDate = OleDb.OleDbType.Date
        adSingle = OleDb.OleDbType.Single
        adMoney = OleDb.OleDbType.Currency
        adVarWChar = OleDb.OleDbType.VarWChar
        adLongVarWChar = OleDb.OleDbType.VarWChar
        adInteger = OleDb.OleDbType.BigInt
        adLongVarBinary = OleDb.OleDbType.LongVarBinary
    End Enum
    ''' <summary>
    ''' Maps an OleDbType to the column type word used in ALTER TABLE. Binary and LongVarBinary both
    ''' give LONGBINARY, and a type not listed returns an empty string.
    ''' </summary>
    Private Function strType(ByVal colType As OleDb.OleDbType) As String
        Dim strColType As String = ""
        Select Case colType
            Case OleDb.OleDbType.BigInt : strColType = "INTEGER"
            Case OleDb.OleDbType.SmallInt : strColType = "SHORT"
            Case OleDb.OleDbType.Boolean : strColType = "BIT"
            Case OleDb.OleDbType.LongVarChar : strColType = "MEMO"
            Case OleDb.OleDbType.Binary, OleDb.OleDbType.LongVarBinary : strColType = "LONGBINARY"
            Case OleDb.OleDbType.VarWChar : strColType = "TEXT"
            Case OleDb.OleDbType.Double : strColType = "DOUBLE"
            Case OleDb.OleDbType.Date : strColType = "DATETIME"
            Case OleDb.OleDbType.Single : strColType = "SINGLE"
            Case OleDb.OleDbType.Currency : strColType = "CURRENCY"
        End Select
        Return strColType
    End Function
    ''' <summary>
    ''' Creates a table whose only column is an autonumber primary key; adCreateField adds the other
    ''' columns afterwards.
    ''' </summary>
    Public Sub adCreateTable(ByVal AConn As String, ByVal tblName As String, ByVal AutoFldName As String)
        ' A failure, such as an existing table name, does not stop the method; execution moves to
        ' the next line with Err set.
        On Error Resume Next
        Dim strSQL As String = ("CREATE TABLE " & tblName & " (" & AutoFldName & " COUNTER PRIMARY KEY);")
        Using connection As New OleDbConnection(AConn)
            connection.Open()
            Using command As New OleDbCommand()
                command.Connection = connection
                command.CommandText = strSQL
                command.ExecuteNonQuery()
                ' Err.Number is converted to Boolean, so any nonzero error code counts. An error
                ' from Open is still in Err here, because Resume Next skipped on to this line.
                If Microsoft.VisualBasic.Interaction.Command() = "DEVDEBUG" AndAlso Err.Number Then MessageBox.Show(Err.Description & vbNewLine & strSQL, "Error", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
            End Using
            connection.Close()
        End Using
    End Sub
    ''' <summary>
    ''' fldSize is used only for TEXT columns. For example adText, table T, field Name and the
    ''' default size give "ALTER TABLE T ADD COLUMN Name TEXT(10);", while adDouble gives "ALTER
    ''' TABLE T ADD COLUMN Name DOUBLE;".
    ''' </summary>
    Public Sub adCreateField(ByVal AConn As String, ByVal tblName As String, ByVal fldName As String, ByVal fldType As colType, Optional ByVal fldSize As Integer = 10)
        On Error Resume Next
        Dim strSQLType As String = strType(fldType)
        Dim strSQL As String = "ALTER TABLE " & tblName & " ADD COLUMN " & fldName & " " & strSQLType
        If strSQLType = "VARWCHAR" Or strSQLType = "VARCHAR" Or strSQLType = "TEXT" Then
            strSQL &= "(" & fldSize.ToString & ")"
        End If
        strSQL &= ";"
        Using connection As New OleDbConnection(AConn)
            connection.Open()
            Using command As New OleDbCommand()
                command.Connection = connection
                command.CommandText = strSQL
                command.ExecuteNonQuery()
                If Microsoft.VisualBasic.Interaction.Command() = "DEVDEBUG" AndAlso Err.Number Then MessageBox.Show(Err.Description & vbNewLine & strSQL, "Error", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
            End Using
            connection.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Only ExecuteNonQuery is inside the Try, so a failure to open the connection reaches the
    ''' caller. A failed DROP is reported only under DEVDEBUG.
    ''' </summary>
    Public Sub adRemoveTable(ByVal AConn As String, ByVal tblName As String)
        Dim strSQL As String = "DROP TABLE " & tblName & ";"
        Using connection As New OleDbConnection(AConn)
            connection.Open()
            Using command As New OleDbCommand()
                command.Connection = connection
                command.CommandText = strSQL
                Try
                    command.ExecuteNonQuery()
                    Console.WriteLine("Table Removed.")
                Catch ex As Exception
                    If Microsoft.VisualBasic.Interaction.Command() = "DEVDEBUG" Then MessageBox.Show(ex.Message & vbNewLine & strSQL, "Error", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
                End Try
            End Using
            connection.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Any error jumps to ErrHand, which can show the message and then ends the sub.
    ''' </summary>
    Public Sub adRemoveField(ByVal AConn As String, ByVal tblName As String, ByVal fldName As String)
        On Error GoTo ErrHand
        Dim strSQL As String = "ALTER TABLE " & tblName & " DROP COLUMN " & fldName & ";"
        Using connection As New OleDbConnection(AConn)
            connection.Open()
            Using command As New OleDbCommand()
                command.Connection = connection
                command.CommandText = strSQL
                command.ExecuteNonQuery()
            End Using
            connection.Close()
        End Using
        ' Keeps the success path from falling through into the error handler.
        Exit Sub
ErrHand:
        If Command() = "DEVDEBUG" Then MessageBox.Show(Err.Description & vbNewLine & strSQL, "Error", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
    End Sub
    ''' <summary>
    ''' Returns True only when Open succeeds; an open failure sets False and shows the message only
    ''' under DEVDEBUG.
    ''' </summary>
    Public Function TestAccessConnection(strConnect As String) As Boolean
        Dim blnTest As Boolean = True
        Dim conn As New OleDbConnection(strConnect)
        Try
            conn.Open()
        Catch ex As Exception
            blnTest = False
            If Command() = "DEVDEBUG" Then MessageBox.Show(ex.Message & vbNewLine & vbNewLine & strConnect, "Test Connection",
                         MessageBoxButtons.OK,
                         MessageBoxIcon.Error)
        End Try
        ' Runs after both outcomes, so an opened test connection is not left open.
        conn.Close()
        Return blnTest
    End Function

    ''' <summary>
    ''' Setting Name on the catalog's table entry renames the table in the database. Resume Next
    ''' means an unknown table name ends silently, and the connection is still closed.
    ''' </summary>
    Public Sub adoxRenameTable(ByVal AConn As String, ByVal tblName As String, ByVal newName As String)
        On Error Resume Next
        Dim oCatalog As ADOX.Catalog
        Dim oConn As New ADODB.Connection
        oConn.open(AConn)
        oCatalog = New ADOX.Catalog
        oCatalog.ActiveConnection = oConn
        ' rename the table
        oCatalog.Tables(tblName).Name = newName
        oConn.Close()
        oConn = Nothing
    End Sub
    ''' <summary>
    ''' Any error jumps to L1, which only forwards to the L0 cleanup, so a failed rename gives no
    ''' message.
    ''' </summary>
    Public Sub adoxRenameField(ByVal AConn As String, ByVal tblName As String, ByVal fldName As String, ByVal newName As String)
        On Error GoTo L1
        Dim oCatalog As ADOX.Catalog
        Dim oConn As New ADODB.Connection
        oConn.open(AConn)
        oCatalog = New ADOX.Catalog
        oCatalog.ActiveConnection = oConn
        ' This new Table is replaced at once by the catalog's existing table, which is the one
        ' whose column gets renamed.
        Dim oTable As New ADOX.Table
        ' rename the field
        oTable = oCatalog.Tables(tblName)
        oTable.Columns(fldName).Name = newName
L0:
        oCatalog = Nothing
        oTable = Nothing
        oConn.Close()
        oConn = Nothing
        Exit Sub
L1:
        GoTo L0
    End Sub
    ''' <summary>
    ''' Adds a unique primary-key index on an existing column and names the index after that column.
    ''' It does not change the column's type. Errors are shown under DEVDEBUG and then the L0
    ''' cleanup runs.
    ''' </summary>
    Public Sub adoxSetAutoField(ByVal AConn As String, ByVal tblName As String, ByVal fldName As String)
        On Error GoTo L1
        Dim oCatalog As ADOX.Catalog
        Dim oConn As New ADODB.Connection
        oConn.open(AConn)
        oCatalog = New ADOX.Catalog
        Dim oIndex As New ADOX.Index
        oCatalog.ActiveConnection = oConn
        Dim oTable As New ADOX.Table
        oTable = oCatalog.Tables(tblName)
        oIndex.Name = fldName
        oIndex.PrimaryKey = True
        oIndex.unique = True
        ' The column is appended by name, so fldName must already exist in tblName.
        oIndex.Columns.Append(fldName)
        ' Appending the index to the catalog's table is what creates it in the database.
        oTable.Indexes.Append(oIndex)
L0:
        oCatalog = Nothing
        oTable = Nothing
        oConn.Close()
        oConn = Nothing
        Exit Sub
L1:
        If Command() = "DEVDEBUG" AndAlso Err.Number Then MessageBox.Show(Err.Description, "adox Set Primary", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
        GoTo L0
    End Sub
    ''' <summary>
    ''' With IsKey False the column is INT IDENTITY and not a key. With IsKey True, table Orders and
    ''' field ID give "ALTER TABLE Orders ADD COLUMN ID COUNTER PRIMARY KEY;".
    ''' </summary>
    Public Sub adAddAutoField(ByVal AConn As String, ByVal tblName As String, ByVal fldName As String, Optional ByVal IsKey As Boolean = False)
        Dim strSQL As String = "ALTER TABLE " & tblName & " ADD COLUMN " & fldName & " INT IDENTITY;"
        If IsKey = True Then
            strSQL = "ALTER TABLE " & tblName & " ADD COLUMN " & fldName & " COUNTER PRIMARY KEY;"
        End If
        Using connection As New OleDbConnection(AConn)
            connection.Open()
            Using command As New OleDbCommand()
                command.Connection = connection
                command.CommandText = strSQL
                Try
                    command.ExecuteNonQuery()
                    Console.WriteLine("Column removed.")
                Catch ex As Exception
                    If Microsoft.VisualBasic.Interaction.Command() = "DEVDEBUG" Then MessageBox.Show(ex.Message & vbNewLine & strSQL, "Error", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
                End Try
            End Using
            connection.Close()
        End Using
    End Sub
    Public Sub adSetAutoField(ByVal AConn As String, ByVal tblName As String, ByVal fldName As String)
        Dim strSQL As String = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " INT IDENTITY;"
        ' This assignment replaces the one above, so the statement sent is always ALTER COLUMN
        ' with COUNTER PRIMARY KEY.
        strSQL = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " COUNTER PRIMARY KEY;"
        Using connection As New OleDbConnection(AConn)
            connection.Open()
            Using command As New OleDbCommand()
                command.Connection = connection
                command.CommandText = strSQL
                Try
                    command.ExecuteNonQuery()
                    Console.WriteLine("Key Column Set")
                Catch ex As Exception
                    If Microsoft.VisualBasic.Interaction.Command() = "DEVDEBUG" Then MessageBox.Show(ex.Message & vbNewLine & strSQL, "Error", MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
                End Try
            End Using
            connection.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Any failed row leaves its error on that row and does not stop the update, because
    ''' ContinueUpdateOnError is set. AcceptChanges then marks every row unchanged, failed rows too,
    ''' so a later save does not send them again. True means that every row of this save was
    ''' written. An exception from da.Update itself reaches the caller.
    ''' </summary>
    Public Function ACCSave(ByVal ds As DataSet, ByVal da As OleDbDataAdapter, ByVal tblName As String) As Boolean
        Dim result As Boolean = False
        ' The builder takes the adapter's SelectCommand and generates the insert, update and
        ' delete commands from it. Here they are fetched and set on the adapter explicitly.
        Dim objCmdBuilder As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        da.UpdateCommand = objCmdBuilder.GetUpdateCommand()
        da.DeleteCommand = objCmdBuilder.GetDeleteCommand()
        da.InsertCommand = objCmdBuilder.GetInsertCommand()
        da.ContinueUpdateOnError = True
        ' Errors left by an earlier save are cleared first, so HasErrors below reflects only this
        ' Update.
        For Each failedRow As DataRow In ds.Tables(tblName).GetErrors()
            failedRow.ClearErrors()
        Next
        da.Update(ds, tblName)
        ' Read before AcceptChanges, while the row errors set by this Update are still in place.
        Dim saved As Boolean = Not ds.Tables(tblName).HasErrors
        Try
            ds.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Leaves with the function's default value, so a failed AcceptChanges returns False
            ' even when every row was written.
            Exit Function
        End Try
        result = saved
        Return result
    End Function

End Module
