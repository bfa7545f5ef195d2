Imports System.Data.OleDb

''' <summary>
''' Data access of the Parts and Inventory module on the main database: the connection, readers for
''' screens and reports, posting a DataSet table, the movement log and the range deletes.
''' </summary>
Module PartsData

    ''' <summary>
    ''' Returns the lookups library's main connection string through My.Settings; every reader,
    ''' adapter and delete in this module connects with it.
    ''' </summary>
    Function MainConnect() As String
        Return My.Settings.MCMainConnectionString
    End Function

    ''' <summary>
    ''' Blank SQL only shows a warning; the command still runs. A failed open returns Nothing.
    ''' Errors from ExecuteReader reach the caller.
    ''' </summary>
    Function MainDataReader(ByVal strSql As String) As OleDbDataReader
        If Trim(strSql) = "" Then
            MessageBox.Show("Bad SQL statement. Could not retreive information." & vbCrLf & vbCrLf & strSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Dim oleMainConnect As New OleDbConnection(MainConnect())
        Try
            oleMainConnect.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
        Dim sqlcomm As New OleDbCommand(strSql, oleMainConnect)
        ' CloseConnection ties the connection to the reader, so each caller must close the
        ' returned reader to release it.
        Return sqlcomm.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' Returns Nothing for an empty result or any failure. HideFeedback silences only the
    ''' empty-result message. If MainDataReader returned Nothing, HasRows throws and the bad-SQL
    ''' message appears instead.
    ''' </summary>
    Function rptMainDataReader(ByVal rptSql As String, Optional ByVal HideFeedback As Boolean = False) As OleDbDataReader
        Dim repReader As OleDbDataReader = Nothing
        Try
            repReader = MainDataReader(rptSql)
            If repReader.HasRows = False Then
                If Not HideFeedback Then MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                repReader.Close()
                Return Nothing
            End If
        Catch ex As Exception
            MessageBox.Show("Bad Report SQL statement. Could not create report." & vbCrLf & vbCrLf & rptSql & vbCrLf & vbCrLf & ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
        Return repReader
    End Function

    Function PostMainChanges(ByVal TableName As String, ByVal ds As DataSet) As Boolean
        PostMainChanges = False
        Try
            ' TableName is both the SELECT source and the DataSet table to post, so both must
            ' match. The command builder generates the update and delete commands from this
            ' SELECT.
            Dim da As New OleDbDataAdapter("SELECT * FROM " & Trim(TableName), MainConnect())
            Dim ocb As New OleDbCommandBuilder(da)
            da.InsertCommand = ocb.GetInsertCommand()
            da.DeleteCommand = ocb.GetDeleteCommand()
            da.UpdateCommand = ocb.GetUpdateCommand()
            da.Update(ds, TableName)
            ' Reached only when Update succeeds. On failure the DataSet keeps its pending changes
            ' and the function returns False.
            ds.AcceptChanges()
            PostMainChanges = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Post Main Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Function PartsMovement(ByVal Part_ID As Integer, ByVal ActType As String, ByVal ActQty As Integer, Optional ByVal UserName As String = "",
                           Optional ByVal Account As String = "", Optional ByVal DocID As String = "") As Boolean
        ' Delegates to selveZa.clsModules, passing the main connection string first.
        Return New selveZa.clsModules().PartsMovement(MainConnect(), Part_ID, ActType, ActQty, UserName, Account, DocID)
    End Function

    ''' <summary>
    ''' OleDb binds "?" placeholders by position, so values must follow the order of the "?" marks
    ''' in the SQL. All failures share the "Delete Records" message.
    ''' </summary>
    Private Function MainExecute(ByVal strSql As String, ByVal ParamArray values() As Object) As Boolean
        Try
            Using cn As New OleDbConnection(MainConnect())
                Dim cmd As New OleDbCommand(strSql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Records", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Function DeletePartGroup(ByVal AssignID As Integer) As Boolean
        Return MainExecute("DELETE FROM Parts_Assign WHERE AssignID = ?", AssignID)
    End Function

    Function DeletePartsCost(ByVal CostID As Integer) As Boolean
        Return MainExecute("DELETE FROM Parts_Costs WHERE CostCnt = ?", CostID)
    End Function

    Function DelRange_PartsCosts(ByVal PartCnt As Integer, ByVal EndDate As String) As Boolean
        ' CDate parses EndDate with the current culture before MainExecute's Try, so unparsable
        ' text throws to the caller. The strict "<" keeps rows dated exactly EndDate.
        Return MainExecute("DELETE FROM Parts_Costs WHERE ParentID = ? AND CostDate < ?", PartCnt, CDate(EndDate))
    End Function

    Function DelRange_PartsMove(ByVal PartCnt As Integer, ByVal EndDate As String) As Boolean
        ' Follows the same rules as the cost range delete, applied to movement rows matched by
        ' PartCnt and ActDate.
        Return MainExecute("DELETE FROM Parts_Move WHERE PartCnt = ? AND ActDate < ?", PartCnt, CDate(EndDate))
    End Function

End Module
