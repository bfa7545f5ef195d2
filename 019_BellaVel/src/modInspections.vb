Module modInspections
    ''' <summary>
    ''' Assigned anew on every InspectNewCopy call and read by OnRowUpdated during that call's save,
    ''' so the identity query runs on the same connection as the insert.
    ''' </summary>
    Private connection As OleDb.OleDbConnection = Nothing
    ''' <summary>
    ''' Choose is 1-based, so index 0 gives "None" and 14 gives "Every XX Years", and any index
    ''' outside 0 to 14 makes Choose return Nothing. These strings are the keys GetNewDate's Select
    ''' Case matches, so renaming one stops date generation for rows whose RecurranceInfo holds it.
    ''' </summary>
    Public Function SafeFrequencies(ByVal FreqIndex As Integer) As String

        'Value appears also in Add/Edit Inspection Template

        SafeFrequencies = Choose(FreqIndex + 1, _
        "None", _
        "Every XX Days", _
        "XX Days (Mon-Fri)", _
        "Daily", _
        "Daily (Mon-Fri)", _
        "Weekly", _
        "Bi-Weekly", _
        "Every XX Weeks", _
        "Monthly", _
        "Bi-Monthly", _
        "Every XX Months", _
        "Quarterly", _
        "Semi-Annually", _
        "Annually", _
        "Every XX Years")

    End Function
    ''' <summary>
    ''' Index 0 is "Ready", the Status value InspectNewCopy writes on a fresh copy; indexes outside
    ''' 0 to 3 return Nothing.
    ''' </summary>
    Public Function SafeStatus(ByVal StatusIndex As Integer) As String
        SafeStatus = Choose(StatusIndex + 1, _
        "Ready", _
        "On Hold", _
        "Completed", _
        "Canceled")
    End Function

    ''' <summary>
    ''' Advances OldDate by one recurrence step chosen by the trimmed frequency text, using
    ''' Intervals only for the XX variants, e.g. "Every XX Weeks" with Intervals 3 adds 21 days.
    ''' Month steps go through DateAdd, which clamps to the last day of a shorter month. An XX
    ''' variant with Intervals 0 returns OldDate unchanged, which GenerateNewInspections treats as
    ''' nothing to generate.
    ''' </summary>
    Private Function GetNewDate(ByVal Recurr As String, ByVal OldDate As Date, ByVal Intervals As Integer, Optional ByVal SkipWeekends As Boolean = False) As Date
        Select Case Trim(Recurr)
            Case "None"
                GetNewDate = OldDate
            ' Ignores Intervals and always adds two years.
            Case "Every XX Meters" 'Saves for Later Use As Well
                GetNewDate = DateAdd(DateInterval.Year, 2, OldDate)
            Case "Every XX Days"
                GetNewDate = DateAdd(DateInterval.Day, Intervals, OldDate)
            ' Same arithmetic as "Every XX Days"; only the weekend shift below sets the Mon-Fri
            ' variants apart.
            Case "XX Days (Mon-Fri)"
                GetNewDate = DateAdd(DateInterval.Day, Intervals, OldDate)
            Case "Daily"
                GetNewDate = DateAdd(DateInterval.Day, 1, OldDate)
            Case "Daily (Mon-Fri)"
                GetNewDate = DateAdd(DateInterval.Day, 1, OldDate)
            Case "Weekly"
                GetNewDate = DateAdd(DateInterval.WeekOfYear, 1, OldDate)
            Case "Bi-Weekly"
                GetNewDate = DateAdd(DateInterval.WeekOfYear, 2, OldDate)
            Case "Every XX Weeks"
                GetNewDate = DateAdd(DateInterval.WeekOfYear, Intervals, OldDate)
            Case "Monthly"
                GetNewDate = DateAdd(DateInterval.Month, 1, OldDate)
            Case "Bi-Monthly"
                GetNewDate = DateAdd(DateInterval.Month, 2, OldDate)
            Case "Every XX Months"
                GetNewDate = DateAdd(DateInterval.Month, Intervals, OldDate)
            Case "Quarterly"
                GetNewDate = DateAdd(DateInterval.Quarter, 1, OldDate)
            Case "Semi-Annually"
                ' Two quarters, i.e. six months.
                GetNewDate = DateAdd(DateInterval.Quarter, 2, OldDate)
            Case "Annually"
                GetNewDate = DateAdd(DateInterval.Year, 1, OldDate)
            Case "Every XX Years"
                GetNewDate = DateAdd(DateInterval.Year, Intervals, OldDate)
            ' Unknown text returns OldDate without the weekend shift, so the caller sees no change
            ' and creates no copy.
            Case Else
                MessageBox.Show("Invalid Recurring Frequency Entered.", "Function: GetNewDate", MessageBoxButtons.OK, MessageBoxIcon.Information)
                GetNewDate = OldDate
                Exit Function
        End Select

        ' Rolls a weekend result forward to Monday: Saturday gets two days, Sunday one. E.g.
        ' "Daily (Mon-Fri)" from a Friday lands on Saturday and becomes Monday.
        If SkipWeekends = True Or Recurr = "XX Days (Mon-Fri)" Or Recurr = "Daily (Mon-Fri)" Then
            If Weekday(GetNewDate, vbSunday) = vbSunday Then
                GetNewDate = DateAdd(DateInterval.Day, 1, GetNewDate)
            ElseIf Weekday(GetNewDate, vbSunday) = vbSaturday Then
                GetNewDate = DateAdd(DateInterval.Day, 2, GetNewDate)
            End If
        End If
    End Function

    ''' <summary>
    ''' Copies the Inspections row FromID into a new row and returns the new InspectionID, or -1
    ''' when opening, reading or saving fails or no source row exists. With NewRec True the copy
    ''' becomes a fresh pending occurrence: new Reference, StartDate newStart, Status 0, Generated
    ''' False, a blank comment, no inspectors and no completion data. With NewRec False the other
    ''' fields are copied as they are, and EndDate takes the source's DateInspected.
    ''' </summary>
    Public Function InspectNewCopy(ByVal NewRec As Boolean, ByVal newStart As Date, ByVal newEnd As Date, ByVal FromID As Integer) As Integer
        Const ErrorValue As Integer = -1
        Dim returnValue As Integer = ErrorValue
        'Purpose:   Generate a New InspectID(EventID) on the Same Job (Identied by JobNumber(EventID))
        '           will return -1 upon failure
        'NewRec   - Is This Pasting a New Record (True) or Updating Next Expected date on existing job?
        'newStart - new starting date This Pulls the Current Inspection Rec
        'newEnd   - new ending date been superceded by "StartDate"
        'FromID   - ID of inspection record - This contains information replicated to the new record.
        Dim sqlConnection As String = SafeData.SafeConnect()
        connection = New OleDb.OleDbConnection(sqlConnection)

        Try
            connection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Inspection New Copy (Open)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return returnValue
        End Try

        Dim myCommand As OleDb.OleDbCommand = New OleDb.OleDbCommand()
        Dim LastError As String = ""


        myCommand.Connection() = connection
        myCommand.CommandText = "SELECT * FROM Inspections"


        ' Reads only the schema (KeyInfo) to learn the base column names in order; oName has one
        ' extra slot because a VB array bound is the upper index.
        Dim reader As OleDb.OleDbDataReader = myCommand.ExecuteReader(CommandBehavior.KeyInfo)
        Dim table As DataTable = reader.GetSchemaTable()
        Dim oColumns As Integer = reader.FieldCount
        Dim oName(oColumns) As String
        Dim i As Integer = 0
        For Each row As DataRow In table.Rows
            oName(i) = row("BaseColumnName").ToString
            i = i + 1
        Next
        reader.Close()
        'Section: Create a New Row

        Dim sql As String = "SELECT * FROM Inspections WHERE InspectionID = " & FromID.ToString
        Dim command As New OleDb.OleDbCommand(sql, connection)
        ' Holds the source row; it stays open while the adapter fills the dataset and is read once
        ' below.
        Dim sqlread As OleDb.OleDbDataReader = command.ExecuteReader()

        'Create an empty dataset to hold the results.
        Dim ds As ObmeRelDataSet = New ObmeRelDataSet
        'Fill a dataset with data, using a data adapter.
        Dim myOleDbCommand As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM Inspections", connection)
        myOleDbCommand.CommandTimeout = 30

        Dim da As New OleDb.OleDbDataAdapter
        da.SelectCommand = myOleDbCommand
        ' Loads the whole Inspections table so the new row takes the table's schema and the
        ' adapter can later insert it.
        da.Fill(ds, "Inspections")
        Dim nuKey As Integer = -1
        Try
            Dim dr As DataRow
            If sqlread.HasRows Then
                sqlread.Read()
                dr = ds.Tables("Inspections").NewRow
                dr.BeginEdit()
                Dim j As Integer = 0
                For j = 0 To oColumns - 1

                    ' Refreshed on every column so the message in the Catch names the source
                    ' Reference when it has one.
                    If Not IsDBNull(sqlread("Reference")) Then
                        LastError = "There was a problem generating a new inspection for Reference: " & sqlread("Reference") & ControlChars.CrLf & ControlChars.CrLf
                    Else
                        LastError = ""
                    End If

                    Select Case oName(j)
                        ' Left unset so the database assigns the autonumber; OnRowUpdated writes
                        ' it back after the insert.
                        Case "InspectionID"
                        Case "Reference"
                            If NewRec = True Then
                                dr("Reference") = modSafety.NewIncidentID(False, True)
                            Else
                                dr("Reference") = sqlread("Reference")
                            End If
                        Case "StartDate"
                            If NewRec = True Then
                                dr("StartDate") = newStart
                            Else
                                dr("StartDate") = sqlread("StartDate")
                            End If
                        Case "DateInspected"
                            ' A new occurrence has not been inspected yet; a copy with NewRec
                            ' False carries the inspection date into EndDate.
                            If NewRec = True Then
                            Else
                                dr("EndDate") = sqlread("DateInspected")
                            End If
                        Case "Status"
                            If NewRec = True Then
                                dr("Status") = 0
                            Else
                                dr("Status") = sqlread("Status")
                            End If
                        Case "Generated"
                            If NewRec = True Then
                                dr("Generated") = False
                            Else
                                dr(oName(j)) = sqlread(oName(j))
                            End If
                        Case "Inspector1", "Inspector2", "Inspector3" 'Handled Post-Assessment
                            If NewRec = False Then '- Insert Into only a Field that Exists
                                If Not IsDBNull(sqlread(oName(j))) Then
                                    dr(oName(j)) = sqlread(oName(j))
                                End If
                            End If

                        ' Never copied, so the new row starts without a completion date.
                        Case "CompletionDate"
                        Case "Comments"
                            If NewRec = True Then
                                dr("Comments") = " "
                            Else
                                dr(oName(j)) = sqlread(oName(j))
                            End If
                        Case Else
                            ' Null source values are skipped, leaving the new row's defaults.
                            If Not IsDBNull(sqlread(oName(j))) Then
                                dr(oName(j)) = sqlread(oName(j))
                            End If
                    End Select

                Next
                ' The source row is copied. Its reader is closed before the save: an open reader keeps
                ' the connection on a snapshot older than NewIncidentID's write, and the insert fails.
                sqlread.Close()
                'Handle The Inspectors After Re-Evaluation
                AddHandler da.RowUpdated, New OleDb.OleDbRowUpdatedEventHandler(AddressOf OnRowUpdated)

                dr.EndEdit()

                ' Adding the row marks it Added, so the adapter's save issues an INSERT and raises
                ' RowUpdated with StatementType.Insert.
                ds.Tables("Inspections").Rows.Add(dr)
                If Not SafeData.SQLSave(ds, da, "Inspections") Then
                    returnValue = ErrorValue
                Else
                    ' Holds the real key only because OnRowUpdated replaced the row's InspectionID
                    ' with the database identity during the save.
                    returnValue = dr("InspectionID")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(LastError & ex.Message, "Inspection New Copy (Assign)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            returnValue = ErrorValue
            sqlread.Close()
            connection.Close()
            Return returnValue
        End Try
        reader.Close()
        sqlread.Close()
        connection.Close()
        InspectNewCopy = returnValue

    End Function

    Private Sub OnRowUpdated(ByVal sender As Object, ByVal e As OleDb.OleDbRowUpdatedEventArgs)
        Dim newCommand As OleDb.OleDbCommand
        If e.StatementType = StatementType.Insert Then
            newCommand = New OleDb.OleDbCommand("SELECT @@IDENTITY", connection)
            e.Row("InspectionID") = CType(newCommand.ExecuteScalar, Integer)
            e.Status = UpdateStatus.SkipCurrentRow
        End If
    End Sub
    ''' <summary>
    ''' Sets Generated = True on the source row so the Generated = False filter in
    ''' GenerateNewInspections skips it from then on. Rows.Find relies on the typed dataset's
    ''' primary key. A missing row leaves myDR Nothing, BeginEdit throws, and the Catch reports it
    ''' and returns False.
    ''' </summary>
    Private Function UpdateOriginalInspect(ByVal InspectGuid As Integer, ByVal NewInspectGuid As Integer) As Boolean
        UpdateOriginalInspect = False
        Dim sqlConnection As String = SafeData.SafeConnect()
        Dim sqlOrig As String = "SELECT * FROM Inspections WHERE InspectionID = " & InspectGuid.ToString
        ' Built from a connection string, the adapter opens and closes its own connection for Fill
        ' and Update.
        Dim da As New OleDb.OleDbDataAdapter(sqlOrig, sqlConnection)
        Dim ds As New ObmeRelDataSet()
        da.Fill(ds, "Inspections")
        Try
            Dim myDR = ds.Tables("Inspections").Rows.Find(InspectGuid.ToString)

            myDR.BeginEdit()
            myDR("Generated") = True
            myDR.EndEdit()

            ' The command builder derives the UPDATE from the adapter's SELECT, which includes the
            ' key column.
            Dim daCB As New OleDb.OleDbCommandBuilder(da)
            da.UpdateCommand = daCB.GetUpdateCommand
            da.Update(ds, "Inspections")
            ds.AcceptChanges()
            UpdateOriginalInspect = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Generated Inspection", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            UpdateOriginalInspect = False
        End Try
    End Function

    ''' <summary>
    ''' Makes one successor for each ungenerated, recurring inspection whose StartDate is before
    ''' genDate. Each copy starts at the next recurrence date with Generated False, so a later call
    ''' with a later genDate can extend the chain by another step.
    ''' </summary>
    Public Sub GenerateNewInspections(ByVal genDate As Date)
        Const ErrorValue As Integer = -1
        Dim sqlConnection As String = SafeData.SafeConnect()
        Dim connection As New OleDb.OleDbConnection(sqlConnection)

        Try
            connection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Generate New Inspections (Open)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        ' Access reads dates between # signs month first, so the invariant culture keeps the
        ' machine's regional order out of the literal.
        Dim genDateStr As String = genDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim sql As String = "SELECT * FROM Inspections WHERE (StartDate < #" & genDateStr & "#) AND (Generated = False) "

        Dim dbcomm As New OleDb.OleDbCommand(sql, connection)

        Dim dbread As OleDb.OleDbDataReader = dbcomm.ExecuteReader()
        Try

        If dbread.HasRows Then

            Dim tempDate As Date
            Dim NewDate As Date
            Dim Interval As Integer
            Dim OKtoGen As Boolean
            Dim newRecID As Integer
            Dim MsgTitle As String
            Dim ErMsg As String
            While dbread.Read()

                OKtoGen = True
                tempDate = CType(dbread("StartDate"), Date)
                NewDate = tempDate
                ' Rows with no recurrence text, with "None", or already generated keep NewDate
                ' equal to tempDate and are passed over below.
                If IsDBNull(dbread("RecurranceInfo")) Then
                    OKtoGen = False
                ElseIf dbread("Generated") = True Then
                    OKtoGen = False
                ElseIf dbread("RecurranceInfo") = "None" Then
                    OKtoGen = False
                End If

                If OKtoGen = True Then
                    ' A null RecurrXX counts as 0, which leaves the XX variants on the same date.
                    If IsDBNull(dbread("RecurrXX")) = True Then
                        Interval = 0
                    Else
                        Interval = dbread("RecurrXX")
                    End If
                    ' When setSkipWeekends is True, the weekend shift applies to every frequency,
                    ' not only the Mon-Fri ones.
                    NewDate = GetNewDate(dbread("RecurranceInfo"), tempDate, Interval, setSkipWeekends)
                End If
                'Eliminate Different Formats in Date (time)
                tempDate = FormatDateTime(tempDate, DateFormat.ShortDate)
                NewDate = FormatDateTime(NewDate, DateFormat.ShortDate)

                ' Only a real change of day creates a copy; "Every XX Days" with RecurrXX 0 or an
                ' unknown frequency produces none.
                If NewDate <> tempDate Then
                    newRecID = InspectNewCopy(True, NewDate, Nothing, dbread("InspectionID"))
                    If newRecID <> ErrorValue Then
                        ' The source is flagged only after the copy exists. If flagging fails, the
                        ' copy remains and the source stays Generated False, so a later run copies
                        ' it again.
                        If Not UpdateOriginalInspect(dbread("InspectionID"), newRecID) Then
                            MsgTitle = "There was a problem creating a new inspection from Reference: " & dbread("Reference")

                            MessageBox.Show(MsgTitle, "Generate Inspections", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    Else
                        ErMsg = "There was a problem creating a new inspection for Reference: " & dbread("Reference")

                        MessageBox.Show(ErMsg, "Generate Inspections", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If

            End While
        End If
        Finally
            ' Runs even when a row throws mid-loop, releasing the reader and connection before the
            ' exception leaves.
            dbread.Close()
            connection.Close()
        End Try

    End Sub

End Module
