Module modIssuesSafety
    ''' <summary>
    ''' Drives the whole import and updates the label and progress bar; it is the only Public
    ''' routine in the module.
    ''' </summary>
    Public Sub ImportIncidents()
        If ImportPM Then Exit Sub
        ' Errors raised here, or in a child import outside its guarded Open, land in Err_Handler;
        ' Resume Next there continues with the statement after the failing one, so a failed field
        ' or child call skips only that step.
        On Error GoTo Err_Handler
        lblImporting.Text = "Importing Safety Incidents..."
        lblImporting.Refresh()

        Dim strSQL As String = "SELECT * FROM Accidents ORDER BY Date"
        Dim strNewSQL As String = "SELECT * FROM Incidents ORDER BY DateReported"
        Dim TblName As String = "Accidents"
        Dim newTblName As String = "Incidents"
        Dim connDes As String = connDesSafe
        Dim connScr As String = connScrSAFE

        ' RecCnt only sets the progress bar maximum; the loop is driven by the reader, not by this
        ' count.
        Dim RecCnt As Integer = GetRowCount(TblName, connScr)
        Dim openConn As New OleDb.OleDbConnection(connScr)
        openConn.Open()

        Dim DESData As New OleDb.OleDbCommand(strSQL, openConn) 'source mdb
        Dim DESDataReader As OleDb.OleDbDataReader = DESData.ExecuteReader
        If DESDataReader.IsClosed Then Exit Sub
        Dim intAccCnt As Integer
        Dim intIncidentID As Integer
        ' The destination connection, adapter and DataSet are created only when the source
        ' returned at least one row.
        If DESDataReader.HasRows Then

            Dim newConDes As New OleDb.OleDbConnection(connDes)
            Dim newDESCmd As New OleDb.OleDbCommand(strNewSQL, newConDes) 'new for mdb
            newDESCmd.CommandTimeout = 30
            Dim newDESAdp As New OleDb.OleDbDataAdapter
            newDESAdp.SelectCommand = newDESCmd
            newConDes.Open()
            Dim newDESDs As New DataSet
            ' Fill loads the existing Incidents table so that NewRow produces rows with the
            ' destination's columns; ACCSave later receives the same adapter and DataSet to write
            ' each new row.
            newDESAdp.Fill(newDESDs, newTblName)
            PBar1.Value = 0
            PBar1.Maximum = RecCnt
            Do While DESDataReader.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Safety Incidents..."
                ' Reset for each record so a failed save never carries the previous record's ID;
                ' the child imports run only when the save succeeds.
                intIncidentID = -1
                ' The old key is stored in oldID and is also what the child imports use to select
                ' the Injured, Witness and WorkerComp rows for this accident.
                intAccCnt = DESDataReader!AccCnt
                Dim newDESRow As DataRow = newDESDs.Tables(newTblName).NewRow
                newDESRow.BeginEdit()
                newDESRow("oldID") = intAccCnt
                ' Each source column is copied only when it is not null, so a null leaves the
                ' destination column as NewRow created it. Mid(x, 1, n) keeps at most the first n
                ' characters; a 45-character CaseNo, for example, is cut to 30.
                If Not IsDBNull(DESDataReader!Action) Then newDESRow("CorrectiveAction") = DESDataReader!Action
                ' Val reads the leading number of the text, so "34 yrs" becomes 34 and "abc"
                ' becomes 0.
                If Not IsDBNull(DESDataReader!Age) Then newDESRow("Age") = Val(DESDataReader!Age)
                If Not IsDBNull(DESDataReader!Assignments) Then newDESRow("MadeAssignment") = Mid(DESDataReader!Assignments, 1, 30)
                If Not IsDBNull(DESDataReader!BasicCause) Then newDESRow("BasicCause") = DESDataReader!BasicCause
                If Not IsDBNull(DESDataReader!CaseNo) Then newDESRow("CaseNo") = Mid(DESDataReader!CaseNo, 1, 30)
                If Not IsDBNull(DESDataReader!Cause) Then newDESRow("ImmediateCause") = DESDataReader!Cause
                ' EmployRef can be written twice: Clock sets it here, and Reference further down
                ' replaces it whenever Reference is not null.
                If Not IsDBNull(DESDataReader!Clock) Then newDESRow("EmployRef") = Mid(DESDataReader!Clock, 1, 30)
                ' Cost must also pass IsNumeric, so text such as "unknown" leaves EstCosts unset
                ' instead of becoming 0 through Val.
                If Not IsDBNull(DESDataReader!Cost) Then
                    If IsNumeric(DESDataReader!Cost) Then newDESRow("EstCosts") = Val(DESDataReader!Cost)
                End If
                If Not IsDBNull(DESDataReader!Damage) Then newDESRow("NatureDamage") = Mid(DESDataReader!Damage, 1, 30)
                If Not IsDBNull(DESDataReader!Date) Then newDESRow("IncDate") = DESDataReader!Date
                ' IsDate returns False for a null as well as for text that is not a date, so these
                ' five dates need no separate IsDBNull check.
                If IsDate(DESDataReader!Date1) Then newDESRow("InvestDate") = DESDataReader!Date1
                If IsDate(DESDataReader!Date2) Then newDESRow("SuperDate") = DESDataReader!Date2
                If IsDate(DESDataReader!Date3) Then newDESRow("EmployDate") = DESDataReader!Date3
                If IsDate(DESDataReader!Date4) Then newDESRow("CoordDate") = DESDataReader!Date4
                If IsDate(DESDataReader!Date5) Then newDESRow("ManagerDate") = DESDataReader!Date5
                If Not IsDBNull(DESDataReader!DaysLost) Then newDESRow("DaysLost") = Mid(DESDataReader!DaysLost, 1, 15)
                If Not IsDBNull(DESDataReader!Description) Then newDESRow("Description") = DESDataReader!Description
                If Not IsDBNull(DESDataReader!Equipment) Then newDESRow("EquipName") = Mid(DESDataReader!Equipment, 1, 60)
                If Not IsDBNull(DESDataReader!FirstAid) Then newDESRow("TreatmentProvided") = DESDataReader!FirstAid
                If Not IsDBNull(DESDataReader!Hire) Then
                    ' DateValue keeps only the date part, so a value that carries a time of day is
                    ' stored at midnight.
                    If IsDate(DESDataReader!Hire) Then newDESRow("HireDate") = DateValue(DESDataReader!Hire)
                End If
                If Not IsDBNull(DESDataReader!Injuries) Then newDESRow("Injuries") = Mid(DESDataReader!Injuries, 1, 30)
                If Not IsDBNull(DESDataReader!Instructions) Then newDESRow("JobInstructions") = DESDataReader!Instructions
                If Not IsDBNull(DESDataReader!Investigate1) Then newDESRow("InvestigateBy") = Mid(DESDataReader!Investigate1, 1, 30)
                If Not IsDBNull(DESDataReader!Investigate2) Then newDESRow("Supervisor") = Mid(DESDataReader!Investigate2, 1, 30)
                If Not IsDBNull(DESDataReader!Investigate3) Then newDESRow("Employee") = Mid(DESDataReader!Investigate3, 1, 30)
                If Not IsDBNull(DESDataReader!Investigate4) Then newDESRow("Coordinator") = Mid(DESDataReader!Investigate4, 1, 30)
                If Not IsDBNull(DESDataReader!Investigate5) Then newDESRow("PlantManager") = Mid(DESDataReader!Investigate5, 1, 30)
                If Not IsDBNull(DESDataReader!Location) Then newDESRow("Location") = Mid(DESDataReader!Location, 1, 30)
                If Not IsDBNull(DESDataReader!MechCnt) Then
                    ' GetNewEmployeeUID turns the source MechCnt key into the value stored as
                    ' EmployID; the Associate and Witness imports use the same call for their
                    ' employee keys.
                    newDESRow("EmployID") = GetNewEmployeeUID(DESDataReader!MechCnt)
                End If
                If Not IsDBNull(DESDataReader!Name) Then newDESRow("EmployName") = Mid(DESDataReader!Name, 1, 40)
                If Not IsDBNull(DESDataReader!Notes) Then newDESRow("Notes") = DESDataReader!Notes
                If Not IsDBNull(DESDataReader!Position) Then newDESRow("JobTitle") = Mid(DESDataReader!Position, 1, 30)
                If Not IsDBNull(DESDataReader!Probability) Then newDESRow("Probability") = DESDataReader!Probability
                If Not IsDBNull(DESDataReader!Procedures) Then newDESRow("JobProcedures") = DESDataReader!Procedures
                ' Replaces the EmployRef taken from Clock when both columns are present.
                If Not IsDBNull(DESDataReader!Reference) Then newDESRow("EmployRef") = Mid(DESDataReader!Reference, 1, 30)
                If Not IsDBNull(DESDataReader!Reported) Then newDESRow("DateReported") = DESDataReader!Reported
                If Not IsDBNull(DESDataReader!Review) Then newDESRow("SafetyReview") = DESDataReader!Review
                If Not IsDBNull(DESDataReader!RootCause) Then newDESRow("RootCause") = Mid(DESDataReader!RootCause, 1, 30)
                If Not IsDBNull(DESDataReader!Serverity) Then newDESRow("Serverity") = DESDataReader!Serverity
                If Not IsDBNull(DESDataReader!Sex) Then newDESRow("Sex") = Mid(DESDataReader!Sex, 1, 6)
                If Not IsDBNull(DESDataReader!Shift) Then newDESRow("Shift") = Mid(DESDataReader!Shift, 1, 15)
                If Not IsDBNull(DESDataReader!Status) Then newDESRow("WorkStatus") = DESDataReader!Status
                If Not IsDBNull(DESDataReader!Time) Then newDESRow("IncTime") = Mid(DESDataReader!Time, 1, 8)
                If Not IsDBNull(DESDataReader!Treatment) Then newDESRow("TreatmentType") = DESDataReader!Treatment
                If Not IsDBNull(DESDataReader!Type) Then newDESRow("IncType") = DESDataReader!Type
                If Not IsDBNull(DESDataReader!Witness) Then newDESRow("Witness") = Mid(DESDataReader!Witness, 1, 30)

                newDESRow.EndEdit()
                ' The row is added and saved straight away, one insert per source record, not as a
                ' batch for the whole table.
                newDESDs.Tables(newTblName).Rows.Add(newDESRow)
                If ACCSave(newDESDs, newDESAdp, newTblName) Then
                    Dim iCmd As OleDb.OleDbCommand
                    ' @@IDENTITY is tracked per connection, so it is asked on newConDes, the
                    ' connection behind the adapter's select command, to fetch the autonumber just
                    ' given to the new Incidents row.
                    iCmd = New OleDb.OleDbCommand("SELECT @@IDENTITY", newConDes)
                    intIncidentID = iCmd.ExecuteScalar

                    ' All three child imports need intIncidentID. Each one reopens the source
                    ' database and selects its rows by the old AccCnt.
                    ImportAssociateReport(intAccCnt, intIncidentID)
                    ImportWitnessReport(intAccCnt, intIncidentID)
                    ImportCompensation(intAccCnt, intIncidentID)
                End If
                newDESRow = Nothing
            Loop
            DESDataReader.Close()
            newConDes.Close()
            openConn.Close()


        End If
        Exit Sub

' Command() returns the program's command-line arguments. Only when they are exactly "QAMode" is
' the error shown with Abort, Retry and Ignore: Ignore continues after the failing statement,
' Abort leaves the import, and Retry runs the failing statement again. Otherwise the error is
' passed over silently with Resume Next.
Err_Handler:
        Dim intResponse As Int16
        If Command() = "QAMode" Then
            intResponse = MessageBox.Show(Err.Description, "Import Contacts", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If intResponse = DialogResult.Ignore Then
                Resume Next
            End If
            If intResponse = DialogResult.Abort Then
                Exit Sub
            End If
            Resume
        End If
        Resume Next
    End Sub
    ''' <summary>
    ''' Copies the Injured rows of one accident into Associate and tags each new row with the new
    ''' incident ID.
    ''' </summary>
    Private Sub ImportAssociateReport(ByVal oldCnt As Integer, ByVal NewUID As Integer)
        If ImportPM Then Exit Sub
        Dim strSQL As String
        Dim strNewSQL As String
        Dim TblName As String
        Dim newTblName As String
        Dim connDes As String
        Dim connScr As String
        ' oldCnt is an Integer, so the concatenation always produces a plain numeric filter on
        ' AccCnt.
        strSQL = "SELECT * FROM Injured WHERE AccCnt = " & oldCnt & " ORDER BY Date"
        strNewSQL = "SELECT * FROM Associate ORDER BY RecDate"
        TblName = "Injured"
        newTblName = "Associate"
        connDes = connDesSafe
        connScr = connScrSAFE

        Dim openConn As New OleDb.OleDbConnection(connScr)
        ' Only opening the source connection is guarded here. If it fails, the routine shows the
        ' error text, the SQL and the source connection string, then returns, which skips this
        ' accident's Associate rows while the caller goes on.
        Try
            openConn.Open()
        Catch ex As Exception
            Dim strTemp As String = ex.Message & vbCrLf & vbCrLf & strSQL & vbCrLf & vbCrLf & connScr
            MessageBox.Show(strTemp, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim DESData As New OleDb.OleDbCommand(strSQL, openConn) 'source mdb
        Dim DESDataReader As OleDb.OleDbDataReader = DESData.ExecuteReader
        If DESDataReader.IsClosed Then Exit Sub
        If IsNothing(DESDataReader) Then Exit Sub
        If DESDataReader.HasRows Then
            Dim newConDes As New OleDb.OleDbConnection(connDes)
            Dim newDESCmd As New OleDb.OleDbCommand(strNewSQL, newConDes) 'new for mdb
            newDESCmd.CommandTimeout = 30
            Dim newDESAdp As New OleDb.OleDbDataAdapter
            newDESAdp.SelectCommand = newDESCmd
            newConDes.Open()
            Dim newDESDs As New DataSet
            ' As in ImportIncidents, the whole destination table is loaded only to supply the row
            ' schema for NewRow.
            newDESAdp.Fill(newDESDs, newTblName)

            Do While DESDataReader.Read
                Dim newDESRow As DataRow = newDESDs.Tables(newTblName).NewRow
                newDESRow.BeginEdit()
                ' The link to the parent comes only from NewUID; the new row keeps no old key from
                ' Injured.
                newDESRow("IncidentID") = NewUID
                If Not IsDBNull(DESDataReader!Cause) Then newDESRow("Cause") = DESDataReader!Cause
                If Not IsDBNull(DESDataReader!Date) Then newDESRow("RecDate") = DESDataReader!Date
                If Not IsDBNull(DESDataReader!InjuredCnt) Then newDESRow("EmployID") = GetNewEmployeeUID(DESDataReader!InjuredCnt)
                If Not IsDBNull(DESDataReader!JobSteps) Then newDESRow("JobSteps") = DESDataReader!JobSteps
                If Not IsDBNull(DESDataReader!Prevention) Then newDESRow("Prevention") = DESDataReader!Prevention
                If Not IsDBNull(DESDataReader!Sign) Then newDESRow("Sign") = Mid(DESDataReader!Sign, 1, 30)
                If Not IsDBNull(DESDataReader!WhatHappened) Then newDESRow("WhatHappened") = DESDataReader!WhatHappened
                newDESRow.EndEdit()
                newDESDs.Tables(newTblName).Rows.Add(newDESRow)
                ' Each row is saved as soon as it is added. No ID is read back, because Associate
                ' rows have no child imports.
                ACCSave(newDESDs, newDESAdp, newTblName)
            Loop

            newConDes.Close()
        End If
        DESDataReader.Close()
        openConn.Close()


    End Sub
    ''' <summary>
    ''' Copies the Witness rows of one accident into the destination Witness table under the new
    ''' incident ID, using the same open, fill, add and save steps as ImportAssociateReport.
    ''' </summary>
    Private Sub ImportWitnessReport(ByVal oldCnt As Integer, ByVal NewUID As Integer)
        If ImportPM Then Exit Sub
        Dim strSQL As String
        Dim strNewSQL As String
        Dim TblName As String
        Dim newTblName As String
        Dim connDes As String
        Dim connScr As String
        strSQL = "SELECT * FROM Witness WHERE AccCnt = " & oldCnt & " ORDER BY Date"
        strNewSQL = "SELECT * FROM Witness ORDER BY RecDate"
        TblName = "Witness"
        newTblName = "Witness"
        connDes = connDesSafe
        connScr = connScrSAFE

        Dim openConn As New OleDb.OleDbConnection(connScr)
        Try
            openConn.Open()
        Catch ex As Exception
            Dim strTemp As String = ex.Message & vbCrLf & vbCrLf & strSQL & vbCrLf & vbCrLf & connScr
            MessageBox.Show(strTemp, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim DESData As New OleDb.OleDbCommand(strSQL, openConn) 'source mdb
        Dim DESDataReader As OleDb.OleDbDataReader = DESData.ExecuteReader
        If DESDataReader.IsClosed Then Exit Sub
        If IsNothing(DESDataReader) Then Exit Sub
        If DESDataReader.HasRows Then
            Dim newConDes As New OleDb.OleDbConnection(connDes)
            Dim newDESCmd As New OleDb.OleDbCommand(strNewSQL, newConDes) 'new for mdb
            newDESCmd.CommandTimeout = 30
            Dim newDESAdp As New OleDb.OleDbDataAdapter
            newDESAdp.SelectCommand = newDESCmd
            newConDes.Open()
            Dim newDESDs As New DataSet
            newDESAdp.Fill(newDESDs, newTblName)

            Do While DESDataReader.Read
                Dim newDESRow As DataRow = newDESDs.Tables(newTblName).NewRow
                newDESRow.BeginEdit()
                newDESRow("IncidentID") = NewUID
                If Not IsDBNull(DESDataReader!Complain) Then newDESRow("Complain") = DESDataReader!Complain
                If Not IsDBNull(DESDataReader!ContinuedWorking) Then newDESRow("ContinuedWorking") = DESDataReader!ContinuedWorking
                If Not IsDBNull(DESDataReader!Date) Then newDESRow("RecDate") = DESDataReader!Date
                If Not IsDBNull(DESDataReader!IncidentType) Then newDESRow("IncType") = DESDataReader!IncidentType
                If Not IsDBNull(DESDataReader!Injuries) Then newDESRow("Injuries") = DESDataReader!Injuries
                If Not IsDBNull(DESDataReader!ObjectHandled) Then newDESRow("ObjectHandled") = DESDataReader!ObjectHandled
                If Not IsDBNull(DESDataReader!Property) Then newDESRow("Property") = DESDataReader!Property
                If Not IsDBNull(DESDataReader!PropertyReported) Then newDESRow("ReportedRight") = DESDataReader!PropertyReported
                ' WitnessRef may be set twice: WitnessID below replaces this Reference value
                ' whenever WitnessID is not null.
                If Not IsDBNull(DESDataReader!Reference) Then newDESRow("WitnessRef") = DESDataReader!Reference
                If Not IsDBNull(DESDataReader!Told) Then newDESRow("WhatTold") = DESDataReader!Told
                If Not IsDBNull(DESDataReader!WitnessCnt) Then newDESRow("EmployID") = GetNewEmployeeUID(DESDataReader!WitnessCnt)
                If Not IsDBNull(DESDataReader!WitnessID) Then newDESRow("WitnessRef") = DESDataReader!WitnessID
                If Not IsDBNull(DESDataReader!WitnessName) Then newDESRow("WitnessName") = Mid(DESDataReader!WitnessName, 1, 40)

                newDESRow.EndEdit()
                newDESDs.Tables(newTblName).Rows.Add(newDESRow)
                ACCSave(newDESDs, newDESAdp, newTblName)
            Loop

            newConDes.Close()
        End If
        DESDataReader.Close()
        openConn.Close()

    End Sub
    ''' <summary>
    ''' Copies the WorkerComp claims of one accident into Compensation and, for each claim that
    ''' saves, imports its cost lines.
    ''' </summary>
    Private Sub ImportCompensation(ByVal oldCnt As Integer, ByVal NewUID As Integer)
        If ImportPM Then Exit Sub
        Dim strSQL As String
        Dim strNewSQL As String
        Dim TblName As String
        Dim newTblName As String
        Dim connDes As String
        Dim connScr As String
        strSQL = "SELECT * FROM WorkerComp WHERE AccCnt = " & oldCnt & " ORDER BY Date"
        strNewSQL = "SELECT * FROM Compensation ORDER BY DateOpen"
        TblName = "WorkerComp"
        newTblName = "Compensation"
        connDes = connDesSafe
        connScr = connScrSAFE

        Dim openConn As New OleDb.OleDbConnection(connScr)
        Try
            openConn.Open()
        Catch ex As Exception
            Dim strTemp As String = ex.Message & vbCrLf & vbCrLf & strSQL & vbCrLf & vbCrLf & connScr
            MessageBox.Show(strTemp, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim DESData As New OleDb.OleDbCommand(strSQL, openConn) 'source mdb
        Dim DESDataReader As OleDb.OleDbDataReader = DESData.ExecuteReader
        If DESDataReader.IsClosed Then Exit Sub
        If IsNothing(DESDataReader) Then Exit Sub
        If DESDataReader.HasRows Then
            Dim newConDes As New OleDb.OleDbConnection(connDes)
            Dim newDESCmd As New OleDb.OleDbCommand(strNewSQL, newConDes) 'new for mdb
            newDESCmd.CommandTimeout = 30
            Dim newDESAdp As New OleDb.OleDbDataAdapter
            newDESAdp.SelectCommand = newDESCmd
            newConDes.Open()
            Dim newDESDs As New DataSet
            newDESAdp.Fill(newDESDs, newTblName)

            Do While DESDataReader.Read
                Dim newDESRow As DataRow = newDESDs.Tables(newTblName).NewRow
                ' Reset for each claim so a failed save never passes an earlier claim's ID to
                ' ImportCompCosts.
                Dim intCompUID As Integer = -1
                newDESRow.BeginEdit()
                newDESRow("IncidentID") = NewUID
                ' CompCnt is read without a null check. It is kept in oldID and is the key
                ' ImportCompCosts uses to find this claim's cost rows.
                newDESRow("oldID") = DESDataReader!CompCnt
                Dim intCompCnt As Integer = DESDataReader!CompCnt
                Dim intAccCnt As Integer = DESDataReader!AccCnt
                If Not IsDBNull(DESDataReader!ClaimNo) Then newDESRow("ClaimNo") = Mid(DESDataReader!ClaimNo, 1, 30)
                If Not IsDBNull(DESDataReader!Amount) Then
                    ' The dollar sign is removed before the numeric test. For example, "$125.50"
                    ' becomes "125.50", passes IsNumeric and is stored as 125.5; anything still
                    ' not numeric leaves Total unset.
                    Dim dblAmount As String = Replace(DESDataReader!Amount, "$", "")
                    If IsNumeric(dblAmount) Then newDESRow("Total") = Val(dblAmount)
                End If
                If Not IsDBNull(DESDataReader!Closed) Then
                    ' DateValue drops any time part, and text that is not a date leaves DateClosed
                    ' unset.
                    If IsDate(DESDataReader!Closed) Then newDESRow("DateClosed") = DateValue(DESDataReader!Closed)
                End If
                If Not IsDBNull(DESDataReader!Completed) Then newDESRow("Completed") = DESDataReader!Completed
                If Not IsDBNull(DESDataReader!Injuries) Then newDESRow("Injuries") = Mid(DESDataReader!Injuries, 1, 30)
                If Not IsDBNull(DESDataReader!Name) Then newDESRow("Name") = Mid(DESDataReader!Name, 1, 40)
                If Not IsDBNull(DESDataReader!Opened) Then newDESRow("DateOpen") = DESDataReader!Opened
                If Not IsDBNull(DESDataReader!Reference) Then newDESRow("IncReference") = Mid(DESDataReader!Reference, 1, 30)
                If Not IsDBNull(DESDataReader!Reported) Then newDESRow("DateReported") = DESDataReader!Reported
                If Not IsDBNull(DESDataReader!User1) Then newDESRow("User1") = Mid(DESDataReader!User1, 1, 30)
                If Not IsDBNull(DESDataReader!User2) Then newDESRow("User2") = Mid(DESDataReader!User2, 1, 30)

                newDESRow.EndEdit()
                newDESDs.Tables(newTblName).Rows.Add(newDESRow)
                If ACCSave(newDESDs, newDESAdp, newTblName) Then
                    Dim iCmd As OleDb.OleDbCommand
                    ' Uses the same per-connection @@IDENTITY lookup as the incident import, here
                    ' to get the new Compensation autonumber that becomes the ClaimID of the cost
                    ' rows.
                    iCmd = New OleDb.OleDbCommand("SELECT @@IDENTITY", newConDes)
                    intCompUID = iCmd.ExecuteScalar
                    ' Both the old AccCnt and the old CompCnt are passed, but ImportCompCosts
                    ' selects rows only by OldCompCnt.
                    ImportCompCosts(DESDataReader!AccCnt, intCompUID, intCompCnt)
                End If
            Loop

            newConDes.Close()
        End If
        DESDataReader.Close()
        openConn.Close()

    End Sub
    ''' <summary>
    ''' Copies the CompCosts rows of one old claim, found by OldCompCnt, and links each new row to
    ''' the new claim through ClaimID.
    ''' </summary>
    Private Sub ImportCompCosts(ByVal oldCnt As Integer, ByVal NewUID As Integer, ByVal OldCompCnt As Integer)
        If ImportPM Then Exit Sub
        Dim strSQL As String
        Dim strNewSQL As String
        Dim TblName As String
        Dim newTblName As String
        Dim connDes As String
        Dim connScr As String
        strSQL = "SELECT * FROM CompCosts WHERE CompCnt = " & OldCompCnt & " ORDER BY Date"
        strNewSQL = "SELECT * FROM CompCosts ORDER BY Date"
        TblName = "CompCosts"
        newTblName = "CompCosts"
        connDes = connDesSafe
        connScr = connScrSAFE

        Dim openConn As New OleDb.OleDbConnection(connScr)
        Try
            openConn.Open()
        Catch ex As Exception
            Dim strTemp As String = ex.Message & vbCrLf & vbCrLf & strSQL & vbCrLf & vbCrLf & connScr
            MessageBox.Show(strTemp, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim DESData As New OleDb.OleDbCommand(strSQL, openConn) 'source mdb
        Dim DESDataReader As OleDb.OleDbDataReader = DESData.ExecuteReader
        If DESDataReader.IsClosed Then Exit Sub
        If IsNothing(DESDataReader) Then Exit Sub
        If DESDataReader.HasRows Then
            Dim newConDes As New OleDb.OleDbConnection(connDes)
            Dim newDESCmd As New OleDb.OleDbCommand(strNewSQL, newConDes) 'new for mdb
            newDESCmd.CommandTimeout = 30
            Dim newDESAdp As New OleDb.OleDbDataAdapter
            newDESAdp.SelectCommand = newDESCmd
            newConDes.Open()
            Dim newDESDs As New DataSet
            newDESAdp.Fill(newDESDs, newTblName)

            Do While DESDataReader.Read
                Dim newDESRow As DataRow = newDESDs.Tables(newTblName).NewRow
                newDESRow.BeginEdit()
                newDESRow("ClaimID") = NewUID
                If Not IsDBNull(DESDataReader!Amount) Then
                    ' The value is taken as text so the dollar sign can be stripped. For example,
                    ' "$40" becomes "40", passes IsNumeric and is stored as 40.
                    Dim dblAmount As String = DESDataReader!Amount.ToString
                    dblAmount = Replace(dblAmount, "$", "")
                    If IsNumeric(dblAmount) Then newDESRow("Amount") = Val(dblAmount)
                End If
                If Not IsDBNull(DESDataReader!Date) Then newDESRow("RecDate") = DESDataReader!Date
                If Not IsDBNull(DESDataReader!Memo) Then newDESRow("RecMemo") = DESDataReader!Memo
                newDESRow.EndEdit()
                newDESDs.Tables(newTblName).Rows.Add(newDESRow)
                If ACCSave(newDESDs, newDESAdp, newTblName) Then

                End If
            Loop

            newConDes.Close()
        End If
        ' The source reader and connection are closed here whether or not rows were found. The
        ' destination connection exists, and is closed, only inside the HasRows branch.
        DESDataReader.Close()
        openConn.Close()

    End Sub
End Module
