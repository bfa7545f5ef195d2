' Gathers the program's OleDb data access for two databases whose connection strings come from
' application settings: a main database and a work order database. Readers are opened on a fresh
' connection with CloseConnection behaviour, so closing a returned reader is what closes its
' connection. Single-row removals first try the generic oleDeleteRecs and, if it does not report
' success, fall back to filling the row and deleting it with a parameterised command.
' DeleteAssetRecord cascades through the private DelALL_ helpers for one parent, while
' PostMainChanges and ACCSave write a DataSet's pending changes back through command-builder
' generated SQL. Caught failures are shown in message boxes rather than raised; MainDataReader
' instead rethrows a failed ExecuteReader.
Imports System.Data.OleDb
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports C1.C1Report
Module AssetsData

#Region "Define Connection"

    ''' <summary>
    ''' Source of the main database connection string; the helpers that call it build a new
    ''' OleDbConnection each time rather than sharing an open one.
    ''' </summary>
    Function MainConnect() As String
        Return My.Settings.MCMainConnectionString
    End Function

#End Region

#Region "Main Database Processes"
    ''' <summary>
    ''' Opens a new connection for each call and hands back a live reader. A failure to open is
    ''' shown and yields Nothing, so callers must test for Nothing before reading; a failure while
    ''' executing the statement is rethrown once the connection is closed.
    ''' </summary>
    Function MainDataReader(ByVal strSql As String) As OleDbDataReader

        Dim errMsg As String = "Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql
        Dim dReader As OleDbDataReader = Nothing
        If Trim(strSql) = "" Then
            MessageBox.Show(errMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim strConn As String = MainConnect()

        ''''''' open a connection using the stored connection string
        Dim oleMainConnect As OleDbConnection
        oleMainConnect = New OleDbConnection(strConn)

        Try
            oleMainConnect.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try

        ''''''''Create and initialize a SQL Command
        Dim sqlcomm As OleDbCommand
        sqlcomm = New OleDbCommand(strSql, oleMainConnect)

        ''''''''''''Create an OleDb DataReader
        Dim Reader As OleDbDataReader

        ' A bad statement reaches the caller as an exception.
        ' The connection stays open while the reader is in use.
        Try
            ' With CloseConnection, closing the returned reader also closes oleMainConnect, which
            ' nothing else here keeps a reference to.
            Reader = sqlcomm.ExecuteReader(CommandBehavior.CloseConnection)
        Catch
            ' Reached only when no reader was created, so the connection has no other owner and
            ' must be closed here before the exception moves on to the caller.
            oleMainConnect.Close()
            Throw
        End Try
        dReader = Reader

        Return dReader

    End Function

    ''' <summary>
    ''' Wraps MainDataReader for report data, turning both an exception and an empty result into
    ''' Nothing after telling the user. A non-Nothing return therefore means at least one row is
    ''' available.
    ''' </summary>
    Function rptMainDataReader(ByVal rptSql As String, Optional ByVal HideFeedback As Boolean = False) As OleDbDataReader

        Dim errMsg As String = "Bad Report SQL statement. Could not create report." & vbCrLf & vbCrLf & rptSql
        Dim dReader As OleDbDataReader = Nothing
        If Trim(rptSql) = "" Then
            MessageBox.Show(errMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim repReader As OleDbDataReader

        Try
            repReader = MainDataReader(rptSql)

            ' An empty reader is closed here, which through CloseConnection also releases its
            ' connection, before Nothing is returned.
            If repReader.HasRows = False Then
                MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)

                repReader.Close()
                Return Nothing
            End If

        Catch ex As Exception
            ' Also reached when MainDataReader returned Nothing after a failed open, because
            ' HasRows on Nothing raises; the statement is appended so the user can see what was
            ' run.
            MsgBox(ex.Message & vbCrLf & vbCrLf & rptSql)
            Return Nothing
        End Try

        dReader = repReader
        Return dReader

    End Function

    ''' <summary>
    ''' Removes an asset's dependent rows in turn: attachments and special rows for module number
    ''' 4000, then links, then history.
    ''' </summary>
    Sub DeleteAssetRecord(ByVal RecordID As Integer)

        Dim rslt As Boolean
        rslt = DelALL_Attachments(RecordID, 4000)
        rslt = DelALL_Special(RecordID, 4000)
        rslt = DelALL_Links(RecordID)
        rslt = DelALL_History(RecordID)

    End Sub


    ''' <summary>
    ''' Returns True straight away when oleDeleteRecs reports success; the code below then re-reads
    ''' the row and deletes it with a parameterised command on a separate connection.
    ''' </summary>
    Function DeleteAttachment(ByVal AttachID As Integer) As Boolean

        Dim rslt As Boolean = oleDeleteRecs(connMain, "Attachments", "AttachCnt", AttachID)
        If rslt = True Then Return True

        Dim dRows As DataRow
        Dim strconnection As String = MainConnect()
        Dim strsql As String = "SELECT AttachCnt FROM Attachments WHERE AttachCnt = " & AttachID.ToString
        Dim stRdel As String = "DELETE Attachments WHERE AttachCnt = @AttachID_del"
        Dim daStudents As New OleDbDataAdapter(strsql, strconnection)

        Dim ds As New DataTable("Attachments")

        daStudents.Fill(ds)

        Dim thisConnection As New OleDbConnection(strconnection)
        thisConnection.Open()

        Dim cmd As New OleDbCommand(stRdel, thisConnection)
        cmd.Parameters.AddWithValue("AttachID_del", AttachID)

        Try
            ' If no row matches, Rows(0) raises inside the Try, so the error is shown and False is
            ' returned without the delete being run.
            dRows = ds.Rows(0)
            cmd.ExecuteNonQuery()
            ' AcceptChanges marks the local row Unchanged, so the daStudents.Update that follows
            ' has nothing to send and does not repeat the delete.
            dRows.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            thisConnection.Close()
            Return False
        End Try

        Try
            daStudents.Update(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Attachment Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            thisConnection.Close()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Deletes every attachment row for one parent in one module; a ModNo of -1 means the value in
    ''' ModuleID is used.
    ''' </summary>
    Private Function DelALL_Attachments(ByVal ParentUid As Integer, Optional ByVal ModNo As Integer = -1) As Boolean
        If ModNo = -1 Then ModNo = ModuleID
        Dim Row As Boolean = False

        Dim dataAdapt As New OleDbDataAdapter
        ' Both values are Integers and turn into plain numerals, so ModNo 4000 with ParentUid 17
        ' gives DELETE FROM Attachments WHERE ModuleNo = 4000 AND ParentID = 17.
        Dim insertCommand As String = "DELETE FROM Attachments WHERE ModuleNo = " & ModNo & " AND ParentID = " & ParentUid

        Dim Conn As OleDbConnection = New OleDbConnection(MainConnect())

        Try
            Conn.Open()
            ' The adapter only holds the command here; ExecuteNonQuery runs it directly on the
            ' open connection, and no DataSet is involved.
            dataAdapt.DeleteCommand = Conn.CreateCommand()
            dataAdapt.DeleteCommand.CommandText = insertCommand
            dataAdapt.DeleteCommand.ExecuteNonQuery()
            Row = True
            ' Command() returns the program's command-line arguments, so this message appears only
            ' when the program was started with exactly that argument string.
            If Command() = "WelriTia" Then MsgBox("Rec_Links Row(s) Deleted !! ", , "Development Message")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Conn.Close()
        Row = True
        Return Row

    End Function


    ''' <summary>
    ''' Writes one table's pending inserts, updates and deletes from ds back to the main database;
    ''' TableName must name both the database table and the DataTable in ds. The SELECT * lets
    ''' OleDbCommandBuilder read the table's schema and key, and without a primary key or unique
    ''' column the Get calls raise and False is returned.
    ''' </summary>
    Function PostMainChanges(ByVal TableName As String, ByVal ds As DataSet) As Boolean
        Dim PostOK As Boolean = False
        Dim strConnection As String = MainConnect()
        Dim strSql As String = "SELECT * FROM " & Trim(TableName)

        Try
            ''''''''''connect to the database and insert row

            ''''''''''''''Create a data adapter
            Dim adp As New OleDbDataAdapter(strSql, strConnection)

            ''''''''''''tell db engine how to munipulate data
            Dim cmdBulder As New OleDbCommandBuilder(adp)

            ''''''''''''''''Automatically generate SQL
            adp.InsertCommand = cmdBulder.GetInsertCommand
            adp.DeleteCommand = cmdBulder.GetDeleteCommand
            adp.UpdateCommand = cmdBulder.GetUpdateCommand

            adp.Update(ds, TableName)
            ' Called only once Update has succeeded, so after a failure the DataSet keeps its row
            ' states and the same changes can be posted again.
            ds.AcceptChanges()
            PostOK = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Post Main Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PostOK = False
        End Try

        Return PostOK
    End Function

    ''' <summary>
    ''' Removes one Assemblies row by AssemblyID with the same fill, check and delete sequence as
    ''' the DeleteAttachment fallback, but without trying oleDeleteRecs first. A missing row makes
    ''' Rows(0) raise, and False is returned.
    ''' </summary>
    Function RemoveAssembly(ByVal SubID As Integer) As Boolean

        Dim rtn As Boolean = False
        ''''''''''''''''''''''''''''''''''''''''''''
        ''Now remove the record 
        ':::::::::::::::::::::::::::::::::::::::::::
        Dim dRow As DataRow
        Dim strconnection As String = MainConnect()
        Dim strsql As String = "SELECT AssemblyID FROM Assemblies WHERE AssemblyID = " & SubID.ToString
        Dim stRdel As String = "DELETE Assemblies WHERE AssemblyID = @SubID_del"
        Dim daStudents As New OleDbDataAdapter(strsql, strconnection)

        Dim ds As New DataTable("Assemblies")

        daStudents.Fill(ds)

        Dim thisConnection As New OleDbConnection(strconnection)
        thisConnection.Open()

        Dim cmd As New OleDbCommand(stRdel, thisConnection)
        cmd.Parameters.AddWithValue("SubID_del", SubID)

        Try
            dRow = ds.Rows(0)
            cmd.ExecuteNonQuery()
            dRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Assembly Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            thisConnection.Close()
            Return False
        End Try

        Try
            daStudents.Update(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Assembly Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            thisConnection.Close()
        End Try

        rtn = True
        Return rtn


    End Function
    ''' <summary>
    ''' Removes the Assemblies rows belonging to one asset, keyed on AssetID. Unlike RemoveAssembly
    ''' it checks the row count first and returns False when the asset has none; the one
    ''' parameterised DELETE then removes every matching row.
    ''' </summary>
    Private Function DelALL_Assemblies(ByVal ParentID As Integer) As Boolean

        Dim rtn As Boolean = False

        ''''''''''''''''''''''''''''''''''''''''''''
        ''Now remove the record 
        ':::::::::::::::::::::::::::::::::::::::::::
        Dim dRow As DataRow
        Dim strconnection As String = MainConnect()
        Dim strsql As String = "SELECT AssetID FROM Assemblies WHERE AssetID = " & ParentID.ToString
        Dim stRdel As String = "DELETE Assemblies WHERE AssetID = @ParentID_del"
        Dim daStudents As New OleDbDataAdapter(strsql, strconnection)
        Dim ds As New DataTable("Assemblies")
        daStudents.Fill(ds)

        Dim thisConnection As New OleDbConnection(strconnection)
        thisConnection.Open()

        Dim cmd As New OleDbCommand(stRdel, thisConnection)
        cmd.Parameters.AddWithValue("ParentID_del", ParentID)

        ' The connection opened above has to be closed on this early return, because no Finally
        ' covers it.
        If ds.Rows.Count < 1 Then 'no rows
            thisConnection.Close()
            Return rtn
        End If

        dRow = ds.Rows(0)

        Try
            cmd.ExecuteNonQuery()
            dRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Assemblies Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            thisConnection.Close()
            Return False
        End Try

        Try
            daStudents.Update(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Assemblies Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            thisConnection.Close()
        End Try

        rtn = True
        Return rtn
    End Function

    ''' <summary>
    ''' Removes one Rec_Links row by LinkID: oleDeleteRecs first, then the parameterised fallback,
    ''' which returns False when the row cannot be found.
    ''' </summary>
    Function RemoveLink(ByVal RecID As Integer) As Boolean

        Dim rslt As Boolean = oleDeleteRecs(connMain, "Rec_Links", "LinkID", RecID)
        If rslt = True Then Return True

        Dim dRow As DataRow
        Dim strconnection As String = MainConnect()
        Dim strsql As String = "SELECT LinkID FROM Rec_Links WHERE LinkID = " & RecID.ToString()
        Dim stRdel As String = "DELETE Rec_Links WHERE LinkID = @RecID_del"
        Dim daply As New OleDbDataAdapter(strsql, strconnection)

        Dim ds As New DataTable("Rec_Links")

        daply.Fill(ds)

        Dim thisConnection As New OleDbConnection(strconnection)
        thisConnection.Open()

        Dim cmd As New OleDbCommand(stRdel, thisConnection)
        cmd.Parameters.AddWithValue("RecID_del", RecID)

        Try
            dRow = ds.Rows(0)
            cmd.ExecuteNonQuery()
            dRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Link Error (Accept)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            thisConnection.Close()
            Return False
        End Try

        Try
            daply.Update(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Link Error (Submit)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            thisConnection.Close()
        End Try

        Return True


    End Function

    ''' <summary>
    ''' Same pattern as DelALL_Attachments, applied to the Special table: one DELETE covering all
    ''' rows with the given module number and parent.
    ''' </summary>
    Private Function DelALL_Special(ByVal ParentUid As Integer, Optional ByVal ModNo As Integer = -1) As Boolean
        If ModNo = -1 Then ModNo = ModuleID
        Dim Row As Boolean = False

        Dim dataAdapt As New OleDbDataAdapter
        Dim insertCommand As String = "DELETE FROM Special WHERE ModuleNo = " & ModNo & " AND ParentID = " & ParentUid

        Dim Conn As OleDbConnection = New OleDbConnection(MainConnect())

        Try
            Conn.Open()
            dataAdapt.DeleteCommand = Conn.CreateCommand()
            dataAdapt.DeleteCommand.CommandText = insertCommand
            dataAdapt.DeleteCommand.ExecuteNonQuery()
            Row = True
            If Command() = "WelriTia" Then MsgBox("Special Row(s) Deleted !! ", , "Development Message")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Conn.Close()
        Row = True
        Return Row

    End Function

    ''' <summary>
    ''' Clears EquipLog history keyed on EquipCnt. It tries oleDeleteRecs through connMain and, if
    ''' that does not report success, runs the same DELETE again through MainConnect.
    ''' </summary>
    Private Function DelALL_History(ByVal ParentUid As Integer) As Boolean
        Dim ReturnVal As Boolean = False

        Dim rslt As Boolean = oleDeleteRecs(connMain, "EquipLog", "EquipCnt", ParentUid)
        If rslt = True Then Return True

        Dim dataAdapt As New OleDbDataAdapter
        Dim insertCommand As String = "DELETE FROM EquipLog WHERE EquipCnt = " & ParentUid

        Dim Conn As OleDbConnection = New OleDbConnection(MainConnect())

        Try
            Conn.Open()
            dataAdapt.DeleteCommand = Conn.CreateCommand()
            dataAdapt.DeleteCommand.CommandText = insertCommand
            dataAdapt.DeleteCommand.ExecuteNonQuery()
            ReturnVal = True
            If Command() = "WelriTia" Then MsgBox("History Row(s) Deleted !! ", , "Development Message")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Conn.Close()
        ReturnVal = True
        Return ReturnVal
    End Function

    ''' <summary>
    ''' Clears Rec_Links rows for a parent, fixed to module number 4000 rather than taking a ModNo
    ''' argument like the attachment and special helpers.
    ''' </summary>
    Private Function DelALL_Links(ByVal ParentID As Integer) As Boolean
        Dim rtn As Boolean = False
        Dim dataAdapt As New OleDbDataAdapter

        Dim insertCommand As String = "DELETE FROM Rec_Links WHERE ModuleNo = " & 4000 & " AND ParentID = " & ParentID

        Dim Conn As OleDbConnection = New OleDbConnection(MainConnect())

        Try
            Conn.Open()
            dataAdapt.DeleteCommand = Conn.CreateCommand()
            dataAdapt.DeleteCommand.CommandText = insertCommand
            dataAdapt.DeleteCommand.ExecuteNonQuery()
            rtn = True
            If Command() = "WelriTia" Then MsgBox("Rec_Links Row(s) Deleted !! ", , "Development Message")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Conn.Close()
        rtn = True
        Return rtn

    End Function

#End Region

#Region "Work Order Database Processes"

    ''' <summary>
    ''' Connection string for the work order database, read from settings; WODataReader itself reads
    ''' connWork instead of calling this.
    ''' </summary>
    Function WOConnect() As String
        Return My.Settings.MCWorkConnectionString
    End Function

    ''' <summary>
    ''' Work order counterpart of MainDataReader with different failure handling. Open and execute
    ''' errors are caught together, the connection is closed, and Nothing is returned after a
    ''' message showing the connection string and the statement. Nothing is rethrown, so callers
    ''' must check for Nothing.
    ''' </summary>
    Function WODataReader(ByVal strSql As String) As OleDbDataReader

        Dim errMsg As String = "Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql
        Dim dReader As OleDbDataReader = Nothing
        If Trim(strSql) = "" Then
            MessageBox.Show(errMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim strConn As String = connWork

        ''''''' open a connection using the stored connection string
        Dim oleWOConnect As OleDbConnection
        oleWOConnect = New OleDbConnection(strConn)

        Try
            oleWOConnect.Open()

            Dim sqlcomm As OleDbCommand
            sqlcomm = New OleDbCommand(strSql, oleWOConnect)
            ' With CloseConnection, the caller closes the connection by closing this reader.
            Dim Reader As OleDbDataReader = sqlcomm.ExecuteReader(CommandBehavior.CloseConnection)
            dReader = Reader

        Catch ex As Exception
            Dim msg As String = ex.Message & vbCrLf & _
            "Connection:" & vbCrLf & connWork & vbCrLf & vbCrLf & strSql
            oleWOConnect.Close()
            MessageBox.Show(msg, "WODataReader (OPEN Error)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return dReader


    End Function

#End Region

#Region "Generic Database Processes"

    ''' <summary>
    ''' Builds DELETE FROM tblName WHERE fldName = delValue by string concatenation, with delValue
    ''' unquoted, so it suits numeric keys; RecID 42 from RemoveLink gives DELETE FROM Rec_Links
    ''' WHERE LinkID = 42. It returns True whenever ExecuteNonQuery completes, even if no row
    ''' matched, so callers' fallbacks run only when this raised.
    ''' </summary>
    Function oleDeleteRecs(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String, ByVal delValue As String) As Object
        ' Assigning to the function name sets the return value that the final Return passes back.
        oleDeleteRecs = False

        Dim dataAdapt As New OleDbDataAdapter
        Dim insertCommand As String = "DELETE FROM " & tblName & " WHERE " & fldName & " = " & delValue

        Dim Conn As OleDbConnection = New OleDbConnection(strConn)

        Try
            Conn.Open()
            dataAdapt.DeleteCommand = Conn.CreateCommand()
            dataAdapt.DeleteCommand.CommandText = insertCommand
            dataAdapt.DeleteCommand.ExecuteNonQuery()
            oleDeleteRecs = True
            If Command() = "WelriTia" Then MsgBox(tblName & " Row(s) Deleted !! ", , "Development Message")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ' Closing outside the Try covers both paths; closing a connection that never opened does
        ' not raise.
        Conn.Close()
        Return oleDeleteRecs

    End Function

#End Region

#Region "D4ACC"

    ''' <summary>
    ''' Saves one table's pending changes to whichever database strConn names, and tblName must also
    ''' name a DataTable in ds. Uses On Error handling, so any failing statement jumps to SaveError.
    ''' </summary>
    Public Function ACCSave(ByVal ds As DataSet, ByVal tblName As String, ByVal strConn As String) As Boolean

        On Error GoTo SaveError
        Dim connection As String = strConn
        Dim AdptStr As String = "SELECT * FROM " & tblName
        Dim adapter As New OleDbDataAdapter(AdptStr, connection)

        'get default values for columns (if any)

        adapter.Fill(ds.Tables(tblName).Clone()) 'lets try having this in

        ACCSave = False

        Dim cb As New OleDbCommandBuilder(adapter)
        adapter.UpdateCommand = cb.GetUpdateCommand()
        adapter.InsertCommand = cb.GetInsertCommand()
        adapter.DeleteCommand = cb.GetDeleteCommand()

        ' Update sends each changed row through the generated command that matches its RowState,
        ' and AcceptChanges runs only if that succeeded.
        adapter.Update(ds, tblName)
        ds.AcceptChanges()
        ACCSave = True
        Return ACCSave

SaveError:
        ACCSave = False
        Dim msg As String = Err.Description & vbCrLf & vbCrLf & tblName & vbCrLf & vbCrLf
        MessageBox.Show(msg, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' After the first plain message, this box lets the user choose. Abort or Ignore leave the
        ' function returning False, while Retry resumes at the statement that failed, which can
        ' repeat until it succeeds or the user stops.
        Select Case MessageBox.Show(msg, "ACCSave Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            Case DialogResult.Ignore
                Exit Function
            Case DialogResult.Abort
                Exit Function
            Case Else
                Resume
        End Select

    End Function

#End Region

End Module
