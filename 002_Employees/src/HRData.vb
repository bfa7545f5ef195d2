''' <summary>
''' Provides the program's OLE DB data access: a connection string from application settings, data
''' readers for forms and reports, DataSet saving through generated commands, deletion of an
''' employee's records across the related tables, and counter reseeding. Most failures are shown to
''' the user in message boxes and come back as Nothing or False rather than as exceptions.
''' DeleteEmployee calls the private DelALL_ helpers in a fixed sequence. Each helper first tries
''' the generic oleDeleteRecs and uses its own select-then-delete path only when that returns False.
''' The two reseed routines read a column's highest value and set its counter one past it.
''' </summary>
Module HRData

#Region "Database Connection"

	Public Function MainConnect() As String
		' Every reader, save and reseed routine here opens its own connection from this string.
		' The DelALL_ helpers' first attempt passes connMain instead.
		Return My.Settings.MCMainConnectionString
	End Function

#End Region

#Region "Create Data Reader"

	Public Function MainDataReader(ByVal strSql As String) As OleDb.OleDbDataReader
		Dim cn As OleDb.OleDbConnection
		Dim cm As OleDb.OleDbCommand
		Dim drData As OleDb.OleDbDataReader

		Dim strBad As String = "Bad SQL statement. Could not retreive information." &
								vbNewLine & vbNewLine & strSql

		drData = Nothing
		' Blank SQL only raises this message and execution continues. The connection still opens,
		' and the empty command then fails at ExecuteReader, where the exception goes on to the
		' caller.
		If Trim(strSql) = "" Then
			MessageBox.Show(strBad, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End If

		Dim strCon As String = MainConnect()
		cn = New OleDb.OleDbConnection(strCon)

		Try
			cn.Open()
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
			' Exit Function returns Nothing here, so callers must check for Nothing before using
			' the reader.
			Exit Function
		End Try

		cm = New OleDb.OleDbCommand(strSql, cn)
		' The open connection is bound to the reader, so closing the reader closes the connection;
		' a failing ExecuteReader closes it before the error goes on to the caller.
		Try
			Return cm.ExecuteReader(CommandBehavior.CloseConnection)
		Catch
			cn.Close()
			Throw
		End Try
	End Function

	Public Function rptMainDataReader(ByVal rptSql As String, Optional ByVal HideFeedback As Boolean = False) As OleDb.OleDbDataReader
		' Any error, including a Nothing reader from MainDataReader making HasRows fail, jumps to
		' L0, which shows the message and returns Nothing.
		On Error GoTo L0
		Dim strBad2 As String = "Bad Report SQL statement. Could not create report." &
								vbNewLine & vbNewLine & rptSql
		Dim rptDr As OleDb.OleDbDataReader = Nothing
		If Trim(rptSql) = "" Then
			MessageBox.Show(strBad2, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End If

		Dim tmpDr As OleDb.OleDbDataReader = MainDataReader(rptSql)

		' An empty result closes the reader, and with it the connection. The function then returns
		' Nothing, so callers get Nothing both when there is no data and when there is a failure.
		If Not tmpDr.HasRows Then
			MessageBox.Show("Insufficient data available to create the report. Action aborted",
							"Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
			tmpDr.Close()
			Return rptDr
		Else
			Return tmpDr
		End If

' Reached only through an error, because both branches above return.
L0:
		If Err.Number > 0 Then
			MsgBox(Err.Description & vbNewLine & vbNewLine & rptSql, , "Main DataReader")
			rptDr = Nothing
		End If

		Return rptDr
	End Function

#End Region

#Region "Save Data"

	Public Function PostMainChanges(ByVal TableName As String, ByVal ds As DataSet) As Boolean
		PostMainChanges = False
		Dim CurConnect As String = MainConnect()
		' The command builder derives its commands from this SELECT, so the table needs a primary
		' key for the update and delete commands. The DataSet must also hold a table named exactly
		' TableName.
		Dim str As String = "SELECT * FROM " & Trim(TableName)
		Try
			Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(str, CurConnect)
			Dim ocb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
			da.InsertCommand = ocb.GetInsertCommand()
			da.DeleteCommand = ocb.GetDeleteCommand()
			da.UpdateCommand = ocb.GetUpdateCommand()
			da.Update(ds, TableName)
			ds.AcceptChanges()
			PostMainChanges = True
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Post Main Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
			' On any failure the user sees the message, the DataSet keeps its pending changes and
			' False is returned.
			PostMainChanges = False
		End Try
	End Function

#End Region

#Region "Delete Methods - Employees Module"

	Private Function DelALL_Benefits(ByVal ParentUid As Integer) As Boolean

		' oleDeleteRecs returns True even when no rows match, so the fallback below runs only when
		' that statement raised an error. For example, ParentUid 42 gives DELETE FROM Benefits
		' WHERE EmployID = 42.
		DelALL_Benefits = oleDeleteRecs(connMain, "Benefits", "EmployID", ParentUid)
		If DelALL_Benefits Then Exit Function

		Dim TblName As String = "Benefits"
		Dim strConn As String = MainConnect()
		Dim strSelect As String = "SELECT EmployID FROM Benefits " & "WHERE EmployID = " & ParentUid.ToString
		Dim strDelete As String = "DELETE Benefits WHERE EmployID = @ParentID_del"
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, strConn)
		Dim dt As DataTable = New DataTable(TblName)
		da.Fill(dt)
		Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cn.Open()
		Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strDelete, cn)
		cm.Parameters.AddWithValue("ParentID_del", ParentUid)

		' With no matching rows the result stays False, which also makes DeleteEmployee report
		' False.
		If dt.Rows.Count < 1 Then
			cn.Close()
			Exit Function
		End If
		Dim dr As DataRow = dt.Rows(0)
		Try
			' The parameterised delete removes all matching rows at once. AcceptChanges then marks
			' the one loaded row unchanged, so the Update below has no pending change from it.
			cm.ExecuteNonQuery()
			dr.AcceptChanges()
		Catch ex1 As System.Exception
			MessageBox.Show(ex1.Message, "Delete Benefits Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			cn.Close()
			Exit Function
		End Try
		Try
			da.Update(dt)
		Catch ex2 As System.Exception
			' A failure in Update is shown but the function still returns True. Only a failure in
			' the delete itself returns False.
			MessageBox.Show(ex2.Message, "Delete Benefits Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			cn.Close()
		End Try

		DelALL_Benefits = True
	End Function

	Private Function DelALL_Dependants(ByVal ParentUid As Integer) As Boolean

		' Follows the same two-stage pattern as DelALL_Benefits, for Dependants rows keyed by
		' EmployID.
		DelALL_Dependants = oleDeleteRecs(connMain, "Dependants", "EmployID", ParentUid)
		If DelALL_Dependants Then Exit Function

		Dim TblName As String = "Dependants"
		Dim strConn As String = MainConnect()
		Dim strSelect As String = "SELECT EmployID FROM Dependants " & "WHERE EmployID = " & ParentUid.ToString
		Dim strDelete As String = "DELETE Dependants WHERE EmployID = @ParentID_del"
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, strConn)
		Dim dt As DataTable = New DataTable(TblName)
		da.Fill(dt)
		Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cn.Open()
		Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strDelete, cn)
		cm.Parameters.AddWithValue("ParentID_del", ParentUid)

		If dt.Rows.Count < 1 Then
			cn.Close()
			Exit Function
		End If
		Dim dr As DataRow = dt.Rows(0)
		Try
			cm.ExecuteNonQuery()
			dr.AcceptChanges()
		Catch ex1 As System.Exception
			MessageBox.Show(ex1.Message, "Delete Dependants Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			cn.Close()
			Exit Function
		End Try
		Try
			da.Update(dt)
		Catch ex2 As System.Exception
			MessageBox.Show(ex2.Message, "Delete Dependants Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			cn.Close()
		End Try

		DelALL_Dependants = True

	End Function

	Private Function DelALL_Activites(ByVal ParentUid As Integer) As Boolean

		' Follows the same two-stage pattern as DelALL_Benefits, for HRActivities rows keyed by
		' EmployID.
		DelALL_Activites = oleDeleteRecs(connMain, "HRActivities", "EmployID", ParentUid)
		If DelALL_Activites Then Exit Function

		Dim TblName As String = "HRActivities"
		Dim strConn As String = MainConnect()
		Dim strSelect As String = "SELECT EmployID FROM HRActivities " & "WHERE EmployID = " & ParentUid.ToString
		Dim strDelete As String = "DELETE HRActivities WHERE EmployID = @ParentID_del"
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, strConn)
		Dim dt As DataTable = New DataTable(TblName)
		da.Fill(dt)
		Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cn.Open()
		Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strDelete, cn)
		cm.Parameters.AddWithValue("ParentID_del", ParentUid)

		If dt.Rows.Count < 1 Then
			cn.Close()
			Exit Function
		End If
		Dim dr As DataRow = dt.Rows(0)
		Try
			cm.ExecuteNonQuery()
			dr.AcceptChanges()
		Catch ex1 As System.Exception
			MessageBox.Show(ex1.Message, "Delete Activities Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			cn.Close()
			Exit Function
		End Try
		Try
			da.Update(dt)
		Catch ex2 As System.Exception
			MessageBox.Show(ex2.Message, "Delete Activites Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			cn.Close()
		End Try

		DelALL_Activites = True

	End Function

	Private Function DelALL_Training(ByVal ParentUid As Integer) As Boolean

		' Follows the same two-stage pattern as DelALL_Benefits, for Training rows keyed by
		' EmployID.
		DelALL_Training = oleDeleteRecs(connMain, "Training", "EmployID", ParentUid)
		If DelALL_Training Then Exit Function

		Dim TblName As String = "Training"
		Dim strConn As String = MainConnect()
		Dim strSelect As String = "SELECT EmployID FROM Training " & "WHERE EmployID = " & ParentUid.ToString
		Dim strDelete As String = "DELETE Training WHERE EmployID = @ParentID_del"
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, strConn)
		Dim dt As DataTable = New DataTable(TblName)
		da.Fill(dt)
		Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cn.Open()
		Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strDelete, cn)
		cm.Parameters.AddWithValue("ParentID_del", ParentUid)

		If dt.Rows.Count < 1 Then
			cn.Close()
			Exit Function
		End If
		Dim dr As DataRow = dt.Rows(0)
		Try
			cm.ExecuteNonQuery()
			dr.AcceptChanges()
		Catch ex1 As System.Exception
			MessageBox.Show(ex1.Message, "Delete Training Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			cn.Close()
			Exit Function
		End Try
		Try
			da.Update(dt)
		Catch ex2 As System.Exception
			MessageBox.Show(ex2.Message, "Delete Training Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			cn.Close()
		End Try

		DelALL_Training = True

	End Function

	Private Function DelALL_Docs(ByVal ParentUid As Integer) As Boolean

		' Keyed by GroupID rather than EmployID, so the caller passes a group number, not an
		' employee number.
		DelALL_Docs = oleDeleteRecs(connMain, "Documents", "GroupID", ParentUid)
		If DelALL_Docs Then Exit Function

		Dim TblName As String = "Documents"
		Dim strConn As String = MainConnect()
		Dim strSelect As String = "SELECT GroupID FROM Documents " & "WHERE GroupID = " & ParentUid.ToString
		Dim strDelete As String = "DELETE Documents WHERE GroupID = @ParentID_del"
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, strConn)
		Dim dt As DataTable = New DataTable(TblName)
		da.Fill(dt)
		Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cn.Open()
		Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strDelete, cn)
		cm.Parameters.AddWithValue("ParentID_del", ParentUid)

		If dt.Rows.Count < 1 Then
			cn.Close()
			Exit Function
		End If
		Dim dr As DataRow = dt.Rows(0)
		Try
			cm.ExecuteNonQuery()
			dr.AcceptChanges()
		Catch ex1 As System.Exception
			MessageBox.Show(ex1.Message, "Delete Documents Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			cn.Close()
			Exit Function
		End Try
		Try
			da.Update(dt)
		Catch ex2 As System.Exception
			MessageBox.Show(ex2.Message, "Delete Documents Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			cn.Close()
		End Try

		DelALL_Docs = True

	End Function

	Private Function DelALL_DocGroups(ByVal ParentUid As Integer) As Boolean

		' Keyed by RecordID. The fallback select below compares RecordID with a quoted value,
		' while the other helpers compare with a bare number.
		DelALL_DocGroups = oleDeleteRecs(connMain, "DocGroups", "RecordID", ParentUid)
		If DelALL_DocGroups Then Exit Function

		Dim TblName As String = "DocGroups"
		Dim strConn As String = MainConnect()
		Dim strSelect As String = "SELECT RecordID FROM DocGroups " & "WHERE RecordID = '" & ParentUid.ToString & "'"
		Dim strDelete As String = "DELETE DocGroups WHERE RecordID = @ParentID_del"
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, strConn)
		Dim dt As DataTable = New DataTable(TblName)
		da.Fill(dt)
		Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cn.Open()
		Dim cm As OleDb.OleDbCommand = New OleDb.OleDbCommand(strDelete, cn)
		cm.Parameters.AddWithValue("ParentID_del", ParentUid)

		If dt.Rows.Count < 1 Then
			cn.Close()
			Exit Function
		End If
		Dim dr As DataRow = dt.Rows(0)
		Try
			cm.ExecuteNonQuery()
			dr.AcceptChanges()
		Catch ex1 As System.Exception
			MessageBox.Show(ex1.Message, "Delete Document Groups Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			cn.Close()
			Exit Function
		End Try
		Try
			da.Update(dt)
		Catch ex2 As System.Exception
			MessageBox.Show(ex2.Message, "Delete Document Groups Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			cn.Close()
		End Try

		DelALL_DocGroups = True

	End Function

	Private Function DelALL_Documents(ByVal ParentUid As Integer) As Boolean

		' Get the RecordID added to the DocGroups table within tblDocs
		Dim dr As OleDb.OleDbDataReader = MainDataReader(("SELECT * From DocGroups WHERE RecordID = " & ParentUid.ToString))
		' Each DocGroups row for the employee supplies a GroupID, and that group's Documents rows
		' are deleted before the groups themselves. The results of these deletes are ignored.
		If dr.HasRows Then
			Do While dr.Read
				DelALL_Docs(CInt(dr.Item("GroupID")))
			Loop
		End If

		' Closing the reader also closes its connection, because MainDataReader opened it with
		' CloseConnection. Only the DocGroups delete that follows decides the return value.
		dr.Close()
		DelALL_Documents = DelALL_DocGroups(ParentUid)

	End Function

	Private Function DelALL_Special(ByVal ParentUid As Integer, Optional ByVal ModNo As Integer = -1) As Boolean
		' -1 is the marker for "not given", and it is replaced with the current ModuleID.
		If ModNo = -1 Then ModNo = ModuleID
		DelALL_Special = False

		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter

		Dim strSql As String = "DELETE FROM Special WHERE ModuleNo = " & ModNo &
								" AND ParentID = " & ParentUid
		Dim cn As New OleDb.OleDbConnection(MainConnect())
		Try
			cn.Open()
			da.DeleteCommand = cn.CreateCommand()
			da.DeleteCommand.CommandText = strSql
			da.DeleteCommand.ExecuteNonQuery()
			DelALL_Special = True
			' The development message appears only when the program's command-line text equals the
			' fixed string shown.
			If Command() = "WelriTia" Then MsgBox("Special Row(s) Deleted !! ", , "Development Message")
		Catch ex As Exception
			MsgBox(ex.ToString)
		End Try
		cn.Close()
		' Both the success path and the error path end here, so the function returns True even
		' after a failed delete. In that case the error is only shown as text.
		DelALL_Special = True
	End Function

	''' <summary>
	''' Removes the employee's child records from each dependent table, then the Special rows for
	''' the current module, and returns True when every step succeeded. The shown steps do not
	''' delete the employee row itself.
	''' </summary>
	Public Function DeleteEmployee(ByVal ParentUid As Integer) As Boolean
		DeleteEmployee = False

		DeleteEmployee = DelALL_Activites(ParentUid)
		' Each call sits to the left of And, and VB's And does not short-circuit, so every step
		' runs even after an earlier failure. For example, Activities True and Benefits False give
		' False, and later successes keep the result False.
		DeleteEmployee = DelALL_Benefits(ParentUid) And DeleteEmployee
		DeleteEmployee = DelALL_Dependants(ParentUid) And DeleteEmployee
		DeleteEmployee = DelALL_Documents(ParentUid) And DeleteEmployee
		DeleteEmployee = DelALL_Training(ParentUid) And DeleteEmployee

		DeleteEmployee = DelALL_Special(ParentUid) And DeleteEmployee


	End Function

#End Region

#Region " General use Functions"

	Public Function oleDeleteRecs(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String, ByVal delValue As String) As Object
		'--- Used for deletion of Single tabled Data with single table parameter like 'First Name' --------

		oleDeleteRecs = False
		Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter

		' Values are joined in as plain text, so a caller matching a text field must put quotes
		' around delValue itself.
		Dim strSql As String = "DELETE FROM " & tblName & " WHERE " & fldName & " = " & delValue
		Dim cn As New OleDb.OleDbConnection(strConn)
		Try
			cn.Open()
			da.DeleteCommand = cn.CreateCommand()
			da.DeleteCommand.CommandText = strSql
			da.DeleteCommand.ExecuteNonQuery()
			' ExecuteNonQuery succeeds when zero rows are affected, so True means the statement
			' ran, not that anything was deleted. The Boolean comes back boxed in an Object.
			oleDeleteRecs = True
			If Command() = "WelriTia" Then MsgBox(tblName & " Row(s) Deleted !! ", , "Development Message")
		Catch ex As Exception
			MsgBox(ex.ToString)
		End Try
		cn.Close()
		Return oleDeleteRecs

	End Function

	Public Function oleSave(da As OleDb.OleDbDataAdapter, ds As DataSet, tblName As String) As Boolean
		oleSave = False

		Try
			' The builder works from da's SelectCommand, so da must already have the select that
			' filled this table.
			Dim ocb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
			da.UpdateCommand = ocb.GetUpdateCommand()
			da.InsertCommand = ocb.GetInsertCommand()
			da.DeleteCommand = ocb.GetDeleteCommand()
			da.Update(ds, tblName)
			ds.AcceptChanges()
			oleSave = True
		Catch ex As Exception
			' InStr returns 0 when the text is absent. Errors whose message mentions DeleteCommand
			' are dropped without a message, and the function still returns False.
			If InStr(ex.Message, "DeleteCommand") < 1 Then
				MessageBox.Show(ex.Message, "Update Record Error: " & tblName, MessageBoxButtons.OK, MessageBoxIcon.Error)
			End If
		End Try
	End Function

	Public Sub ResetAuto(ByVal strConn As String, ByVal tblName As String, ByVal FldName As String)
		'----- Use this version when counter is less than value in Database -----------
		On Error Resume Next

		' Descending order puts the highest value in the first row, which is the only row read.
		Dim selectSql As String = "SELECT " & FldName & " FROM " & tblName & " ORDER BY " & FldName & " DESC"
		Dim cnClass As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cnClass.Open()
		Dim cmClass As OleDb.OleDbCommand = New OleDb.OleDbCommand(selectSql, cnClass)
		Dim drFile As OleDb.OleDbDataReader = cmClass.ExecuteReader()
		Dim iSeed As Integer = 1
		If drFile.HasRows Then
			drFile.Read()
			iSeed = drFile(FldName)
		End If
		drFile.Close()
		' The seed is one past the highest value. A top value of 57 gives COUNTER(58), and an
		' empty table gives a seed of 2.
		iSeed += 1

		Dim strAlter As String = "ALTER TABLE " & tblName & " ALTER COLUMN " & FldName & " COUNTER(" & iSeed & ");"

		' Must first have an index defined to reset the seed
		' Must also exist a value in the database to reset correctly

		Using connect As OleDb.OleDbConnection = cnClass
			Using command As New OleDb.OleDbCommand()
				command.Connection = cnClass
				command.CommandText = strAlter
				command.ExecuteNonQuery()
				Console.WriteLine("Column Reseeded")
			End Using
			cnClass.Close()
		End Using
	End Sub
	''' <summary>
	''' Performs the same steps as ResetAuto: read the highest value, add one, then alter the
	''' column's counter seed.
	''' </summary>
	Public Sub AutoReset(ByVal strConn As String, ByVal tblName As String, ByVal fldName As String)
		'----- Use this version when counter is less than value in Database -----------
		On Error Resume Next

		Dim selectSql As String = "SELECT " & fldName & " FROM " & tblName & " ORDER BY " & fldName & " DESC"
		Dim cnClass As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
		cnClass.Open()
		Dim cmClass As OleDb.OleDbCommand = New OleDb.OleDbCommand(selectSql, cnClass)
		Dim drFile As OleDb.OleDbDataReader = cmClass.ExecuteReader()
		Dim iSeed As Integer = 1
		If drFile.HasRows Then
			drFile.Read()
			iSeed = drFile(fldName)
		End If
		drFile.Close()
		iSeed += 1

		Dim strAlter As String = "ALTER TABLE " & tblName & " ALTER COLUMN " & fldName & " COUNTER(" & iSeed & ");"

		' Must first have an index defined to reset the seed
		' Must also exist a value in the database to reset correctly

		Using connect As OleDb.OleDbConnection = cnClass
			Using command As New OleDb.OleDbCommand()
				command.Connection = cnClass
				command.CommandText = strAlter
				command.ExecuteNonQuery()
				Console.WriteLine("Column Reseeded")
			End Using
			cnClass.Close()
		End Using

	End Sub

#End Region

End Module
