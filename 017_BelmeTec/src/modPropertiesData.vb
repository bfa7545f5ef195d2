''' <summary>
''' Runs OleDb reads and deletes against the main connection string loaded by modProperties, so it
''' depends on GetMCSet having succeeded. DeleteProperty removes a property's dependent rows through
''' DelALL_Inventory and then DelALL_Special. DelALL_Inventory first tries oleDeleteRecs and falls
''' back to its own adapter-based delete. Most errors are shown in message boxes and reported as a
''' False or Nothing result rather than thrown.
''' </summary>
Module modPropertiesData

    ''' <summary>
    ''' Returns connMain, which stays empty until GetMCSet succeeds.
    ''' </summary>
    Public Function MainConnect() As String
        Return modProperties.connMain
    End Function

    Public Function WOConnect() As String
        Return modProperties.connWork
    End Function

    Public Function MainDataReader(ByVal strSql As String) As OleDb.OleDbDataReader

        Dim cnMain As OleDb.OleDbConnection
        Dim drMain As OleDb.OleDbDataReader
        Dim strMess As String = "Bad SQL statement. Could not retreive information." _
              & vbCrLf & vbCrLf & strSql
        MainDataReader = Nothing

        ' The warning does not exit, so the open and execute steps below still run.
        If Trim(strSql) = "" Then MessageBox.Show(strMess, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Dim strConn As String = modProperties.connMain

        cnMain = New OleDb.OleDbConnection(strConn)

        Try
            cnMain.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        Try
            Dim cmd As New OleDb.OleDbCommand(strSql, cnMain)
            ' CloseConnection ties the connection to the reader, so the caller must close the
            ' returned reader to release it; on any failure the result stays Nothing.
            drMain = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            MainDataReader = drMain

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnMain.Close()
        End Try

    End Function

    Public Function DelALL_Inventory(ByVal ParentUid As Integer) As Boolean

        Dim table As DataTable
        Dim rowP As DataRow
        Dim strCon As String
        Dim strSql As String
        Dim strDel As String
        Dim adp As OleDb.OleDbDataAdapter
        Dim cn As OleDb.OleDbConnection
        Dim cmdDel As OleDb.OleDbCommand

        ' The generic parameterized delete is tried first; the adapter path below runs only when
        ' it returned False.
        DelALL_Inventory = oleDeleteRecs(modProperties.connMain, "Prop_Inventory", "ParentUID", CStr(ParentUid))
        If DelALL_Inventory = True Then Exit Function

        strCon = MainConnect()
        strSql = "SELECT ParentUID FROM Prop_Inventory WHERE ParentUID = " & ParentUid.ToString
        strDel = "DELETE Prop_Inventory WHERE ParentUID = ?"

        adp = New OleDb.OleDbDataAdapter(strSql, strCon)
        table = New DataTable("Prop_Inventory")
        adp.Fill(table)

        ' Now the deletion
        cn = New OleDb.OleDbConnection(strCon)
        cn.Open()
        cmdDel = New OleDb.OleDbCommand(strDel, cn)
        cmdDel.Parameters.AddWithValue("ParentID_del", ParentUid)

        ' With no matching rows the method returns False without deleting.
        If table.Rows.Count < 1 Then
            cn.Close()
            Exit Function
        End If

        rowP = table.Rows(0)
        Try
            cmdDel.ExecuteNonQuery()
            rowP.AcceptChanges()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Inventory Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            Exit Function
        End Try

        ' A failure here is shown but the method still returns True, because the delete command
        ' already executed.
        Try
            adp.Update(table)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Attachments Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Deletes Special rows for ParentUid under ModNo, which defaults to ModuleID (7000). Returns
    ''' True once the statement runs, even if no rows matched, and False with a message on error.
    ''' </summary>
    Private Function DelALL_Special(ByVal ParentUid As Integer, Optional ByVal ModNo As Integer = -1) As Boolean

        If ModNo = -1 Then ModNo = modProperties.ModuleID
        DelALL_Special = False

        Dim adp As New OleDb.OleDbDataAdapter
        Dim sSql As String = "DELETE FROM Special WHERE ModuleNo = " & ModNo & " AND ParentID = " & ParentUid
        Dim cn As New OleDb.OleDbConnection(MainConnect())
        Try
            cn.Open()

            adp.DeleteCommand = cn.CreateCommand
            adp.DeleteCommand.CommandText = sSql
            adp.DeleteCommand.ExecuteNonQuery()
            DelALL_Special = True

            If Command() = "MSFenlemex" Then MsgBox("Special Row(s) Deleted !! ", vbOKOnly, "Development Message")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        cn.Close()

        Return DelALL_Special

    End Function

    ''' <summary>
    ''' Builds DELETE FROM tblName WHERE fldName = ? with delValue bound as a positional OleDb
    ''' parameter, so only the value is parameterized and tblName and fldName enter the text as
    ''' given. Returns True once the statement executes, whatever the row count; the result has no
    ''' declared type, so callers receive an Object.
    ''' </summary>
    Public Function oleDeleteRecs(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String, ByVal delValue As String)

        Dim strDeleteCommand As String
        Dim cnDelete As OleDb.OleDbConnection
        Dim adapter As OleDb.OleDbDataAdapter

        oleDeleteRecs = False
        adapter = New OleDb.OleDbDataAdapter

        strDeleteCommand = "DELETE FROM " & tblName & " WHERE " & fldName & " = ?"
        cnDelete = New OleDb.OleDbConnection(strConn)

        Try
            cnDelete.Open()
            adapter.DeleteCommand = cnDelete.CreateCommand
            adapter.DeleteCommand.CommandText = strDeleteCommand
            adapter.DeleteCommand.Parameters.AddWithValue("DelValue", delValue)
            adapter.DeleteCommand.ExecuteNonQuery()
            oleDeleteRecs = True

            If Command() = "MSFenlemex" Then MsgBox(tblName & " Row(s) Deleted !! ", vbOKOnly, "Development Message")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        cnDelete.Close()

    End Function

    Public Function DeleteProperty(ByVal RecID As Integer) As Boolean

        Dim bSuccess As Boolean = False

        bSuccess = DelALL_Inventory(RecID)
        ' DelALL_Special runs even when inventory deletion failed; the result is True only when
        ' both report success, so False and True give False.
        bSuccess = DelALL_Special(RecID) And bSuccess

        Return bSuccess

    End Function

End Module
