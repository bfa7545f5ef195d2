' Provides OLE DB helpers that copy rows into a table, reseed or create an auto-number key column,
' delete rows by a field value and save new DataSet rows. NewCopy drives the copy. It first calls
' AutoReset to reseed the target's key and reads the target's column schema. It then streams the
' source query and adds one row per source row to a DataSet filled from the target, saving each
' through oleSave and reading back the assigned key. The module flag FirstTime is shared by
' NewCopy and oleSave to limit save-error dialogs. Failures are reported in message boxes rather
' than thrown.
Imports System.Data.OleDb


Module modDBData

    ''' <summary>
    ''' NewCopy sets this True, and oleSave shows a save error only while it is True and then clears
    ''' it, so a copy run shows at most one save-error dialog.
    ''' </summary>
    Dim FirstTime As Boolean = True
    ''' <summary>
    ''' Copies every row of selectSQL into TableName as new rows and returns True once every copy
    ''' was saved.
    ''' </summary>
    Public Function NewCopy(ByVal strConn As String, ByVal TableName As String, _
                            ByVal selectSQL As String, ByVal IndexField As String) As Boolean
        Dim i As Integer
        Dim myCmd, cmdSourceRecords As OleDbCommand
        Dim DataConn As OleDbConnection
        Dim selConn As OleDbConnection
        Dim NumFlds As Integer
        Dim FldNames() As String
        Dim FldType() As String
        Dim FldSize() As Integer
        Dim da As OleDbDataAdapter
        Dim cnopp As OleDbConnection
        Dim ds As DataSet
        Dim strCommand As String
        Dim nreqRow As DataRow
        Dim rdr As OleDbDataReader

        Dim res As Boolean = False
        Dim Saved As Boolean = True
        ' Re-armed on every call so each copy run can still report its first save error.
        FirstTime = True
        '
        'Reset Auto Value
        On Error GoTo SaveErr

        ' Reseeds IndexField to one past its current largest value; for example, a maximum of 41
        ' makes the next new key 42.
        AutoReset(strConn, TableName, IndexField)

        DataConn = New OleDbConnection(strConn)
        myCmd = New OleDbCommand
        strCommand = ""
        DataConn.Open()
        myCmd.Connection = DataConn
        myCmd.CommandText = "SELECT * FROM " & TableName
        ' KeyInfo makes the schema table carry BaseColumnName; its rows come in column order, so
        ' Index matches each field's ordinal.
        rdr = myCmd.ExecuteReader(CommandBehavior.KeyInfo)
        Dim schemaTable As DataTable = rdr.GetSchemaTable

        NumFlds = rdr.FieldCount()

        ReDim FldNames(NumFlds)
        ReDim FldType(NumFlds)
        ReDim FldSize(NumFlds)
        Dim Index As Integer = 0
        ' get a list of fields information in the record
        For Each schemaRow As DataRow In schemaTable.Rows
            FldNames(Index) = schemaRow("BaseColumnName").ToString()
            FldType(Index) = schemaRow("DataType").ToString()
            ' For text columns this is the maximum length, used below to truncate copied strings.
            FldSize(Index) = schemaRow("ColumnSize")
            Index = Index + 1
        Next

        rdr.Close()
        DataConn.Close()

        ' The source reader gets its own connection so it can stay open while rows are saved
        ' through cnopp.
        selConn = New OleDbConnection(strConn)
        selConn.Open()
        cmdSourceRecords = New OleDbCommand(selectSQL, selConn)
        Dim rdrSource As OleDbDataReader = cmdSourceRecords.ExecuteReader()

        cnopp = New OleDbConnection(strConn)

        Dim selectResearcherCommand As OleDbCommand
        selectResearcherCommand = New OleDbCommand("SELECT * FROM " & _
                                                TableName, cnopp)
        selectResearcherCommand.CommandTimeout = 30
        da = New OleDbDataAdapter
        da.SelectCommand = selectResearcherCommand
        ds = New DataSet
        cnopp.Open()
        ' Loads the whole target table; new rows are appended to it, and da is reused by oleSave
        ' to derive the insert command.
        da.Fill(ds, TableName)
        '
        'get each line and post to new table
        If rdrSource.IsClosed Then Return res
        If rdrSource.HasRows Then
            Dim nIndex As Integer = -1
            Do While rdrSource.Read()
            nreqRow = ds.Tables(TableName).NewRow

            nreqRow.BeginEdit()
            ' IndexField is skipped so the database assigns the key, and null source values are
            ' left unset on the new row.
            For i = 0 To NumFlds - 1
                Select Case FldNames(i)
                    Case IndexField
                        Continue For
                    Case Else
                        If Not IsDBNull(rdrSource(FldNames(i))) Then
                            ' A 60-character source value going into a 50-character column keeps
                            ' characters 1 to 50.
                            If FldType(i) = "System.String" And FldSize(i) > 0 Then
                                nreqRow(FldNames(i)) = _
                                         Mid(rdrSource(FldNames(i)), 1, FldSize(i))
                            Else
                                nreqRow(FldNames(i)) = _
                                         rdrSource(FldNames(i))
                            End If
                        End If
                End Select
            Next

            nreqRow.EndEdit()
            ds.Tables(TableName).Rows.Add(nreqRow)
            ' Saving row by row lets @@IDENTITY below return this row's key; the AND means a
            ' single failed save makes the result False.
            Saved = oleSave(da, ds, TableName) And Saved

            ' Runs on cnopp, the connection the adapter inserted on, so it returns the key just
            ' assigned to this row.
            Dim SeqCmd As New OleDbCommand("SELECT @@IDENTITY", cnopp)
            nreqRow(IndexField) = CInt(SeqCmd.ExecuteScalar())
            nIndex = nreqRow(IndexField)
            Loop
        End If
        rdr.Close()
        rdrSource.Close()
        DataConn.Close()
        selConn.Close()
        cnopp.Close()
        res = Saved
        Return res
' Ignore resumes at the statement after the failing one, Abort returns False, and Retry runs the
' failing statement again.
SaveErr:
        Dim Msg As Short

        Msg = MessageBox.Show(Err.Description, "Create New Record", _
            MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
        If Msg = MsgBoxResult.Ignore Then Resume Next
        If Msg = MsgBoxResult.Abort Then Return res
        Resume
    End Function
    Public Sub AutoReset(ByVal strConn As String, ByVal tblName As String, _
                         ByVal fldName As String)


        Dim cmd As OleDbCommand
        Dim cn As OleDbConnection
        Dim intIndex As Integer
        Dim rdr As OleDbDataReader
        Dim SqlSelect As String
        Dim SqlString As String

        ' Any failure, such as a missing table, is skipped silently, so NewCopy carries on with
        ' the existing seed.
        On Error Resume Next

        ' Sorting descending puts the largest key in the first row.
        SqlSelect = "SELECT " & fldName & " FROM " & tblName & _
                    " ORDER BY " & fldName & " DESC"

        cn = New OleDbConnection(strConn)
        cn.Open()
        cmd = New OleDbCommand(SqlSelect, cn)
        rdr = cmd.ExecuteReader
        intIndex = 1
        ' An empty table keeps intIndex at 1, so the counter is seeded at 2.
        If rdr.HasRows Then
            rdr.Read()
            intIndex = rdr.Item(fldName)
        End If
        rdr.Close()

        intIndex = intIndex + 1
        ' Sets the column's counter to start at intIndex.
        SqlString = "ALTER TABLE " & tblName & " ALTER COLUMN " & _
        fldName & " COUNTER(" & intIndex & ");"
        ' Disposes the connection when the block ends.
        Using cnn As OleDbConnection = cn
            Using cmdn As New OleDbCommand
                cmdn.Connection = cn
                cmdn.CommandText = SqlString

                cmdn.ExecuteNonQuery()
                Console.WriteLine("Column Reseeded")
            End Using
            cn.Close()

        End Using

    End Sub
    Public Function oleDeleteOneRecord(ByVal strConn As String, _
                                   ByVal tblName As String, _
                                   ByVal fldName As String, _
                                   ByVal delValue As String) As Boolean
        Dim res As Boolean = False
        Dim SqlString As String
        ' The value is bound to the positional ? marker; True below means the statement ran, even
        ' if it matched no rows.
        SqlString = "DELETE FROM " & tblName & " WHERE " & fldName & " = ?"

        Dim cn As New OleDbConnection(strConn)
        Try

            cn.Open()
            Dim cmd As New OleDbCommand(SqlString, cn)
            cmd.Parameters.AddWithValue("@delValue", delValue)
            cmd.ExecuteNonQuery()
            res = True
            cn.Close()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "oleDeleteOneRecord", _
                                           MessageBoxButtons.OK, _
                                           MessageBoxIcon.Error)
        Finally
            ' Runs on both paths, so the connection is closed even when the delete throws.
            cn.Close()
        End Try

        Return res


    End Function
Public Sub adSetAutoField(ByVal AConn As String, _
         ByVal tblName As String, _
         ByVal fldName As String)

    Dim autoSQL As String
    autoSQL = "ALTER TABLE " & tblName & _
        " ALTER COLUMN " & fldName & " INT IDENTITY;"

    ' Converts the column into an auto-number primary key.
    autoSQL = "ALTER TABLE " & tblName & _
        " ALTER COLUMN " & fldName & " COUNTER PRIMARY KEY;"

    Using cn As New OleDbConnection(AConn)
        cn.Open()

        Using cmd As New OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = autoSQL
            Try
                cmd.ExecuteNonQuery()
                ' On failure the catch shows the error together with the SQL that was sent.
                MsgBox("Key Column Set", , "Set Primary Key")

            Catch ex As Exception

                '
                'Display the error and quit.
                MessageBox.Show(ex.Message & vbCrLf & vbCrLf & autoSQL, _
                                    "Set Primary Key", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)

            End Try
        End Using


        cn.Close()
    End Using


End Sub
''' <summary>
''' Builds the insert command from the adapter's select command (a table without a key has no
''' update or delete command), sends the new rows and returns True when one was saved.
''' </summary>
Public Function oleSave(ByVal da As OleDbDataAdapter, _
                           ByVal ds As DataSet, ByVal tblName As String) As Boolean

        Dim OK As Boolean = False

        Try

            ' Derives the insert SQL from da.SelectCommand, which must select from a single table.
            Dim cb As New OleDbCommandBuilder(da)

            ' Rows that fail are marked with errors instead of throwing, so Update returns only
            ' the count of rows that succeeded.
            da.ContinueUpdateOnError = True
            da.InsertCommand = cb.GetInsertCommand

            ' AcceptChanges marks every row unchanged, so NewCopy's next call sends only the row
            ' it has just added.
            OK = da.Update(ds, tblName) > 0
            ds.AcceptChanges()
        Catch ex As Exception
            ' Errors whose message contains "DeleteCommand" are never shown and leave FirstTime
            ' unchanged.
            If InStr(ex.Message, "DeleteCommand") < 1 Then
                If FirstTime Then
                    MessageBox.Show(ex.Message, _
                                    "Update Record Error: " & tblName, _
                     MessageBoxButtons.OK, _
                     MessageBoxIcon.Error)
                    FirstTime = False
                End If
            End If
        End Try
        Return OK
    End Function

End Module
