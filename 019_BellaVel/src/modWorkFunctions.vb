' Holds the shared work-order settings and the helper routines that read and write the work-order
' and main databases. GetTaskTypes loads one WOSettings row into the public set* fields and the
' TaskType array, and creates that row through CreateWOSettings when it is absent. NewTaskID reads
' the NextWO counter, builds an ID from it and writes the counter back. The lookup functions each
' open a reader from WODataReader (work-order data) or MainDataReader (main data), take one field,
' and close the reader themselves. The cost and hours totals feed SaveToHistory, which writes an
' EquipLog entry that names the task through TaskType, so that entry carries the type label only
' after GetTaskTypes has run.
Imports System.Data.OleDb
Module modWorkFunctions
    ''' <summary>
    ''' These fields mirror columns of the WOSettings row. GetTaskTypes assigns them, and for every
    ''' nullable column except DaysAdvance a DBNull leaves the field's earlier value in place.
    ''' </summary>
    Public setStartTime As String
    Public setEndTime As String
    Public setSkipWeekends As Boolean
    Public setInServiceOnly As Boolean
    Public setDaysInAdvance As Integer
    Public setWOControl As String
    Public setPMControl As String
    Public setUseUser As Boolean
    Public setUser1 As String
    Public setUser2 As String
    Public setUseCustom As Boolean
    Public setComments As String

    Public setPMOpts As String
    Public setWOOpts As String
    Public setUseAudit As Boolean
    ''' <summary>
    ''' Key of the settings row that GetTaskTypes and NewTaskID select. It is written into their
    ''' WHERE clauses as a quoted string, so the query text compares it as text.
    ''' </summary>
    Public SettingsGuid As Integer = -1
    ''' <summary>
    ''' Upper bound 12 gives slots 0 to 12. GetTaskTypes fills 0 to 11, and SaveToHistory reads a
    ''' slot by the WOType column of a work order.
    ''' </summary>
    Public TaskType(12) As String

    ''' <summary>
    ''' Choose is 1-based, so adding 1 maps index 0 to "None". For example, FreqIndex 6 gives
    ''' Choose(7, ...), which is "Weekly". Valid indexes are 0 to 15, and Choose returns Nothing
    ''' outside that range.
    ''' </summary>
    Public Function RecurFrequencies(ByVal FreqIndex As Integer) As String
        Return Choose(FreqIndex + 1, "None", "Every XX Meters", "Every XX Days", "XX Days (Mon-Fri)", "Daily", "Daily (Mon-Fri)", _
                      "Weekly", "Bi-Weekly", "Every XX Weeks", "Monthly", "Bi-Monthly", "Every XX Months", "Quarterly", "Semi-Annually", _
                      "Annually", "Every XX Years")
    End Function

    ''' <summary>
    ''' Same 1-based Choose mapping over 12 labels, so indexes 0 to 11 are valid. For example,
    ''' StatusIndex 9 gives Choose(10, ...), which is "Completed".
    ''' </summary>
    Public Function WOStatus(ByVal StatusIndex As Integer) As String
        Return Choose(StatusIndex + 1, "New Request", "Waiting Approval", "Waiting on Parts", "Waiting on Labor", "Waiting on Production", _
                      "Waiting on Contractor", "On Hold (General)", "Ready", "In-Progress", "Completed", "Disapproved", _
                      "Other")
    End Function

    ''' <summary>
    ''' Loads the settings row keyed by SettingsGuid. When no row exists, it fills TaskType with
    ''' built-in labels and inserts a default row, so the next call finds one.
    ''' </summary>
    Public Sub GetTaskTypes()
        Dim danRead As OleDbDataReader
        Dim strQuery As String = "SELECT * FROM WOSettings WHERE SettingsID = '" & SettingsGuid.ToString & "'"
        danRead = WODataReader(strQuery)
        Try
            ' No settings row: fill the twelve labels in memory, then persist a row. The labels
            ' here and those stored by CreateWOSettings are separate literal lists.
            If Not danRead.HasRows Then
                TaskType(0) = "Planned Maintenance"
                TaskType(1) = "Recurring Inspection"
                TaskType(2) = "Recurring Calibration"
                TaskType(3) = "Recurring Mini-PM"
                TaskType(4) = "Contracted PM"
                TaskType(5) = "Contracted Work Order"
                TaskType(6) = "Safety - Imminent Danger"
                TaskType(7) = "Safety - Safety Hazard"
                TaskType(8) = "Safety - Safety Concern"
                TaskType(9) = "Standard Work Order"
                TaskType(10) = "Emergency Repair"
                TaskType(11) = "Urgent Repair"
                ' The reader is closed before CreateWOSettings opens its own adapter connection to
                ' insert the row.
                danRead.Close()
                Dim worked As Boolean = CreateWOSettings()
            Else
                ' Only the first matching row is read.
                danRead.Read()
                ' PM1 to PM4 fill indexes 0 to 3, Contract1 and Contract2 fill 4 and 5, and WO1 to
                ' WO6 fill 6 to 11. These twelve columns are read without a DBNull check, so they
                ' are expected to be non-null. A DBNull raises into the catch and leaves the
                ' settings below at their earlier values.
                TaskType(0) = danRead.Item("PM1")
                TaskType(1) = danRead.Item("PM2")
                TaskType(2) = danRead.Item("PM3")
                TaskType(3) = danRead.Item("PM4")
                TaskType(4) = danRead.Item("Contract1")
                TaskType(5) = danRead.Item("Contract2")
                TaskType(6) = danRead.Item("WO1")
                TaskType(7) = danRead.Item("WO2")
                TaskType(8) = danRead.Item("WO3")
                TaskType(9) = danRead.Item("WO4")
                TaskType(10) = danRead.Item("WO5")
                TaskType(11) = danRead.Item("WO6")
                ' DaysAdvance is the only setting with a fallback: a null column resets it to 30
                ' rather than keeping the previous value.
                If Not IsDBNull(danRead.Item("DaysAdvance")) Then
                    setDaysInAdvance = danRead.Item("DaysAdvance")
                Else
                    setDaysInAdvance = 30
                End If
                ' From here on, each optional column overwrites its field only when not null.
                If Not IsDBNull(danRead.Item("DefEnd")) Then
                    setEndTime = danRead.Item("DefEnd")
                End If
                If Not IsDBNull(danRead.Item("InServiceOnly")) Then
                    setInServiceOnly = danRead.Item("InServiceOnly")
                End If
                If Not IsDBNull(danRead.Item("PMControlNo")) Then
                    setPMControl = danRead.Item("PMControlNo")
                End If
                If Not IsDBNull(danRead.Item("WOControlNo")) Then
                    setWOControl = danRead.Item("WOControlNo")
                End If
                If Not IsDBNull(danRead.Item("PMOpts")) Then
                    setPMOpts = danRead.Item("PMOpts")
                End If
                If Not IsDBNull(danRead.Item("SkipWeekends")) Then
                    setSkipWeekends = danRead.Item("SkipWeekends")
                End If
                If Not IsDBNull(danRead.Item("DefStart")) Then
                    setStartTime = danRead.Item("DefStart")
                End If
                If Not IsDBNull(danRead.Item("UseAudits")) Then
                    setUseAudit = danRead.Item("UseAudits")
                End If
                If Not IsDBNull(danRead.Item("PMUseComments")) Then
                    setUseCustom = danRead.Item("PMUseComments")
                End If
                If Not IsDBNull(danRead.Item("User1")) Then
                    setUser1 = danRead.Item("User1")
                End If
                If Not IsDBNull(danRead.Item("User2")) Then
                    setUser2 = danRead.Item("User2")
                End If
                If Not IsDBNull(danRead.Item("UseDefined")) Then
                    setUseUser = danRead.Item("UseDefined")
                End If
                If Not IsDBNull(danRead.Item("WOOpts")) Then
                    setWOOpts = danRead.Item("WOOpts")
                End If
            End If
        Catch ex As Exception
            ' A read failure is shown to the user and is not rethrown. Execution continues to the
            ' Close below.
            MessageBox.Show(ex.Message, "Get Task Types (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
    End Sub

    ''' <summary>
    ''' Returns the ID built from the counter value as read, then stores that value plus 1 (or minus
    ''' 1 with RowBack). For example, with NextWO 12 in July 2012 it returns "1207-12" and stores
    ''' 13, while RowBack stores 11 instead.
    ''' </summary>
    Public Function NewTaskID(Optional ByVal RowBack As Boolean = False) As String
        '-- default is to add 1 to the NextWO value, but if want to subtract 1 instead, then set above to true
        '-- format is YYMM-#
        '-- YY = two digit year
        '-- MM = two digit month
        '-- # = Numeric value of NextWO field
        '-- ex: July 1, 2012 would be "1207-12"
        Dim Query As String = "SELECT * FROM WOSettings WHERE SettingsID = '" & SettingsGuid.ToString & "'"
        ' "Error" is the result whenever no row is found or the read or save fails, so callers
        ' must test for that string.
        Dim NewID As String = "Error"
        Dim danRead As OleDbDataReader = WODataReader(Query)
        Dim nextNum As Integer
        ' The key is taken from the row itself and is used to re-select and find the row for the
        ' save step.
        Dim SettingsID As Integer
        Try
            If Not danRead.HasRows Then
                NewID = "Error"
                danRead.Close()
                ' Skips the save block entirely when there is no settings row.
                GoTo EndThisTaskID
            Else
                danRead.Read()
                SettingsID = danRead.Item("SettingsID")
                If RowBack Then
                    nextNum = danRead.Item("NextWO") - 1
                Else
                    nextNum = danRead.Item("NextWO") + 1
                End If
                ' The ID uses NextWO as stored, not nextNum. Format(Now, "yyMM") gives the
                ' two-digit year followed by the two-digit month.
                NewID = Format(Now, "yyMM") & "-" & Trim(danRead.Item("NextWO").ToString)
            End If
        Catch ex As Exception
            NewID = "Error"
            MessageBox.Show(ex.Message, "New Task ID (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            danRead.Close()
            GoTo EndThisTaskID
        End Try
        danRead.Close()
        '-- save changes
        Dim Query3 As String = "SELECT NextWO, SettingsID FROM WOSettings WHERE SettingsID = '" & SettingsID.ToString & "'"
        Dim danAdapt As OleDbDataAdapter = New OleDbDataAdapter(Query3, WOConnect)
        ' The typed dataset supplies a WOSettings table with a primary key. Rows.Find depends on
        ' that key.
        Dim danTable As MCWorkDataSet = New MCWorkDataSet
        Try
            danAdapt.Fill(danTable, "WOSettings")
            ' Find returns Nothing if the key is not present. BeginEdit then raises into the
            ' catch, and the result becomes "Error".
            Dim dRow As DataRow = danTable.Tables("WOSettings").Rows.Find(SettingsID.ToString)
            dRow.BeginEdit()
            dRow.Item("NextWO") = nextNum
            dRow.EndEdit()
            ' The builder derives the UPDATE from Query3's columns and the table key. The update
            ' then writes only the changed NextWO.
            Dim dCom As OleDbCommandBuilder = New OleDbCommandBuilder(danAdapt)
            danAdapt.UpdateCommand = dCom.GetUpdateCommand
            danAdapt.Update(danTable, "WOSettings")
            danTable.AcceptChanges()
        Catch ex As Exception
            ' A failed save also turns the result into "Error", so an ID is returned only when its
            ' counter step was stored.
            NewID = "Error"
            MessageBox.Show(ex.Message, "New Task ID (Save)", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
EndThisTaskID:
        Return NewID
    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns Object. Indexes 0 to 21 map through Choose(rIndex
    ''' + 1, ...). For example, rIndex 5 gives "1 hour", and an index outside that range gives
    ''' Nothing.
    ''' </summary>
    Public Function WOReminders(ByVal rIndex As Int16)
        Return Choose(rIndex + 1, "None", "5 minutes", "10 minutes", "15 minutes", "30 minutes", "1 hour", "2 hours", "3 hours", _
                      "4 hours", "5 hours", "6 hours", "7 hours", "8 hours", "9 hours", "10 hours", "11 hours", _
                      "1 day", "2 days", "3 days", "4 days", "6 days", "7 days")
    End Function

    ''' <summary>
    ''' Returns the Title of the matching Instructions row. With no match it returns "Error:
    ''' unknown" for a non-negative id, or an empty string for a negative id.
    ''' </summary>
    Public Function InstructionTitle(ByVal InsID As Integer) As String
        Dim Sql As String = "SELECT * FROM Instructions WHERE InstructID = '" & InsID.ToString & "'"
        Dim returned As String = "Error: unknown"
        ' A negative id only changes the fallback. The query still runs, and a matching row would
        ' still supply the title.
        If InsID < 0 Then
            returned = ""
        End If
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                ' Title is assigned without a DBNull check. A null raises into the catch and
                ' leaves the fallback as the result.
                returned = danRead.Item("Title")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Instruction Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return returned
    End Function

    ''' <summary>
    ''' Same single-row lookup pattern as InstructionTitle, but the fallback is an empty string and
    ''' the Instructions text column is returned.
    ''' </summary>
    Public Function GetInstructions(ByVal RecGuid As Integer) As String
        Dim Sql As String = "SELECT * FROM Instructions WHERE InstructID = '" & RecGuid.ToString & "'"
        Dim Value As String = ""
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                Value = danRead.Item("Instructions")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Instructions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return Value
    End Function

    ''' <summary>
    ''' Reads Title from PM_Groups by GroupID, and returns an empty string when there is no match or
    ''' on error.
    ''' </summary>
    Public Function GetPMGroup(ByVal RecGuid As Integer) As String
        Dim Sql As String = "SELECT * FROM PM_Groups WHERE GroupID = '" & RecGuid.ToString & "'"
        Dim Value As String = ""
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                Value = danRead.Item("Title")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PM Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return Value
    End Function

    ''' <summary>
    ''' Reads Description from RepairCodes by RepairID, with an empty string as the fallback.
    ''' </summary>
    Public Function GetRepairCode(ByVal RecGuid As Integer) As String
        Dim Sql As String = "SELECT * FROM RepairCodes WHERE RepairID = '" & RecGuid.ToString & "'"
        Dim Value As String = ""
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                Value = danRead.Item("Description")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Repair Code", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return Value
    End Function

    ''' <summary>
    ''' Reads Description from AuditGroups by GroupID, with an empty string as the fallback.
    ''' </summary>
    Public Function GetAuditGroup(ByVal RecGuid As Integer) As String
        Dim Sql As String = "SELECT * FROM AuditGroups WHERE GroupID = '" & RecGuid.ToString & "'"
        Dim Value As String = ""
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                Value = danRead.Item("Description")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PM Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return Value
    End Function

    ''' <summary>
    ''' Builds one default settings row in a fresh typed dataset and inserts it. Returns True only
    ''' when the insert succeeds.
    ''' </summary>
    Public Function CreateWOSettings() As Boolean
        Dim worked As Boolean = False
        Dim WOData As MCWorkDataSet = New MCWorkDataSet
        ' NewRow from the typed table gives the row that table's columns. The row is not part of
        ' the table until Rows.Add below.
        Dim nRow As DataRow = WOData.Tables("WOSettings").NewRow
        nRow.BeginEdit()
        ' A fixed GUID literal is stored as SettingsID, so each call writes the same key value.
        nRow.Item("SettingsID") = New Guid("2AAAAAAA-BBBB-CCCC-DDDD-1EEEEEEEEEEE")
        ' Starting the counter at 1 means the first NewTaskID call returns "YYMM-1" and stores 2.
        nRow.Item("NextWO") = 1
        nRow.Item("DaysAdvance") = 30
        ' Option settings are stored as fixed 20-character strings of 0 and 1 characters.
        nRow.Item("PMOpts") = "11111111100000000000"
        nRow.Item("WOOpts") = "11111111100000000000"
        nRow.Item("MiscOpts") = "00000000000000000000"
        nRow.Item("DefStart") = "8:00 AM"
        nRow.Item("DefEnd") = "5:00 PM"
        nRow.Item("PMComments") = "Comments"
        nRow.Item("PMUseComments") = False
        nRow.Item("UseDefined") = False
        nRow.Item("InServiceOnly") = False
        nRow.Item("SkipWeekends") = False
        nRow.Item("UseAudits") = False

        nRow.Item("PM1") = "Planned Maintenance"
        nRow.Item("PM2") = "Recurring Inspection"
        nRow.Item("PM3") = "Recurring Calibration"
        nRow.Item("PM4") = "Recurring Mini-PM"
        nRow.Item("Contract1") = "Contracted PM"
        nRow.Item("Contract2") = "Contracted Work Order"
        nRow.Item("WO1") = "Safety - Imminent Danger"
        nRow.Item("WO2") = "Safety - Safety Hazard"
        nRow.Item("WO3") = "Safety - Safety Concern"
        nRow.Item("WO4") = "Standard Work Orders"
        nRow.Item("WO5") = "Emergency Repair"
        nRow.Item("WO6") = "Urgent Repair"
        nRow.EndEdit()
        ' Adding the row marks it as Added. That row state is what makes the adapter send an
        ' INSERT.
        WOData.Tables("WOSettings").Rows.Add(nRow)
        '-- save changes
        Try
            Dim WOConn As String = WOConnect()
            ' SELECT * gives the command builder the full column list to build the INSERT from. No
            ' rows are fetched, because Fill is not called.
            Dim danSQL As String = "SELECT * FROM WOSettings "
            Dim danAdapt As OleDbDataAdapter = New OleDbDataAdapter(danSQL, WOConn)
            Dim dCom As OleDbCommandBuilder = New OleDbCommandBuilder(danAdapt)
            danAdapt.InsertCommand = dCom.GetInsertCommand
            danAdapt.Update(WOData, "WOSettings")
            ' AcceptChanges after a successful Update marks the row Unchanged in this local
            ' dataset.
            WOData.AcceptChanges()
            worked = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create WO Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            worked = False
        End Try
        Return worked
    End Function

    ''' <summary>
    ''' Returns a three-line summary of the work order (task ID, short start date, subject), or
    ''' "error" when there is no row or the read fails.
    ''' </summary>
    Public Function TaskInformation(ByVal WorkID As Integer) As String
        Dim Sql As String = "SELECT * FROM WorkOrders WHERE UniqueID = '" & WorkID.ToString & "'"
        Dim Returned As String = "error"
        ' -1 keeps the "error" default, but the query still runs with that id.
        If WorkID = -1 Then
            Returned = "error"
        End If
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        Dim strInfo As String
        Try
            If Not danRead.HasRows Then
                danRead.Close()
                ' The jump lands after the second Close, so the reader is closed only once on this
                ' path.
                GoTo FinishTaskInfo
            Else
                danRead.Read()
                strInfo = "Work Order Information: " & vbCrLf & vbCrLf & "Task ID: " & danRead.Item("TaskID") & vbCrLf
                ' FormatDateTime with ShortDate renders the date in the current regional short
                ' format.
                strInfo += "Start Date: " & FormatDateTime(danRead.Item("StartDate"), DateFormat.ShortDate) & vbCrLf & _
                    "Subject: " & danRead.Item("Subject")
                Returned = strInfo
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Task Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
FinishTaskInfo:
        Return Returned
    End Function

    ''' <summary>
    ''' Returns True when no other work order holds this Task ID. Rows whose UniqueID equals
    ''' WorkGuid are ignored, so an ID that is unchanged on its own record passes.
    ''' </summary>
    Public Function UniqueTaskID(ByVal IDtoCheck As String, ByVal WorkGuid As Integer) As Boolean
        '-- make sure Task ID entered is unique or has changed only to this record
        Dim Returned As Boolean = False
        ' Both guard branches show a message and leave the result False.
        If WorkGuid = -1 Then
            MessageBox.Show("There is no work order supplied to test the Task ID against.", "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If Trim(IDtoCheck) = "" Then
                MessageBox.Show("There is no valid 'Task ID' supplied to test against.", "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' Doubling single quotes keeps an ID that contains an apostrophe inside the SQL
                ' string literal.
                Dim Sql As String = "SELECT * FROM WorkOrders WHERE TaskID = '" & Replace(IDtoCheck, "'", "''") & "'"
                Dim danRead As OleDbDataReader = WODataReader(Sql)
                If danRead.HasRows Then
                    Try
                        While danRead.Read
                            ' The first row belonging to another record decides the result. For
                            ' example, with "1207-12" on records 5 and 9, a check for record 5
                            ' reaches row 9 and returns False.
                            If danRead.Item("UniqueID") <> WorkGuid Then
                                danRead.Close()
                                Returned = False
                                GoTo UniqueDone
                            End If
                        End While
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
                danRead.Close()
                ' Reached when no rows matched, or when every matching row belongs to WorkGuid.
                Returned = True
            End If
        End If
UniqueDone:
        Return Returned
    End Function

    ''' <summary>
    ''' Reads from the main database through MainDataReader, not the work-order one. Returns 0 when
    ''' the equipment row is missing.
    ''' </summary>
    Public Function EquipMeterValue(ByVal RecGuid As Integer) As Integer
        Dim sql As String = "SELECT * FROM Equipment WHERE EquipID = '" & RecGuid.ToString & "'"
        Dim returned As Integer = 0
        Dim danRead As OleDbDataReader = MainDataReader(sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                ' MeterValue is assigned without a DBNull check. A null raises into the catch and
                ' the result stays 0.
                returned = danRead.Item("MeterValue")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Meter Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return returned
    End Function

    ''' <summary>
    ''' Returns the trimmed Reference, or an empty string when the row or the value is missing.
    ''' </summary>
    Public Function EquipReference(ByVal RecGuid As Integer) As String
        Dim sql As String = "SELECT * FROM Equipment WHERE EquipID = '" & RecGuid.ToString & "'"
        Dim returned As String = ""
        Dim danRead As OleDbDataReader = MainDataReader(sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                If Not IsDBNull(danRead.Item("Reference")) Then
                    returned = Trim(danRead.Item("Reference"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
        Return returned
    End Function

    Public Sub AddEditInstructions(ByVal InsType As Int16)
    End Sub

    ''' <summary>
    ''' Fills a one-row table with the current instruction, sets the new text on that row, and
    ''' writes it with an explicit UPDATE command on its own connection.
    ''' </summary>
    Public Sub UpdateInstructions(ByVal InstructGuid As Integer, ByVal NewInstructions As String)
        Dim cnn As OleDbConnection
        Dim strCnn As String = SafeData.WOConnect
        ' The select's parameter is bound by AddWithValue before Fill runs the query.
        Dim strCmd As String = "SELECT InstructID,  Instructions FROM Instructions WHERE InstructID = @InstructID"
        Dim strUpd As String = "UPDATE Instructions " & _
                " SET InstructID = @InstructID_New, Instructions = @Instructions_New" & _
                " WHERE InstructID = '" & InstructGuid.ToString & "'"
        Dim adaptSML As OleDbDataAdapter
        Dim theTable As DataTable
        Dim cmdUpd As OleDbCommand
        Dim dRow As DataRow
        adaptSML = New OleDbDataAdapter(strCmd, strCnn)
        adaptSML.SelectCommand.Parameters.AddWithValue("InstructID", InstructGuid)
        theTable = New DataTable("Instructions")
        adaptSML.Fill(theTable)

        cnn = New OleDbConnection(strCnn)

        cmdUpd = New OleDbCommand(strUpd, cnn)

        ' A row for InstructGuid must exist. An empty result raises here, outside any Try.
        dRow = theTable.Rows(0)
        dRow.Item("Instructions") = NewInstructions
        ' The key is written back with its own value, so the UPDATE sets InstructID to itself.
        dRow.Item("InstructID") = InstructGuid

        ' OleDbCommand binds parameters by position, so these two calls must stay in the order
        ' their placeholders appear in strUpd.
        cmdUpd.Parameters.AddWithValue("@InstructID_New", dRow.Item("InstructID"))
        cmdUpd.Parameters.AddWithValue("@Instructions_New", dRow.Item("Instructions"))
        cnn.Open()
        Try
            cmdUpd.ExecuteNonQuery()
            ' AcceptChanges marks the row Unchanged, so the adapter Update below finds no pending
            ' rows to send.
            dRow.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Instructions Error 1", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure the connection is closed here, because Exit Sub skips the second Try and
            ' its Finally.
            cnn.Close()
            Exit Sub
        End Try
        Try
            adaptSML.Update(theTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Instructions Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sums hours over every WOLabor row of the work order: HoursWorked when UseActual is True,
    ''' otherwise HoursNeed. Null values are skipped. For example, actual hours 2.5, null and 1.0
    ''' give 3.5.
    ''' </summary>
    Public Function GetActualManHours(ByVal WorkGuid As Integer, Optional ByVal UseActual As Boolean = True) As Double
        Dim Returned As Double = 0
        ' -1 returns 0 without querying. Other negative ids still run the query.
        If WorkGuid = -1 Then
            GoTo EndThisHours
        End If
        Dim runTotal As Double = 0
        Dim sql As String = "SELECT * FROM WOLabor WHERE WorkID = '" & WorkGuid.ToString & "'"
        Dim danRead As OleDbDataReader = WODataReader(sql)
        If danRead.HasRows Then
            Do While danRead.Read
                ' VB And evaluates both sides. The mode flag alone decides the branch, and the
                ' DBNull test only drops null rows.
                If Not IsDBNull(danRead.Item("HoursWorked")) And UseActual Then
                    runTotal += danRead.Item("HoursWorked")
                ElseIf Not IsDBNull(danRead.Item("HoursNeed")) And Not UseActual Then
                    runTotal += danRead.Item("HoursNeed")
                End If
            Loop
        End If
        danRead.Close()
        Returned = runTotal
EndThisHours:
        Return Returned
    End Function

    ''' <summary>
    ''' The output parameters are reset first, so a missing equipment row or a failed read leaves
    ''' blanks and 0 rather than the caller's old values.
    ''' </summary>
    Public Sub GetAssetInfo(ByRef RecGuid As Integer, ByRef aRef As String, ByRef aSerial As String, ByRef aMaker As String, ByRef aMeter As Integer)
        aRef = ""
        aSerial = ""
        aMaker = ""
        aMeter = 0
        Dim sql As String = "SELECT * FROM Equipment WHERE EquipID = '" & RecGuid.ToString & "'"
        Dim danRead As OleDbDataReader = MainDataReader(sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                If Not IsDBNull(danRead.Item("Reference")) Then
                    aRef = Trim(danRead.Item("Reference"))
                End If
                If Not IsDBNull(danRead.Item("SerialNo")) Then
                    aSerial = Trim(danRead.Item("SerialNo"))
                End If
                If Not IsDBNull(danRead.Item("Manufacturer")) Then
                    aMaker = Trim(danRead.Item("Manufacturer"))
                End If
                If Not IsDBNull(danRead.Item("MeterValue")) Then
                    ' Trim produces text, which the assignment converts back to the Integer
                    ' parameter.
                    aMeter = Trim(danRead.Item("MeterValue"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
    End Sub

    ''' <summary>
    ''' Returns the employee's Name from the main database. The result is an empty string for -1 or
    ''' when there is no match.
    ''' </summary>
    Public Function EmployeeName(ByVal EmployGuid As Integer) As String
        Dim Sql As String = "SELECT * FROM Employees WHERE EmployID = '" & EmployGuid.ToString & "'"
        Dim User As String = ""
        If EmployGuid = -1 Then
            GoTo NoUserName
        End If
        Dim danRead As OleDbDataReader = MainDataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                User = danRead.Item("Name")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
NoUserName:
        Return User
    End Function

    ''' <summary>
    ''' Fills both outputs from one Employees row. Each output stays empty or 0 when its column is
    ''' null or the row is missing.
    ''' </summary>
    Public Sub EmployeeNamePay(ByVal EmployGuid As Integer, ByRef empName As String, ByRef empHourRate As Double)
        Dim Sql As String = "SELECT * FROM Employees WHERE EmployID = '" & EmployGuid.ToString & "'"
        empName = ""
        empHourRate = 0
        If EmployGuid = -1 Then
            GoTo NoNamePay
        End If
        Dim danRead As OleDbDataReader = MainDataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                If Not IsDBNull(danRead.Item("Name")) Then
                    empName = danRead.Item("Name")
                End If
                If Not IsDBNull(danRead.Item("PayRate")) Then
                    empHourRate = danRead.Item("PayRate")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name and Pay", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
NoNamePay:
    End Sub

    ''' <summary>
    ''' Returns UnitPrice from the main Inventory table, or 0 for -1, a missing row or a null price.
    ''' WOPartsCosts calls it once per part line.
    ''' </summary>
    Public Function PartUnitPrice(ByVal PartGuid As Integer) As Double
        Dim Returned As Double
        Dim Sql As String = "SELECT * FROM Inventory WHERE UniqueID = '" & PartGuid.ToString & "'"
        Returned = 0
        If PartGuid = -1 Then
            GoTo EndPartCost
        End If
        Dim danRead As OleDbDataReader = MainDataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                If Not IsDBNull(danRead.Item("UnitPrice")) Then
                    Returned = danRead.Item("UnitPrice")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Part Unit Price", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
EndPartCost:
        Return Returned
    End Function

    ''' <summary>
    ''' Returns Object, so callers receive the raw PayRate column value or the Integer 0. Any
    ''' negative id skips the query.
    ''' </summary>
    Public Function EmployeePayRate(ByVal EmployGuid As Integer) As Object
        Dim Sql As String = "SELECT * FROM Employees WHERE EmployID = '" & EmployGuid.ToString & "'"
        Dim returned As Object = 0
        If EmployGuid < 0 Then
            GoTo NoPayRate
        End If
        Dim danRead As OleDbDataReader = MainDataReader(Sql)
        Try
            If danRead.HasRows Then
                danRead.Read()
                If Not IsDBNull(danRead.Item("PayRate")) Then
                    returned = danRead.Item("PayRate")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name and Pay", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        danRead.Close()
NoPayRate:
        Return returned
    End Function

    ''' <summary>
    ''' Sums, over the work order's labor rows, hours times that employee's pay rate. A row with
    ''' null hours or a rate of 0 or less adds 0. For example, 2 h at 20 plus 1.5 h at 30 gives 85.
    ''' </summary>
    Public Function WOLaborCosts(ByVal WorkGuid As Integer, Optional ByVal UseActual As Boolean = True) As Double
        Dim returned As Double = 0
        If WorkGuid < 0 Then
            GoTo EndLaborCosts
        End If
        Dim lineCost As Double = 0
        Dim Sql As String = "SELECT * FROM WOLabor WHERE WorkID = '" & WorkGuid.ToString & "'"
        Dim PayAmount As Double = 0
        Dim runTotal As Double = 0
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        If danRead.HasRows Then
            While danRead.Read
                lineCost = 0
                ' LaborID is used as the employee key. Each row opens a separate main-database
                ' reader while this work-order reader stays open.
                PayAmount = EmployeePayRate(danRead.Item("LaborID"))
                If UseActual Then
                    If Not IsDBNull(danRead.Item("HoursWorked")) And PayAmount > 0 Then
                        lineCost = danRead.Item("HoursWorked") * PayAmount  '-- get actual cost
                    End If
                Else
                    If Not IsDBNull(danRead.Item("HoursNeed")) And PayAmount > 0 Then
                        lineCost = danRead.Item("HoursNeed") * PayAmount   '-- get estimated cost
                    End If
                End If
                runTotal += lineCost
            End While
        End If
        danRead.Close()
        returned = runTotal
EndLaborCosts:
        Return returned
    End Function

    ''' <summary>
    ''' Sums quantity times unit price over the work order's WOParts rows, using QtyUsed when
    ''' UseActual is True and QtyNeed otherwise. For example, 3 at 4.50 plus 2 at 10 gives 33.50.
    ''' </summary>
    Public Function WOPartsCosts(ByVal WorkGuid As Integer, Optional ByVal UseActual As Boolean = True) As Double
        Dim Returned As Double = 0
        If WorkGuid < 0 Then
            GoTo NoPartsCosts
        End If
        Dim lineCost As Double = 0
        Dim Sql As String = "SELECT * FROM WOParts WHERE WorkID = '" & WorkGuid.ToString & "'"
        Dim runTotal As Double = 0
        Dim PartPrice As Double = 0
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        If danRead.HasRows Then
            While danRead.Read
                lineCost = 0
                ' Each line looks up its price through PartUnitPrice, which returns 0 for -1 or an
                ' unknown part, so such lines add nothing.
                PartPrice = PartUnitPrice(danRead.Item("PartID"))
                If UseActual Then
                    If Not IsDBNull(danRead.Item("QtyUsed")) And PartPrice > 0 Then
                        lineCost = danRead.Item("QtyUsed") * PartPrice '-- get actual cost
                    End If
                Else
                    If Not IsDBNull(danRead.Item("QtyNeed")) And PartPrice > 0 Then
                        lineCost = danRead.Item("QtyNeed") * PartPrice   '-- get estimated Cost
                    End If
                End If
                runTotal += lineCost
            End While
        End If
        danRead.Close()
        Returned = runTotal
NoPartsCosts:
        Return Returned
    End Function

    ''' <summary>
    ''' Writes one EquipLog entry for the asset on the work order, with a title line and a text
    ''' summary of dates, downtime, man-hours, meter value and parts. Returns True only when that
    ''' insert succeeds.
    ''' </summary>
    Public Function SaveToHistory(ByVal WorkGuid As Integer, Optional ByVal HideFeedback As Boolean = False) As Boolean
        Dim Worked As Boolean = False
        If WorkGuid < 0 Then
            GoTo NoTaskSaveHistory
        End If
        '-- get some underlying information first (cost)
        Dim strName As String = ""
        Dim Sql As String = "SELECT * FROM WorkOrders WHERE UniqueID = '" & WorkGuid.ToString & "'"
        Dim newDetail As String
        Dim manHrs As Double
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        If danRead.HasRows Then
            danRead.Read()
            ' Without an AssetID nothing is written and the result stays False. The message is
            ' shown unless HideFeedback is set.
            If Not IsDBNull(danRead.Item("AssetID")) Then
                '-- is there an asset on this record?
                Dim QueryLog As String = "SELECT * FROM EquipLog WHERE EquipID = '" & danRead.Item("AssetID").ToString & "'"
                ' The adapter's select defines the EquipLog columns for the command builder. The
                ' dataset is never filled, so the table holds only the new row.
                Dim danAdapt As OleDbDataAdapter = New OleDbDataAdapter(QueryLog, SafeData.MainConnect)
                Dim danTable As MCMainDataSet = New MCMainDataSet
                Dim nRow As DataRow = danTable.Tables("EquipLog").NewRow
                nRow.BeginEdit()
                If Not IsDBNull(danRead.Item("CompletionDate")) Then
                    ' Completion date is preferred, and the current time is used when the work
                    ' order has none.
                    nRow.Item("Date") = danRead.Item("CompletionDate")
                Else
                    nRow.Item("Date") = Now
                End If
                nRow.Item("LogType") = "Work Order"
                nRow.Item("ParentID") = danRead.Item("UniqueID")
                '-- get some task information for submission
                strName = TaskType(danRead.Item("WOType"))
                If Not IsDBNull(danRead.Item("TaskID")) Then
                    strName += "-" & danRead.Item("TaskID")
                End If
                If Not IsDBNull(danRead.Item("Subject")) Then
                    strName += "-" & danRead.Item("Subject")
                End If
                nRow.Item("Entry") = strName
                '-- get some detail information for logging
                newDetail = "Scheduled Start: "
                If Not IsDBNull(danRead.Item("StartDate")) Then
                    newDetail += FormatDateTime(danRead.Item("StartDate"), DateFormat.ShortDate)
                End If
                If Not IsDBNull(danRead.Item("StartTime")) Then
                    newDetail += " " & danRead.Item("StartTime")
                End If
                newDetail += vbCrLf & "Scheduled End: "
                If Not IsDBNull(danRead.Item("EndDate")) Then
                    newDetail += FormatDateTime(danRead.Item("EndDate"), DateFormat.ShortDate)
                End If
                If Not IsDBNull(danRead.Item("EndTime")) Then
                    newDetail += " " & danRead.Item("EndTime")
                End If
                newDetail += vbCrLf & "Completion Date: "
                If Not IsDBNull(danRead.Item("CompletionDate")) Then
                    newDetail += FormatDateTime(danRead.Item("CompletionDate"), DateFormat.ShortDate)
                End If
                newDetail += vbCrLf
                If Not IsDBNull(danRead.Item("ActualDownTime")) Then
                    newDetail += "Recorded Down Time: " & TimeToString(danRead.Item("ActualDownTime")) & vbCrLf
                End If
                ' Man-hours come from the actual HoursWorked total, and the line is added only
                ' when that total is above 0.
                manHrs = GetActualManHours(WorkGuid)
                If manHrs > 0 Then
                    newDetail += "Recorded Man-Hours: " & FormatNumber(manHrs, 2) & vbCrLf
                End If
                If Not IsDBNull(danRead.Item("MeterValue")) Then
                    newDetail += "Recorded Meter Value: " & FormatNumber(danRead.Item("MeterValue"), 2) & vbCrLf
                End If
                ' Appends the parts block built by PartsUsed, which is empty when there are no
                ' parts and no cost.
                newDetail += PartsUsed(WorkGuid)
                nRow.Item("Details") = newDetail
                nRow.EndEdit()
                danTable.Tables("EquipLog").Rows.Add(nRow)

                Try
                    Dim dCom As OleDbCommandBuilder = New OleDbCommandBuilder(danAdapt)
                    ' The pending change is an added row, so the adapter sends an INSERT, which
                    ' the command builder attached to it generates.
                    danAdapt.UpdateCommand = dCom.GetUpdateCommand()
                    danAdapt.Update(danTable, "EquipLog")
                    danTable.AcceptChanges()
                    Worked = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save To History", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Worked = False
                End Try

            Else
                If Not HideFeedback Then
                    MessageBox.Show("There is no asset assigned to this work order. Action Aborted.", "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
        danRead.Close()

NoTaskSaveHistory:
        Return Worked
    End Function

    ''' <summary>
    ''' Builds the parts section of the history text: a heading, one line per WOParts row, and then
    ''' a total line from WOPartsCosts.
    ''' </summary>
    Private Function PartsUsed(ByVal WorkGuid As Integer) As String
        Dim Returned As String = ""
        If WorkGuid < 0 Then
            GoTo EndPartsUsed
        End If
        '-- get parts usage and costs
        Dim newPart As String = ""
        Dim Sql As String = "SELECT * FROM WOParts WHERE WorkID = '" & WorkGuid.ToString & "'"
        Dim runningTotal As Double = 0
        Dim runChange As Double
        Dim danRead As OleDbDataReader = WODataReader(Sql)
        ' The heading appears only when part rows exist. With no rows and no cost, the result is
        ' an empty string.
        If danRead.HasRows Then
            newPart = vbCrLf & "PARTS USEAGE:" & vbCrLf
            While danRead.Read
                If Not IsDBNull(danRead.Item("QtyUsed")) Then
                    ' A row with a null quantity still gets its description line, without the "Qty
                    ' Used" prefix.
                    newPart += "Qty Used: " & FormatNumber(danRead.Item("QtyUsed")) & ", "
                End If
                If Not IsDBNull(danRead.Item("Description")) Then
                    newPart += Trim(danRead.Item("Description"))
                End If
                newPart += vbCrLf
            End While
        End If
        '-- get parts costs
        runChange = WOPartsCosts(WorkGuid)
        ' The total line is added only when the cost is above 0. For example, a cost of 33.5 adds
        ' "TOTAL PARTS COSTS:" followed by 33.5 in currency format.
        If runChange > 0 Then
            newPart += vbCrLf & "TOTAL PARTS COSTS: " & FormatCurrency(runChange, 2) & vbCrLf
        End If
        Returned = newPart
        danRead.Close()
EndPartsUsed:
        Return Returned
    End Function

End Module
