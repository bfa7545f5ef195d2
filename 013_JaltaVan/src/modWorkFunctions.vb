' Helper routines for a work-order and asset database reached through OleDb. GetTaskTypes fills
' the module-level settings fields and the TaskType array once from the first WOSettings row, or
' loads built-in names and creates that row when none exists. Most lookups open a reader through
' AssetsData, read only the first matching row, show any exception in a message box and return a
' fallback value. Cost and history routines are built from these lookups: WOLaborCosts calls
' EmployeePayRate for each labor row, WOPartsCosts calls PartUnitPrice for each part row, and
' SaveToHistory builds an EquipLog entry from the work order, GetActualManHours and PartsUsed.
' NewTaskID reads the NextWO counter and writes a changed value back, so each call moves that
' counter.
Imports System.Data.OleDb

Module modWorkFunctions
    ''' <summary>
    ''' Has thirteen slots (0 to 12), but GetTaskTypes fills only 0 to 11, in the order of the PM1
    ''' to PM4, Contract1 to Contract2 and WO1 to WO6 columns, so slot 12 stays Nothing.
    ''' </summary>
    Public TaskType(12) As String
    ''' <summary>
    ''' These set* fields are filled by GetTaskTypes from WOSettings. Each one keeps its earlier
    ''' value when its column is null, and none is assigned when the settings row has to be created.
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
    ''' Choose counts from 1, hence the +1. Index 0 gives "None", 8 gives "Every XX Weeks" and 15
    ''' gives "Every XX Years". Any index outside 0 to 15 makes Choose return Nothing.
    ''' </summary>
    Function RecurFrequencies(ByVal FreqIndex As Integer) As String
        Return Choose(FreqIndex + 1, "None", "Every XX Units", "Every XX Days", "XX Days (Mon-Fri)", _
                      "Daily", "Daily (Mon-Fri)", "Weekly", "Bi-Weekly", _
                      "Every XX Weeks", "Monthly", "Bi-Monthly", "Every XX Months", _
                      "Quarterly", "Semi-Annually", "Annually", "Every XX Years")
    End Function
    ''' <summary>
    ''' Index 0 gives "New Request", 9 gives "Completed" and 11 gives "Other". An index outside 0 to
    ''' 11 returns Nothing.
    ''' </summary>
    Function WOStatus(ByVal StatusIndex As Integer) As String
        Return Choose(StatusIndex + 1, "New Request", "Waiting Approval", "Waiting on Parts", "Waiting on Labor", "Waiting on Production", _
                      "Waiting on Contractor", "On Hold (General)", "Ready", "In-Progress", "Completed", "Disapproved", "Other")
    End Function
    ''' <summary>
    ''' Must run before SaveToHistory or any other code that indexes TaskType. Only the first
    ''' WOSettings row is read.
    ''' </summary>
    Sub GetTaskTypes()
        Dim sqlStr As String = "SELECT * FROM WOSettings"
        Dim rsW As OleDbDataReader = AssetsData.WODataReader(sqlStr)
        Dim WOsOK As Boolean
        Try
            ' With no settings row, only TaskType gets defaults in memory. The set* fields are
            ' left as they were, so setDaysInAdvance stays at its prior value rather than the 30
            ' that CreateWOSettings stores.
            If Not rsW.HasRows Then
                'use default, create new w/order info
                TaskType(0) = "Planned Maintenance"  'PM1
                TaskType(1) = "Recurring Inspection"  'PM2
                TaskType(2) = "Recurring Calibration"  'PM3
                TaskType(3) = "Recurring Mini-PM"  'PM4
                TaskType(4) = "Contracted PM"  'Contract1
                TaskType(5) = "Contracted Work Order"  'Contract2
                TaskType(6) = "Safety - Imminent Danger" 'WO1
                TaskType(7) = "Safety - Safety Hazard" 'WO2
                TaskType(8) = "Safety - Safety Concern" 'WO3
                TaskType(9) = "Standard Work Order" 'WO4
                TaskType(10) = "Emergency Repair"   'WO5
                TaskType(11) = "Urgent Repair"   'WO6
                rsW.Close()
                WOsOK = CreateWOSettings()
                rsW.Close()
                ' Exit Sub skips the Close at the end of the routine, because the reader was
                ' already closed here.
                Exit Sub
            Else
                rsW.Read()
                'setup work order types
                TaskType(0) = CStr(rsW("PM1"))
                TaskType(1) = CStr(rsW("PM2"))
                TaskType(2) = CStr(rsW("PM3"))
                TaskType(3) = CStr(rsW("PM4"))
                TaskType(4) = CStr(rsW("Contract1"))
                TaskType(5) = CStr(rsW("Contract2"))
                TaskType(6) = CStr(rsW("WO1"))
                TaskType(7) = CStr(rsW("WO2"))
                TaskType(8) = CStr(rsW("WO3"))
                TaskType(9) = CStr(rsW("WO4"))
                TaskType(10) = CStr(rsW("WO5"))
                TaskType(11) = CStr(rsW("WO6"))
                ' A null DaysAdvance falls back to 30, the same value CreateWOSettings writes into
                ' a new row.
                If Not IsDBNull(rsW("DaysAdvance")) Then
                    setDaysInAdvance = CInt(rsW("DaysAdvance"))
                Else
                    setDaysInAdvance = 30
                End If
                ' Unlike DaysAdvance, the remaining settings have no fallback. When a column is
                ' null, the field keeps whatever value it held before.
                If Not IsDBNull(rsW("DefEnd")) Then
                    setEndTime = CStr(rsW("DefEnd"))
                End If
                If Not IsDBNull(rsW("InServiceOnly")) Then
                    setInServiceOnly = CBool(rsW("InServiceOnly"))
                End If
                If Not IsDBNull(rsW("PMControlNo")) Then
                    setPMControl = CStr(rsW("PMControlNo"))
                End If
                If Not IsDBNull(rsW("WOControlNo")) Then
                    setWOControl = CStr(rsW("WOControlNo"))
                End If
                If Not IsDBNull(rsW("PMOpts")) Then
                    setPMOpts = CStr(rsW("PMOpts"))
                End If
                If Not IsDBNull(rsW("SkipWeekends")) Then
                    setSkipWeekends = CBool(rsW("SkipWeekends"))
                End If
                If Not IsDBNull(rsW("DefStart")) Then
                    setStartTime = CStr(rsW("DefStart"))
                End If
                If Not IsDBNull(rsW("UseAudits")) Then
                    setUseAudit = CBool(rsW("UseAudits"))
                End If
                'new 2.0b
                If Not IsDBNull(rsW("PMUseComments")) Then
                    setUseCustom = CBool(rsW("PMUseComments"))
                End If
                If Not IsDBNull(rsW("User1")) Then
                    setUser1 = CStr(rsW("User1"))
                End If
                If Not IsDBNull(rsW("User2")) Then
                    setUser2 = CStr(rsW("User2"))
                End If
                If Not IsDBNull(rsW("UseDefined")) Then
                    setUseUser = CBool(rsW("UseDefined"))
                End If
                'end new
                If Not IsDBNull(rsW("WOOpts")) Then
                    setWOOpts = CStr(rsW("WOOpts"))
                End If
            End If
        Catch ex As Exception
            ' Read failures are only shown, not returned. The caller cannot tell that TaskType or
            ' the settings may be partly filled.
            MessageBox.Show(ex.Message, "Get Task Types (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rsW.Close()
    End Sub
    ''' <summary>
    ''' Returns the two-digit year and month of Now, a hyphen, then the NextWO value as it was read.
    ''' It then writes NextWO+1 back to the same row, or NextWO-1 when RowBack is set. Example: with
    ''' NextWO 57 the ID ends in "-57" and 58 is stored. With RowBack the ID still ends in "-57",
    ''' but 56 is stored.
    ''' </summary>
    Function NewTaskID(Optional ByVal RowBack As Boolean = False) As String
        'next task id format is YYMM-XXX - where x is 1 to installed 
        Dim sqlString As String = "SELECT * FROM WOSettings"
        Dim retStr As String = "Error"
        Dim testNextID As Integer
        Dim rsW As OleDbDataReader = AssetsData.WODataReader(sqlString)
        Dim settingsID As Integer

        Dim sqlUpdate As String
        Try
            ' An empty WOSettings table gives "Error" and nothing is written. Callers must test
            ' for that literal string.
            If Not rsW.HasRows Then
                retStr = "Error"
                rsW.Close()
                Return retStr
            Else
                rsW.Read() 'read first record
                settingsID = CInt(rsW("SettingsID"))
                If RowBack Then 'Optional parameter set to rollback row - usually due to error
                    ' The arithmetic is late-bound on the column object, so a null NextWO throws
                    ' here. The Catch then returns "Error" before any update.
                    testNextID = CInt(rsW("NextWO") - 1)
                Else
                    testNextID = CInt(rsW("NextWO") + 1)
                End If

                ' The counter is not padded: a NextWO of 7 yields "-7", not "-007".
                retStr = Format(Now(), "yyMM") & "-" & Trim(rsW("NextWO").ToString())

            End If
        Catch ex As Exception
            retStr = "Error"
            MessageBox.Show(ex.Message, "New Task ID (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If rsW IsNot Nothing Then rsW.Close()
            Return retStr
        End Try
        ' The reader is closed before the adapter below opens its own connection to the same
        ' table.
        rsW.Close()
        'must create own record with current date
        'to update next record to autoincrement
        sqlUpdate = "SELECT NextWO, SettingsID FROM WOSettings WHERE SettingsID = " & settingsID.ToString

        Dim daInc As New OleDbDataAdapter(sqlUpdate, AssetsData.WOConnect())
        Dim dsInc As New MCWorkDataSet
        Try
            'Fill DataSet
            daInc.Fill(dsInc, "WOSettings")
            Dim pkID As String = settingsID.ToString
            ' Rows.Find depends on the primary key defined for the WOSettings table in
            ' MCWorkDataSet. A missing row leaves drWS Nothing, and BeginEdit then throws into the
            ' Catch.
            Dim drWS As DataRow = dsInc.Tables("WOSettings").Rows.Find(pkID)
            drWS.BeginEdit()
            drWS("NextWO") = testNextID
            drWS.EndEdit()
            'Retrieves insert, update and delete commands
            Dim cmdBuilder As New OleDbCommandBuilder(daInc)
            'execute update
            daInc.UpdateCommand = cmdBuilder.GetUpdateCommand
            ' The generated UPDATE compares the original column values. If another session changed
            ' NextWO after the Fill, Update throws a concurrency exception and the function
            ' returns "Error" instead of the ID.
            daInc.Update(dsInc, "WOSettings")
            dsInc.AcceptChanges()
        Catch ex As Exception
            ' Here the ID was already built from the read value, but a failed save still replaces
            ' it with "Error", so the counter and the returned ID never disagree.
            retStr = "Error"
            MessageBox.Show(ex.Message, "New Task ID (Save)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return retStr
    End Function

    ''' <summary>
    ''' Has no As clause, so it returns Object. Indexes run 0 to 21: 16 gives "1 day", 19 gives "4
    ''' days" and 20 gives "6 days". Any other index gives Nothing.
    ''' </summary>
    Function WOReminders(ByVal rIndex As Int16)
        Return Choose(rIndex + 1, "None", "5 minutes", "10 minutes", "15 minutes", _
                      "30 minutes", "1 hour", "2 hours", "3 hours", "4 hours", "5 hours", "6 hours", _
                      "7 hours", "8 hours", "9 hours", "10 hours", "11 hours", "1 day", "2 days", _
                      "3 days", "4 days", "6 days", "7 days")
    End Function

    Function InstructionTitle(ByVal InsID As Integer) As String
        'returns instruction title
        Dim sql As String = "SELECT * FROM Instructions WHERE InstructID = " & InsID.ToString
        ' Three outcomes: a matching row returns its Title. An id of 0 or less with no row returns
        ' "". A positive id with no row, or a null Title (CStr throws into the Catch), returns
        ' "Error: unknown".
        InstructionTitle = "Error: unknown"
        If InsID <= 0 Then InstructionTitle = ""
        ' The query still runs for ids of 0 or less; only the fallback text differs.
        Dim rs As OleDbDataReader = AssetsData.WODataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                InstructionTitle = CStr(rs("Title"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Instruction Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Function

    Function GetInstructions(ByVal RecGuid As Integer) As String
        Dim sql As String = "SELECT * FROM Instructions WHERE InstructID = " & RecGuid.ToString
        Dim retStr As String = ""
        Dim rs As OleDbDataReader = AssetsData.WODataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                ' A null Instructions value throws inside CStr, so the message box appears and ""
                ' is returned.
                retStr = CStr(rs("Instructions"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Instructions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
        Return retStr
    End Function
    Function GetPMGroup(ByVal RecGuid As Integer) As String
        ' The id is written as a quoted text literal: 12 becomes '12'. GetRepairCode and
        ' GetAuditGroup build their queries the same way.
        Dim sql As String = "SELECT * FROM PM_Groups WHERE GroupID = '" & RecGuid.ToString & "'"
        Dim retStr As String = ""
        Dim rs As OleDbDataReader = AssetsData.WODataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                retStr = CStr(rs("Title"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PM Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
        Return retStr
    End Function
    Function GetRepairCode(ByVal RecGuid As Integer) As String
        ' Returns "" when no repair code matches or when Description is null.
        Dim sql As String = "SELECT * FROM RepairCodes WHERE RepairID = '" & RecGuid.ToString & "'"
        Dim retStr As String = ""
        Dim rs As OleDbDataReader = AssetsData.WODataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                retStr = CStr(rs("Description"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Repair Code", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
        Return retStr
    End Function
    Function GetAuditGroup(ByVal RecGuid As Integer) As String
        ' Returns the group's Description, not a Title as in GetPMGroup.
        Dim sql As String = "SELECT * FROM AuditGroups WHERE GroupID = '" & RecGuid.ToString & "'"
        Dim retStr As String = ""
        Dim rs As OleDbDataReader = AssetsData.WODataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                retStr = CStr(rs("Description"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get PM Group", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
        Return retStr
    End Function
    ''' <summary>
    ''' Builds one WOSettings row in a fresh typed dataset and inserts it through a command builder.
    ''' The SELECT is used only to derive the INSERT; nothing is filled. Returns True only when the
    ''' insert succeeds.
    ''' </summary>
    Function CreateWOSettings() As Boolean
        'only used when work order settings record does not exist
        CreateWOSettings = False

        Dim dsTrial As New MCWorkDataSet
        Dim drTrial As DataRow
        ' NewRow takes its columns from the WOSettings table schema in MCWorkDataSet. Adding the
        ' row later puts it in the Added state, so Update sends an INSERT.
        drTrial = dsTrial.Tables("WOSettings").NewRow
        drTrial.BeginEdit()
        ' The ID counter starts at 1, so the first NewTaskID call returns an ID ending in "-1" and
        ' stores 2.
        drTrial("NextWO") = 1
        drTrial("DaysAdvance") = 30
        ' These are twenty-character flag strings. The defaults set the first nine positions of
        ' PMOpts and WOOpts to 1 and every position of MiscOpts to 0. GetTaskTypes copies PMOpts
        ' and WOOpts into setPMOpts and setWOOpts.
        drTrial("PMOpts") = "11111111100000000000"
        drTrial("WOOpts") = "11111111100000000000"
        drTrial("MiscOpts") = "00000000000000000000"
        drTrial("DefStart") = "8:00 AM"
        drTrial("DefEnd") = "5:00 PM"
        drTrial("PMComments") = "Comments"
        drTrial("PMUseComments") = False
        drTrial("UseDefined") = False
        drTrial("InServiceOnly") = False
        drTrial("SkipWeekends") = False
        drTrial("UseAudits") = False
        drTrial("PM1") = "Planned Maintenance"
        drTrial("PM2") = "Recurring Inspection"
        drTrial("PM3") = "Recurring Calibration"
        drTrial("PM4") = "Recurring Mini-PM"
        drTrial("Contract1") = "Contracted PM"
        drTrial("Contract2") = "Contracted Work Order"
        drTrial("WO1") = "Safety - Imminent Danger"
        drTrial("WO2") = "Safety - Safety Hazard"
        drTrial("WO3") = "Safety - Safety Concern"
        drTrial("WO4") = "Standard Work Orders"
        drTrial("WO5") = "Emergency Repair"
        drTrial("WO6") = "Urgent Repair"
        drTrial.EndEdit()
        dsTrial.Tables("WOSettings").Rows.Add(drTrial)
        Try
            Dim newCn As String = AssetsData.WOConnect()
            Dim saveStr As String = "SELECT * FROM WOSettings "
            Dim daSave As New OleDbDataAdapter(saveStr, newCn)
            Dim cbSave As New OleDbCommandBuilder(daSave)
            daSave.InsertCommand = cbSave.GetInsertCommand
            daSave.Update(dsTrial, "WOSettings")
            ' After a successful insert, AcceptChanges marks the row as Unchanged. The dataset is
            ' discarded when the function returns.
            dsTrial.AcceptChanges()
            CreateWOSettings = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create WO Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CreateWOSettings = False
        End Try
    End Function

    ''' <summary>
    ''' Returns three labelled lines: "Work Order Information:", Task ID, Start Date in short-date
    ''' form, and Subject. Returns "error" when no work order matches, or when the Catch fires, for
    ''' example because CDate is given a null StartDate.
    ''' </summary>
    Function TaskInformation(ByVal WorkID As Integer) As String
        Dim sql As String = "SELECT * FROM WorkOrders WHERE UniqueID = " & WorkID.ToString
        TaskInformation = "error"
        If WorkID < 0 Then TaskInformation = "error"
        Dim wInfo As String
        Dim rsW As OleDbDataReader = AssetsData.WODataReader(sql)
        Try
            If Not rsW.HasRows Then
                rsW.Close()
                Exit Function
            Else
                rsW.Read() 'read first record
                wInfo = "Work Order Information: " & vbNewLine & vbNewLine
                wInfo = wInfo & "Task ID: " & rsW("TaskID") & vbNewLine
                wInfo = wInfo & "Start Date: " & FormatDateTime(CDate(rsW("StartDate")), DateFormat.ShortDate) & vbNewLine & "Subject: "
                wInfo += rsW("Subject")
                TaskInformation = wInfo
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Task Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rsW.Close()
    End Function

    ''' <summary>
    ''' Returns True when no work order other than WorkUid uses IDtoCheck as its TaskID. Rows
    ''' belonging to WorkUid itself are allowed. Example: if only order 5 has the ID, checking for
    ''' order 5 gives True, and checking for order 8 gives False.
    ''' </summary>
    Function UniqueTaskID(ByVal IDtoCheck As String, ByVal WorkUid As Integer) As Boolean
        'takes a task id value and checks for uniqueness
        UniqueTaskID = False
        Dim rsU As OleDbDataReader
        Dim sqlStr As String
        ' A negative WorkUid or a blank ID shows a message and returns False without querying.
        If WorkUid < 0 Then
            MessageBox.Show("There is no work order supplied to test the Task ID against.", "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        If Trim(IDtoCheck) = "" Then
            MessageBox.Show("There is no valid 'Task ID' supplied to test against.", "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If
        ' OleDb binds "?" placeholders by position, so the "@TaskID" name below is ignored and
        ' only the order matters.
        sqlStr = "SELECT * FROM WorkOrders WHERE TaskID = ?"
        Dim cnU As New OleDbConnection(AssetsData.WOConnect())
        Dim cmU As New OleDbCommand(sqlStr, cnU)
        cmU.Parameters.AddWithValue("@TaskID", IDtoCheck)
        cnU.Open()
        ' CloseConnection means that closing rsU also closes cnU. Each exit path must close the
        ' reader or the connection stays open.
        rsU = cmU.ExecuteReader(CommandBehavior.CloseConnection)
        If rsU.HasRows Then
            Try
                While rsU.Read
                    ' Late-bound comparison of the column with the integer. The first row owned by
                    ' a different work order returns False at once.
                    If rsU("UniqueID") <> WorkUid Then
                        rsU.Close()
                        Exit Function
                    End If
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        rsU.Close()
        UniqueTaskID = True
    End Function
    ''' <summary>
    ''' Reads from the main database through MainDataReader, not from the work-order database. CInt
    ''' rounds to even, so a stored 12.5 returns 12 and 13.5 returns 14. A missing row returns 0,
    ''' and a null meter value makes CInt throw into the Catch, which also leaves 0.
    ''' </summary>
    Function EquipMeterValue(ByVal RecUid As Integer) As Integer
        'retrieves the current assets meter value (decimal) - used with PMs
        Dim sql As String = "SELECT * FROM Equipment WHERE EquipID = " & RecUid.ToString
        EquipMeterValue = 0
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                EquipMeterValue = CInt(rs("MeterValue"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Meter Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Function
    ''' <summary>
    ''' Returns the trimmed Reference, or "" when the asset is missing, the value is null, or the
    ''' read fails.
    ''' </summary>
    Function EquipReference(ByVal RecGuid As Integer) As String
        'retrieves the current asset's reference number
        Dim sql As String = "SELECT * FROM Equipment WHERE EquipID = " & RecGuid.ToString
        Dim retStr As String = "" 'default to nothing
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then

                rs.Read()
                If Not IsDBNull(rs("Reference")) Then
                    retStr = Trim(CStr(rs("Reference")))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
        Return retStr
    End Function
    Sub AddEditInstructions(ByVal InsType As Int16)
    End Sub
    ''' <summary>
    ''' Loads the instruction row, then changes it with an explicit UPDATE command on a separate
    ''' connection.
    ''' </summary>
    Sub UpdateInstructions(ByVal InstructGuid As Integer, ByVal NewInstructions As String)
        'experimental instructions table update
        Dim newCn As String = AssetsData.WOConnect()
        ' This uses a named placeholder, but OleDb binds by position, so the single parameter
        ' added below fills it.
        Dim sqlnew As String = "SELECT InstructID,  Instructions FROM Instructions WHERE InstructID = @InstructID"
        Dim sqlUpd As String = "UPDATE Instructions  " & _
            "SET InstructID = @InstructID_New, Instructions = @Instructions_New " & _
            "WHERE InstructID = " & InstructGuid.ToString
        Dim cn As OleDbConnection
        Dim cm As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim dr As DataRow
        da = New OleDbDataAdapter(sqlnew, newCn)
        da.SelectCommand.Parameters.AddWithValue("InstructID", InstructGuid)
        Dim dt = New DataTable("Instructions")
        da.Fill(dt)

        'need connection for command object
        cn = New OleDbConnection(newCn)
        'command object
        cm = New OleDbCommand(sqlUpd, cn)
        ' This line is outside any Try. If no instruction matches, Rows(0) throws and the
        ' exception reaches the caller with nothing written.
        dr = dt.Rows(0)
        dr("Instructions") = NewInstructions
        dr("InstructID") = InstructGuid
        'parameters
        cm.Parameters.AddWithValue("@InstructID_New", dr("InstructID"))
        cm.Parameters.AddWithValue("@Instructions_New", dr("Instructions"))
        ' The connection opens outside the Try blocks. It is closed in the first Catch and in the
        ' Finally.
        cn.Open()


        Try
            cm.ExecuteNonQuery()
            ' AcceptChanges marks the row as Unchanged, so the da.Update call below finds no
            ' pending change and sends no command.
            dr.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Instructions Error 1", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            Exit Sub
        End Try
        Try
            da.Update(dt)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Instructions Error 2", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Adds up HoursWorked when UseActual is True, or HoursNeed otherwise, over every WOLabor row
    ''' of the order, skipping nulls. Example: 2.5, null and 1.5 give 4.0. A negative WorkID returns
    ''' 0. There is no Try, so read errors reach the caller.
    ''' </summary>
    Function GetActualManHours(ByVal WorkID As Integer, Optional ByVal UseActual As Boolean = True) As Double
        GetActualManHours = 0
        If WorkID < 0 Then Exit Function
        'assign default values
        Dim sumHours As Double = 0
        Dim rs As OleDbDataReader
        Dim Sqlstr As String
        'walk through the work order labor records
        Sqlstr = "SELECT * FROM WOLabor WHERE WorkID = " & WorkID.ToString
        rs = AssetsData.WODataReader(Sqlstr)
        If rs.HasRows Then
            While rs.Read
                'check for null value in hours data
                If Not IsDBNull(rs("HoursWorked")) And UseActual = True Then
                    sumHours += rs("HoursWorked")
                ElseIf Not IsDBNull(rs("HoursNeed")) And Not UseActual Then
                    sumHours += rs("HoursNeed")
                End If
            End While
        End If
        rs.Close()
        Return sumHours
    End Function
    ''' <summary>
    ''' Resets all four outputs first, so a missing asset or a failed read leaves "", "", "" and 0.
    ''' RecID is ByRef but is never changed.
    ''' </summary>
    Sub GetAssetInfo(ByRef RecID As Integer, ByRef aRef As String, ByRef aSerial As String, ByRef aMaker As String, ByRef aMeter As Integer)
        'retrieves the current asset's information
        aRef = ""
        aSerial = ""
        aMaker = ""
        aMeter = 0
        Dim sql As String = "SELECT * FROM Equipment WHERE EquipID = " & RecID.ToString
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                If Not IsDBNull(rs("Reference")) Then
                    aRef = Trim(CStr(rs("Reference")))
                End If
                If Not IsDBNull(rs("SerialNo")) Then
                    aSerial = Trim(CStr(rs("SerialNo")))
                End If
                If Not IsDBNull(rs("Manufacturer")) Then
                    aMaker = Trim(CStr(rs("Manufacturer")))
                End If
                If Not IsDBNull(rs("MeterValue")) Then
                    ' The meter goes through CStr and then CInt, so a stored "12.6" becomes 13,
                    ' parsed with the current culture.
                    aMeter = CInt(Trim(CStr(rs("MeterValue"))))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Asset Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Sub

    ''' <summary>
    ''' Returns "" for a negative id, a missing employee, or a null Name (CStr throws into the
    ''' Catch).
    ''' </summary>
    Function EmployeeName(ByVal EmployUid As Integer) As String
        Dim sql As String = "SELECT * FROM Employees WHERE EmployID = " & EmployUid.ToString
        EmployeeName = ""
        If EmployUid < 0 Then Exit Function
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                EmployeeName = CStr(rs("Name"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Function

    ''' <summary>
    ''' Both outputs are reset before the negative-id check, so every early exit leaves "" and 0.
    ''' </summary>
    Sub EmployeeNamePay(ByVal EmployUid As Integer, ByRef empName As String, ByRef empHourRate As Double)
        Dim sql As String = "SELECT * FROM Employees WHERE EmployID = " & EmployUid.ToString
        empName = ""
        empHourRate = 0
        If EmployUid < 0 Then Exit Sub
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                If Not IsDBNull(rs("Name")) Then
                    empName = CStr(rs("Name"))
                End If
                If Not IsDBNull(rs("PayRate")) Then
                    empHourRate = CDbl(rs("PayRate"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name and Pay", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Sub
    ''' <summary>
    ''' Returns 0 for a negative id, a missing part or a null price. WOPartsCosts treats 0 as "no
    ''' cost".
    ''' </summary>
    Function PartUnitPrice(ByVal PartUid As Integer) As Double
        Dim sql As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartUid.ToString
        PartUnitPrice = 0
        If PartUid < 0 Then Exit Function
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                If Not IsDBNull(rs("UnitPrice")) Then
                    PartUnitPrice = CDbl(rs("UnitPrice"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Part Unit Price", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Function
    ''' <summary>
    ''' Has no As clause, so it returns Object, either the raw PayRate value or 0. Unlike
    ''' EmployeeName, an id of 0 also returns 0 without querying.
    ''' </summary>
    Function EmployeePayRate(ByVal Employuid As Integer)
        Dim sql As String = "SELECT * FROM Employees WHERE EmployID = " & Employuid.ToString
        EmployeePayRate = 0
        If Employuid <= 0 Then Exit Function
        Dim rs As OleDbDataReader = AssetsData.MainDataReader(sql)
        Try
            If rs.HasRows Then
                rs.Read()
                If Not IsDBNull(rs("PayRate")) Then
                    EmployeePayRate = rs("PayRate")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Get Employee Name and Pay", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rs.Close()
    End Function

    ''' <summary>
    ''' For each WOLabor row, looks up the pay rate of LaborID and multiplies it by HoursWorked
    ''' (UseActual) or HoursNeed. Example: 3 hours at 20 plus 2 hours for an employee with no rate
    ''' gives 60.
    ''' </summary>
    Function WOLaborCosts(ByVal WorkUid As Integer, Optional ByVal UseActual As Boolean = True) As Double
        'returns the total cost for a work order's labor
        WOLaborCosts = 0
        If WorkUid < 0 Then Exit Function
        Dim sumCost As Double = 0
        Dim rs As OleDbDataReader
        Dim Sqlstr As String
        Dim cTally As Double
        Dim hasPay As Double
        Dim hasTally As Double
        'set default values
        hasPay = 0
        hasTally = 0
        'walk through the work order labor records
        Sqlstr = "SELECT * FROM WOLabor WHERE WorkID = " & WorkUid.ToString
        rs = AssetsData.WODataReader(Sqlstr)
        If rs.HasRows Then
            While rs.Read
                ' Each labor row opens a separate reader on the main database while rs is still
                ' open on the work-order database. A null LaborID makes CInt throw to the caller,
                ' because there is no Try.
                hasPay = CDbl(EmployeePayRate(CInt(rs("LaborID"))))
                cTally = 0 'reset for this cycle
                If UseActual Then
                    'check for null value in hours data
                    If Not IsDBNull(rs("HoursWorked")) And hasPay > 0 Then
                        cTally = rs("HoursWorked") * hasPay
                    End If
                Else
                    'check for null value in hours data
                    If Not IsDBNull(rs("HoursNeed")) And hasPay > 0 Then
                        cTally = rs("HoursNeed") * hasPay
                    End If
                End If
                hasTally += cTally
            End While
        End If
        rs.Close()
        Return hasTally
    End Function
    ''' <summary>
    ''' Adds QtyUsed (UseActual) or QtyNeed times the part's unit price over the order's WOParts
    ''' rows. Example: 4 used at 2.50 plus 1 used of an unpriced part gives 10.
    ''' </summary>
    Function WOPartsCosts(ByVal WorkUid As Integer, Optional ByVal UseActual As Boolean = True) As Double
        'returns the total cost for a work order's parts 
        WOPartsCosts = 0
        If WorkUid < 0 Then Exit Function
        Dim rs As OleDbDataReader
        Dim Sqlstr As String
        Dim cTally As Double
        Dim hasUnit As Double
        Dim hasTally As Double
        'set default values
        hasUnit = 0
        hasTally = 0
        'walk through the work order part records
        Sqlstr = "SELECT * FROM WOParts WHERE WorkID = " & WorkUid.ToString
        rs = AssetsData.WODataReader(Sqlstr)
        If rs.HasRows Then
            While rs.Read
                cTally = 0 'reset for this cycle
                ' A null PartID makes CInt throw to the caller. A part missing from Inventory
                ' prices at 0 and contributes nothing.
                hasUnit = PartUnitPrice(CInt(rs("PartID")))
                If UseActual Then
                    'check for null value in quantity data
                    If Not IsDBNull(rs("QtyUsed")) And hasUnit > 0 Then
                        cTally = rs("QtyUsed") * hasUnit
                    End If
                Else
                    'check for null value in quantity data
                    If Not IsDBNull(rs("QtyNeed")) And hasUnit > 0 Then
                        cTally = rs("QtyNeed") * hasUnit
                    End If
                End If
                hasTally += cTally
            End While
        End If
        rs.Close()
        Return hasTally
    End Function

    ''' <summary>
    ''' Writes one EquipLog row for the work order's asset and returns True only when that insert
    ''' succeeds. A missing work order, or an id of 0 or less, returns False with no message. A
    ''' missing AssetID shows a message unless HideFeedback is set.
    ''' </summary>
    Function SaveToHistory(ByVal WorkUid As Integer, Optional ByVal HideFeedback As Boolean = False) As Boolean
        'tasked with generating corrective maintenance (or possibly inspection) history for a work order
        'entry into equipment records
        SaveToHistory = False
        If WorkUid <= 0 Then Exit Function
        Dim rs As OleDbDataReader
        Dim sqlStr As String
        Dim logMemo As String
        logMemo = ""
        'create equipment history record
        sqlStr = "SELECT * FROM WorkOrders WHERE UniqueID = " & WorkUid.ToString
        rs = AssetsData.WODataReader(sqlStr)
        If rs.HasRows Then
            rs.Read()
            If Not IsDBNull(rs("AssetID")) Then
                Dim prevHr As Double
                ' The adapter is never filled. Its SELECT only lets OleDbCommandBuilder derive the
                ' INSERT into EquipLog.
                Dim sql2 = "SELECT * FROM EquipLog WHERE EquipID = " & rs("AssetID").ToString
                'create data adapter
                Dim daEquip As New OleDbDataAdapter(sql2, AssetsData.MainConnect())
                'create the work orders dataset object
                Dim dsWorkOrs As New MCMainDataSet
                Dim drWorkOrs As DataRow
                drWorkOrs = dsWorkOrs.Tables("EquipLog").NewRow
                drWorkOrs.BeginEdit()
                If Not IsDBNull(rs("CompletionDate")) Then
                    ' The log date is the completion date when one is recorded, otherwise the
                    ' moment of saving.
                    drWorkOrs("Date") = rs("CompletionDate")
                Else
                    drWorkOrs("Date") = Now()
                End If
                drWorkOrs("LogType") = "Work Order"
                drWorkOrs("ParentID") = rs("UniqueID")
                ' WOType indexes TaskType, so it must lie within 0 to 12, and GetTaskTypes must
                ' have run first. A bad value closes the reader and raises to the caller.
                Try
                    logMemo = TaskType(CInt(rs("WOType")))
                Catch
                    rs.Close()
                    Throw
                End Try
                If Not IsDBNull(rs("TaskID")) Then
                    ' Entry joins the task-type name, TaskID and Subject with hyphens, dropping
                    ' null parts. Example: "Emergency Repair-17-Pump seal".
                    logMemo += "-" & rs("TaskID")
                End If
                If Not IsDBNull(rs("Subject")) Then
                    logMemo += "-" & rs("Subject")
                End If
                drWorkOrs("Entry") = logMemo
                ' logMemo is reused for the Details text after Entry has been stored. The
                ' scheduled lines always appear, even when their dates are null.
                logMemo = "Scheduled Start: "
                If Not IsDBNull(rs("StartDate")) Then
                    logMemo += FormatDateTime(rs("StartDate"), DateFormat.ShortDate)
                End If
                If Not IsDBNull(rs("StartTime")) Then
                    logMemo += " " & rs("StartTime")
                End If
                logMemo += vbNewLine & "Scheduled End: "
                If Not IsDBNull(rs("EndDate")) Then
                    logMemo += FormatDateTime(rs("EndDate"), DateFormat.ShortDate)
                End If
                If Not IsDBNull(rs("EndTime")) Then
                    logMemo += " " & rs("EndTime")
                End If
                logMemo += vbNewLine & "Completion Date: "
                If Not IsDBNull(rs("CompletionDate")) Then
                    logMemo += FormatDateTime(rs("CompletionDate"), DateFormat.ShortDate)
                End If
                logMemo += vbNewLine
                If Not IsDBNull(rs("ActualDownTime")) Then
                    ' CInt rounds the stored down time before TimeToString formats it. Only this
                    ' call on a new renteZo.printWO instance is shown.
                    logMemo += "Recorded Down Time: " & (New renteZo.printWO).TimeToString(CInt(rs("ActualDownTime"))) & vbNewLine
                End If
                ' This total always uses actual hours (the default UseActual), and the line is
                ' omitted when the total is 0.
                prevHr = GetActualManHours(WorkUid)
                If prevHr > 0 Then
                    logMemo += "Recorded Man-Hours: " & FormatNumber(prevHr, 2) & vbNewLine
                End If

                If Not IsDBNull(rs("MeterValue")) Then
                    logMemo += "Recorded Meter Value: " & FormatNumber(rs("MeterValue"), 2) & vbNewLine
                End If
                ' PartsUsed opens another reader on the same work order while rs is still open,
                ' and appends its parts block to the details.
                logMemo += PartsUsed(WorkUid)
                drWorkOrs("Details") = logMemo
                drWorkOrs.EndEdit()
                dsWorkOrs.Tables("EquipLog").Rows.Add(drWorkOrs)
                'Retrieves insert, update and delete commands
                Try
                    'part c - write changes
                    Dim cmdBuilder As New OleDbCommandBuilder(daEquip)
                    daEquip.InsertCommand = cmdBuilder.GetInsertCommand
                    daEquip.Update(dsWorkOrs, "EquipLog")
                    dsWorkOrs.AcceptChanges()
                    SaveToHistory = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save To History", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    SaveToHistory = False
                End Try

            Else
                If Not HideFeedback Then
                    MessageBox.Show("There is no asset assigned to this work order. Action Aborted.", "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
        ' Reached on every path except the rethrow above, which closes the reader before it
        ' raises.
        rs.Close()
    End Function

    ''' <summary>
    ''' Builds the parts block for SaveToHistory. If any parts exist, it writes a "PARTS USEAGE:"
    ''' header and one line per part ("Qty Used: n, description"), then a total line when
    ''' WOPartsCosts is above 0. With no parts and no cost it returns "".
    ''' </summary>
    Private Function PartsUsed(ByVal WorkUid As Integer) As String
        PartsUsed = ""
        If WorkUid < 0 Then Exit Function
        Dim rs As OleDbDataReader
        Dim Sqlstr As String
        Dim ret As String
        Dim sumCost As Double
        'set default values
        ret = ""
        sumCost = 0
        'search for parts
        Sqlstr = "SELECT * FROM WOParts WHERE WorkID = " & WorkUid.ToString
        rs = AssetsData.WODataReader(Sqlstr)
        If rs.HasRows Then
            ret = vbNewLine & "PARTS USEAGE:" & vbNewLine
            While rs.Read()
                If Not IsDBNull(rs("QtyUsed")) Then
                    ' FormatNumber with -1 takes the number of decimals from the regional
                    ' settings, so the same quantity can print differently on other machines.
                    ret = ret & "Qty Used: " & FormatNumber(rs("QtyUsed"), -1) & ", "
                End If
                If Not IsDBNull(rs("Description")) Then
                    ret += Trim(CStr(rs("Description")))
                End If
                ret += vbNewLine
            End While
        End If
        ' WOPartsCosts uses its default UseActual=True, so the total is based on QtyUsed, matching
        ' the quantities listed above.
        sumCost = WOPartsCosts(WorkUid)
        If sumCost > 0 Then
            ret += vbNewLine & "TOTAL PARTS COSTS: " & FormatCurrency(sumCost, 2) & vbNewLine
        End If
        PartsUsed = ret
        rs.Close()

    End Function

End Module
