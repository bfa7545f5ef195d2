' Gives access to three OleDb connection strings, opens data readers on them, and deletes or
' purges rows in Access-style tables. Most cascade deletes first run the generic oleDeleteRecs
' statement. They fall back to a fill-then-parameterized-delete sequence only when that call
' returns False. DeleteIncidentRecord and DelALL_InspectGroups chain these helpers so that child
' rows are removed for one parent ID. The purge functions remove old finished rows by date,
' AutoNoReset reseeds an autonumber column, and SQLSave writes DataSet edits through a command
' builder. Most errors are shown in message boxes and turned into a False or Nothing result rather
' than thrown.
Imports BellaVel.modGeneralFunctions
Module SafeData

    ''' <summary>
    ''' Returns connSafety. Every delete and purge helper here, and SafeDataReader, connects through
    ''' it, so changing that value redirects them all.
    ''' </summary>
    Public Function SafeConnect() As String
        SafeConnect = connSafety
    End Function
    Public Function WOConnect() As String
        WOConnect = connWork
    End Function

    Public Function MainConnect() As String
        MainConnect = connMain
    End Function

    ''' <summary>
    ''' Opens a new connection on the connSafety string and returns a reader over strSql, or Nothing
    ''' when opening or executing fails. The connection stays open for the reader. ExecuteReader is
    ''' called without CommandBehavior.CloseConnection, so closing the reader does not close the
    ''' connection.
    ''' </summary>
    Public Function SafeDataReader(ByVal strSql As String) As OleDb.OleDbDataReader
        Dim strErr As String
        strErr = "Bad SQL statement. Could not retreive information." + vbCrLf & vbCrLf & strSql
        SafeDataReader = Nothing
        ' A blank statement only raises this message and does not stop the method. The execute
        ' below then fails, the catch reports it again, and Nothing is returned.
        If Trim(strSql) = "" Then
            MessageBox.Show(strErr, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Dim strConnect As String = SafeConnect()
        Dim accessConnection As New OleDb.OleDbConnection(strConnect)
        Try
            accessConnection.Open()
            Dim accessCommand As New OleDb.OleDbCommand(strSql, accessConnection)
            SafeDataReader = accessCommand.ExecuteReader()
        Catch ex As Exception
            ' Unlike the other two readers, the error text here includes the SQL that failed.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function
    ''' <summary>
    ''' Works like SafeDataReader against connMain, except that only Open is guarded. An error from
    ''' ExecuteReader, including the one a blank statement causes, propagates to the caller instead
    ''' of yielding Nothing.
    ''' </summary>
    Public Function MainDataReader(ByVal strSql As String) As OleDb.OleDbDataReader

        Dim strErr As String
        strErr = "Bad SQL statement. Could not retreive information." + vbCrLf & vbCrLf & strSql
        MainDataReader = Nothing
        If Trim(strSql) = "" Then
            MessageBox.Show(strErr, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Dim strConnect As String = MainConnect()
        Dim accessConnection As New OleDb.OleDbConnection(strConnect)
        Try
            accessConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        Dim accessCommand As New OleDb.OleDbCommand(strSql, accessConnection)
        MainDataReader = accessCommand.ExecuteReader()

    End Function
    ''' <summary>
    ''' Works like SafeDataReader against connWork. Its error message omits the SQL text.
    ''' </summary>
    Public Function WODataReader(ByVal strSql As String) As OleDb.OleDbDataReader
        Dim strErr As String
        strErr = "Bad SQL statement. Could not retreive information." + vbCrLf & vbCrLf & strSql
        WODataReader = Nothing
        If Trim(strSql) = "" Then
            MessageBox.Show(strErr, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Dim strConnect As String = WOConnect()
        Dim accessConnection As New OleDb.OleDbConnection(strConnect)
        Try
            accessConnection.Open()
            Dim accessCommand As New OleDb.OleDbCommand(strSql, accessConnection)
            WODataReader = accessCommand.ExecuteReader()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

    End Function
    ''' <summary>
    ''' Removes every Attachments row whose ParentID equals ParentUid. It returns True as soon as
    ''' oleDeleteRecs succeeds, even if no row matched.
    ''' </summary>
    Public Function DelALL_Attachments(ByVal ParentUid As Integer) As Boolean
        Dim delOK As Boolean = oleDeleteRecs(SafeConnect, "Attachments", "ParentID", ParentUid)
        DelALL_Attachments = delOK
        ' Only a False from oleDeleteRecs, which it returns after catching an error, leads into
        ' the fallback below.
        If delOK Then Exit Function

        Dim ada As OleDb.OleDbDataAdapter
        Dim Ds As DataTable
        Dim cmd As OleDb.OleDbCommand
        Dim dr As DataRow
        Dim Sql As String
        Dim delSql As String
        Dim ConnStr As String
        ConnStr = SafeConnect()
        ' This SELECT only tells whether any row matches. When none does, the function exits
        ' before deleting.
        Sql = "SELECT ParentID FROM Attachments WHERE ParentID = " & ParentUid.ToString
        delSql = "DELETE FROM Attachments WHERE ParentID = @ParentID_del"
        ada = New OleDb.OleDbDataAdapter(Sql, ConnStr)
        Ds = New DataTable("Attachments")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        cmd = New OleDb.OleDbCommand(delSql, conn)
        ' OleDb binds parameters by position, so this single value fills @ParentID_del whatever
        ' name it is given.
        cmd.Parameters.AddWithValue("ParentID_del", ParentUid)
        ' With no matching rows, the result stays False as set from delOK above.
        If Ds.Rows.Count < 1 Then
            conn.Close()
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            ' One statement deletes all matching rows, not only dr.
            cmd.ExecuteNonQuery()
            ' Rows filled by the adapter are already Unchanged, so after this the Update below
            ' finds no pending changes and sends no commands. Its errors are still reported
            ' separately.
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Attachments Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Attachments Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        ' Reached after the delete succeeded, even if Update reported an error.
        DelALL_Attachments = True
    End Function
    ''' <summary>
    ''' Follows the same two-stage pattern as DelALL_Attachments, on Witness rows keyed by
    ''' IncidentID.
    ''' </summary>
    Private Function DelALL_Witness(ByVal ParentUid As Integer) As Boolean
        Dim delOK As Boolean = oleDeleteRecs(SafeConnect, "Witness", "IncidentID", ParentUid)
        DelALL_Witness = delOK
        If delOK Then Exit Function

        Dim ada As OleDb.OleDbDataAdapter
        Dim Ds As DataTable
        Dim cmd As OleDb.OleDbCommand
        Dim dr As DataRow
        Dim Sql As String
        Dim delSql As String
        Dim ConnStr As String
        ConnStr = SafeConnect()
        Sql = "SELECT IncidentID FROM Witness WHERE IncidentID = '" & ParentUid.ToString & "'"
        delSql = "DELETE FROM Witness WHERE IncidentID = @ParentID_del"
        ada = New OleDb.OleDbDataAdapter(Sql, ConnStr)
        Ds = New DataTable("Witness")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        cmd = New OleDb.OleDbCommand(delSql, conn)
        cmd.Parameters.AddWithValue("ParentID_del", ParentUid)
        If Ds.Rows.Count < 1 Then
            conn.Close()
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Witness Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Attachments Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        DelALL_Witness = True
    End Function
    ''' <summary>
    ''' Follows the same two-stage pattern on Associate rows keyed by IncidentID.
    ''' </summary>
    Private Function DelALL_Associate(ByVal ParentUid As Integer) As Boolean
        Dim delOK As Boolean = oleDeleteRecs(SafeConnect, "Associate", "IncidentID", ParentUid)
        DelALL_Associate = delOK
        If delOK Then Exit Function

        Dim ada As OleDb.OleDbDataAdapter
        Dim Ds As DataTable
        Dim cmd As OleDb.OleDbCommand
        Dim dr As DataRow
        Dim Sql As String
        Dim delSql As String
        Dim ConnStr As String
        ConnStr = SafeConnect()
        Sql = "SELECT IncidentID FROM Associate WHERE IncidentID = " & ParentUid.ToString
        delSql = "DELETE FROM Associate WHERE IncidentID = @ParentID_del"
        ada = New OleDb.OleDbDataAdapter(Sql, ConnStr)
        Ds = New DataTable("Associate")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        cmd = New OleDb.OleDbCommand(delSql, conn)
        cmd.Parameters.AddWithValue("ParentID_del", ParentUid)
        If Ds.Rows.Count < 1 Then
            conn.Close()
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Associate Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Associate Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        DelALL_Associate = True
    End Function
    ''' <summary>
    ''' Clears the Associate, Attachments and Witness rows tied to one incident, in that order. The
    ''' Boolean results are discarded, so a failure in one table does not stop the next and the
    ''' caller is not told. No statement here targets the incident row itself.
    ''' </summary>
    Public Sub DeleteIncidentRecord(ByVal IncidentUid As Integer)
        DelALL_Associate(IncidentUid)
        DelALL_Attachments(IncidentUid)
        DelALL_Witness(IncidentUid)
    End Sub
    ''' <summary>
    ''' Follows the same two-stage pattern on CompCosts rows keyed by ClaimID.
    ''' </summary>
    Public Function DelALL_CompCosts(ByVal ParentUid As Integer) As Boolean
        Dim delOK As Boolean = oleDeleteRecs(SafeConnect, "CompCosts", "ClaimID", ParentUid)
        DelALL_CompCosts = delOK
        If delOK Then Exit Function

        Dim ada As OleDb.OleDbDataAdapter
        Dim Ds As DataTable
        Dim cmd As OleDb.OleDbCommand
        Dim dr As DataRow
        Dim Sql As String
        Dim delSql As String
        Dim ConnStr As String
        ConnStr = SafeConnect()
        Sql = "SELECT ClaimID FROM CompCosts WHERE ClaimID = " & ParentUid.ToString
        delSql = "DELETE FROM CompCosts WHERE ClaimID = @ParentID_del"
        ada = New OleDb.OleDbDataAdapter(Sql, ConnStr)
        Ds = New DataTable("CompCosts")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        cmd = New OleDb.OleDbCommand(delSql, conn)
        cmd.Parameters.AddWithValue("ParentID_del", ParentUid)
        If Ds.Rows.Count < 1 Then
            conn.Close()
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Comp Costs Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Comp Costs Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        DelALL_CompCosts = True
    End Function

    ''' <summary>
    ''' Follows the same two-stage pattern on InspectItems rows keyed by GroupID.
    ''' DelALL_InspectGroups calls it once per group.
    ''' </summary>
    Public Function DelALL_InspectItems(ByVal ParentUid As Integer) As Boolean
        Dim delOK As Boolean = oleDeleteRecs(SafeConnect, "InspectItems", "GroupID", ParentUid)
        DelALL_InspectItems = delOK
        If delOK Then Exit Function

        Dim ada As OleDb.OleDbDataAdapter
        Dim Ds As DataTable
        Dim cmd As OleDb.OleDbCommand
        Dim dr As DataRow
        Dim Sql As String
        Dim delSql As String
        Dim ConnStr As String
        ConnStr = SafeConnect()
        Sql = "SELECT GroupID FROM InspectItems WHERE GroupID = " & ParentUid.ToString
        delSql = "DELETE FROM InspectItems WHERE GroupID = @ParentID_del"
        ada = New OleDb.OleDbDataAdapter(Sql, ConnStr)
        Ds = New DataTable("InspectItems")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        cmd = New OleDb.OleDbCommand(delSql, conn)
        cmd.Parameters.AddWithValue("ParentID_del", ParentUid)
        If Ds.Rows.Count < 1 Then
            conn.Close()
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inspection Items Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inspection Items Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        DelALL_InspectItems = True
    End Function
    ''' <summary>
    ''' Deletes a checklist's groups after their items. The result comes from the group delete only,
    ''' and the item-delete results are never checked.
    ''' </summary>
    Public Function DelALL_InspectGroups(ByVal ParentUid As Integer) As Boolean
        ' ParentUid is the checklist (ListID): the items of its groups go first, then the groups.
        Dim gRdr As OleDb.OleDbDataReader = SafeDataReader("SELECT GroupID FROM InspectGroups WHERE ListID = " & ParentUid.ToString)
        ' SafeDataReader returns Nothing on failure. The item pass is then skipped, but the group
        ' delete below still runs.
        If gRdr IsNot Nothing Then
            While gRdr.Read()
                ' Each group ID read triggers its own item delete. For example, groups 7 and 9
                ' under the list lead to two DelALL_InspectItems calls, one with 7 and one with 9.
                DelALL_InspectItems(CInt(gRdr("GroupID")))
            End While
            ' Closing the reader is needed before more work on the same data, but it leaves
            ' SafeDataReader's connection open.
            gRdr.Close()
        End If
        ' Once the groups are removed here, the fallback below is skipped, so its extra item
        ' handling only applies after a failed group delete.
        Dim delOK As Boolean = oleDeleteRecs(SafeConnect, "InspectGroups", "ListID", ParentUid)
        DelALL_InspectGroups = delOK
        If delOK Then Exit Function

        Dim ada As OleDb.OleDbDataAdapter
        Dim Ds As DataTable
        Dim cmd As OleDb.OleDbCommand
        Dim dr As DataRow
        Dim Sql As String
        Dim delSql As String
        Dim ConnStr As String
        Dim iRdr As OleDb.OleDbDataReader
        ConnStr = SafeConnect()
        '///// search inspection groups
        Sql = "SELECT GroupID FROM InspectGroups WHERE ListID = " & ParentUid.ToString
        iRdr = SafeDataReader(Sql)
        ' In the fallback, a list with no remaining groups counts as success.
        If Not iRdr.HasRows Then
            DelALL_InspectGroups = True
            Exit Function
        End If
        iRdr.Read()
        ' Only the first group's items are deleted here. The loop at the top already covered every
        ' group the earlier read returned.
        DelALL_InspectItems(iRdr("GroupID"))
        iRdr.Close()
        '/// delete groups
        delSql = "DELETE FROM InspectGroups WHERE ListID = @ParentID_del"
        ' Reuses the group SELECT in Sql to learn whether any group rows remain before deleting
        ' them.
        ada = New OleDb.OleDbDataAdapter(Sql, ConnStr)
        Ds = New DataTable("InspectGroups")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        cmd = New OleDb.OleDbCommand(delSql, conn)
        cmd.Parameters.AddWithValue("ParentID_del", ParentUid)
        If Ds.Rows.Count < 1 Then
            conn.Close()
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inspection Groups Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inspection Groups Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        DelALL_InspectGroups = True
    End Function

    ''' <summary>
    ''' Deletes completed SafetyTasks rows whose CompletionDate is before delEnding. It returns True
    ''' when nothing matched or the delete ran, and False if the delete statement failed.
    ''' </summary>
    Public Function PurgeTasks(ByVal delEnding As Date) As Boolean
        PurgeTasks = False
        Dim ConnStr As String = SafeConnect()

        ' The date is written as MM/dd/yyyy between # delimiters, the form the SQL date literal
        ' expects. Invariant culture keeps the slashes whatever the local settings, so month 3,
        ' day 5 gives 03/05 and then the four-digit year. The comparison is strict, so rows dated
        ' on delEnding itself are kept.
        Dim sSql As String = "SELECT * FROM SafetyTasks WHERE Completed = True and CompletionDate < #" & delEnding.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Dim delStr As String = "DELETE FROM SafetyTasks WHERE Completed = True and CompletionDate < #" & delEnding.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        '/// prepare to write to databases
        Dim ada As New OleDb.OleDbDataAdapter(sSql, ConnStr)
        Dim Ds As New DataTable("SafetyTasks")
        ada.Fill(Ds)
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        Dim cmd As New OleDb.OleDbCommand(delStr, conn)
        Dim dr As DataRow
        ' The count check avoids running a delete when nothing qualifies, and still reports
        ' success.
        If Ds.Rows.Count < 1 Then
            MessageBox.Show("There were no records found to delete.", "Purge Records", MessageBoxButtons.OK, MessageBoxIcon.Information)
            conn.Close()
            PurgeTasks = True
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            ' Marks the filled row Unchanged so the Update below has nothing to send.
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Purge Tasks Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Purge Tasks Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        PurgeTasks = True
    End Function

    ''' <summary>
    ''' Deletes old inspections dated before delEnding, following the same fill, count-check and
    ''' delete sequence as PurgeTasks.
    ''' </summary>
    Public Function PurgeInspections(ByVal delEnding As Date) As Boolean
        PurgeInspections = False
        Dim ConnStr As String = SafeConnect()

        Dim sSql As String = "SELECT * FROM Inspections WHERE (Status = 2 OR Status = 3) AND DateInspected < #" & delEnding.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        Dim delStr As String = "DELETE FROM Inspections WHERE (Status = 2 OR Status = 3) AND DateInspected < #" & delEnding.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"

        ' This assignment replaces the statement above. The delete actually run covers every
        ' Status of 2 or more, while the count check uses the sSql rows with Status 2 or 3. So the
        ' no-records message can appear, and the delete be skipped, even when rows of a higher
        ' status would match.
        delStr = "DELETE FROM Inspections WHERE Status >= 2  AND DateInspected < #" & delEnding.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
        '/// prepare to write to databases
        Dim ada As New OleDb.OleDbDataAdapter(sSql, ConnStr)
        Dim Ds As New DataTable("Inspections")
        ' A failure while filling returns False before any connection is opened for the delete.
        ' The message shows the connection string and the query.
        Try
            ada.Fill(Ds)
        Catch ex As Exception
            Dim errMsg As String
            errMsg = ex.Message & vbCrLf & vbCrLf & ConnStr & vbCrLf & vbCrLf & sSql
            MessageBox.Show(errMsg, "Purge Inspections Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        Dim conn As New OleDb.OleDbConnection(ConnStr)
        conn.Open()
        Dim cmd As New OleDb.OleDbCommand(delStr, conn)
        Dim dr As DataRow
        If Ds.Rows.Count < 1 Then
            MessageBox.Show("There were no records found to delete.", "Purge Records", MessageBoxButtons.OK, MessageBoxIcon.Information)
            conn.Close()
            PurgeInspections = True
            Exit Function
        End If

        dr = Ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Purge Inspections Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Function
        End Try
        Try
            ada.Update(Ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Purge Inspections Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        PurgeInspections = True
        PurgeInspections = True
    End Function

    ''' <summary>
    ''' Runs DELETE FROM tblName WHERE fldName = delValue on strConn and returns a boxed Boolean.
    ''' Callers pass integers, which become the string delValue. The value is inserted unquoted, so
    ''' it compares as a number.
    ''' </summary>
    Public Function oleDeleteRecs(ByVal strConn As String, _
                             ByVal tblName As String, _
                             ByVal fldName As String, _
                             ByVal delValue As String) As Object
        oleDeleteRecs = False
        Dim ada As New OleDb.OleDbDataAdapter
        ' For example, tblName Witness, fldName IncidentID and delValue 42 give DELETE FROM
        ' Witness WHERE IncidentID = 42.
        Dim delBenQry As String = "DELETE FROM " & tblName & " WHERE " & fldName & " = " & delValue
        Dim delConnect As New OleDb.OleDbConnection(strConn)
        Try
            delConnect.Open()
            ada.DeleteCommand = delConnect.CreateCommand()
            ada.DeleteCommand.CommandText = delBenQry
            ada.DeleteCommand.ExecuteNonQuery()
            ' True means the statement executed, not that any row matched. Zero affected rows
            ' still gives True.
            oleDeleteRecs = True
            ' Command() returns the program's command-line arguments. Only the DevTester argument
            ' shows this confirmation.
            If Command() = "DevTester" Then MsgBox(tblName & " Row(s) Deleted !! ", vbOKOnly, "Development Message")
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
        ' Runs on both paths. Closing a connection whose Open failed does nothing.
        delConnect.Close()
    End Function
    ''' <summary>
    ''' Limits the attachment delete to one module's rows. A ModNo of -1 is replaced by the current
    ''' modSafety.ModuleID.
    ''' </summary>
    Private Function DelALL_Attachments(ByVal ParentUid As Integer, _
                                Optional ByVal ModNo As Integer = -1) As Boolean
        If ModNo = -1 Then ModNo = modSafety.ModuleID
        DelALL_Attachments = False
        Dim ada As New OleDb.OleDbDataAdapter
        ' For example, ModNo 4 and ParentUid 12 give DELETE FROM Attachments WHERE ModuleNo = 4
        ' AND ParentID = 12.
        Dim delBenQry As String = "DELETE FROM Attachments WHERE ModuleNo = " & ModNo & " AND ParentID = " & ParentUid
        Dim delConnect As New OleDb.OleDbConnection(SafeConnect())
        Try
            delConnect.Open()
            ada.DeleteCommand = delConnect.CreateCommand()
            ada.DeleteCommand.CommandText = delBenQry
            ada.DeleteCommand.ExecuteNonQuery()
            DelALL_Attachments = True
            If Command() = "DevTester" Then MsgBox("Rec_Links Row(s) Deleted !! ", vbOKOnly, "Development Message")
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
        delConnect.Close()
        ' This assignment after the Try makes the result True on every path, including after a
        ' caught error.
        DelALL_Attachments = True
    End Function
    ''' <summary>
    ''' Sets the next autonumber value of fldName in tblName to one above the largest value present.
    ''' An empty table gets a seed of 2.
    ''' </summary>
    Public Sub AutoNoReset(ByVal strConn As String, _
                          ByVal tblName As String, _
                          ByVal fldName As String)
        Dim maxFld As Integer
        Dim strSqlMax As String
        Dim strSqlNo As String
        Dim connection As OleDb.OleDbConnection
        Dim dbComm As OleDb.OleDbCommand
        Dim dbRdr As OleDb.OleDbDataReader
        '// Strings initialized

        strSqlNo = "SELECT " & fldName & " FROM " & tblName & " ORDER BY " & fldName & " DESC"
        connection = New OleDb.OleDbConnection(strConn)
        Try
            connection.Open()
        Catch ex As Exception
            ' Rethrows, so a failed Open reaches the caller instead of a message box.
            Throw ex
        End Try

        dbComm = New OleDb.OleDbCommand(strSqlNo, connection)
        dbRdr = dbComm.ExecuteReader
        maxFld = 1
        ' The DESC ordering puts the largest value in the first row, so reading one row is enough.
        If dbRdr.HasRows Then
            dbRdr.Read()
            maxFld = dbRdr(fldName)
        End If
        dbRdr.Close()
        ' For example, a largest value of 57 gives COUNTER(58), and an empty table keeps the
        ' default 1 and gives COUNTER(2).
        maxFld = maxFld + 1


        ' ALTER COLUMN with COUNTER(n) is Access SQL that reseeds the autonumber, so the next
        ' inserted row receives n.
        strSqlMax = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " COUNTER(" & maxFld & ");"


        ' The Using block disposes the connection opened above once the ALTER has run.
        Using con As OleDb.OleDbConnection = connection
            Using com As New OleDb.OleDbCommand
                com.Connection = connection
                com.CommandText = strSqlMax
                Try
                    com.ExecuteNonQuery()
                Catch ex As Exception
                    ' ALTER errors are swallowed and shown only in DevTester mode. The Sub then
                    ' returns normally with the seed unchanged.
                    If Command() = "DevTester" Then MessageBox.Show(ex.Message & vbCrLf & strSqlMax, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Try
                End Try
            End Using
            connection.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Saves the pending changes of table tblName in ds through da and returns True on success. On
    ''' failure it returns False, or, in DevTester mode, lets the user retry.
    ''' </summary>
    Public Function SQLSave(ByVal ds As DataSet, _
                            ByVal da As OleDb.OleDbDataAdapter, ByVal tblName As String) As Boolean
        On Error GoTo errSave
        SQLSave = False
        Dim resp As Short
        Dim UserMsg As String
        Dim TmpMsg As String
        ' The builder derives its statements from da's SelectCommand, so da must have one. Its
        ' update and delete statements also need key information in the selected table.
        Dim ocSave As New OleDb.OleDbCommandBuilder(da)
        '//// mdSave
        da.UpdateCommand = ocSave.GetUpdateCommand()
        da.InsertCommand = ocSave.GetInsertCommand()
        da.DeleteCommand = ocSave.GetDeleteCommand()
        '/// Save Data
        da.Update(ds, tblName)
        ' AcceptChanges runs on the whole DataSet, so pending edits in other tables are also
        ' marked saved without being written.
        ds.AcceptChanges()  '// DB Save Successful
        SQLSave = True
        Exit Function

errSave:
        SQLSave = False
        If Command() = "DevTester" Then
            TmpMsg = Err.Description & vbCrLf & vbCrLf & tblName & vbCrLf & vbCrLf
            TmpMsg = TmpMsg & "Click IGNORE to cancel the save operation and continue." & vbCrLf
            TmpMsg = TmpMsg & "Click ABORT to end the program or module" & vbCrLf
            TmpMsg = TmpMsg & "Click RETRY to retry the save operation."
            ' MessageBox.Show returns a DialogResult whose Abort and Ignore values equal vbAbort
            ' and vbIgnore, so the Short comparisons below match them.
            resp = MessageBox.Show(TmpMsg, "SQLSave Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If resp = vbIgnore Then
                Exit Function
            ElseIf resp = vbAbort Then
                End
            Else
                ' Resume re-runs the statement that raised the error, so a lasting failure brings
                ' this dialog back on each attempt.
                Resume
            End If
        Else
            ' Outside DevTester mode, a failed save returns False with no message.
            Exit Function
        End If
    End Function

End Module
