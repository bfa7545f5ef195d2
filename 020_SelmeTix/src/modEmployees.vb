Module modEmployees

#Region "Employees"

    ''' <summary>
    ''' Imports every Mechanics row in Name order, updating lblImporting and PBar1 as it goes.
    ''' Errors jump to Err_Handler, which in a normal run logs the error and continues with the next
    ''' statement, so one bad field does not stop the whole import.
    ''' </summary>
    Public Sub ImportEmployees()
        '''''''''''''''''''''''''''''''
        'Set Error Trap
        '''''''''''''''''''''''''''''''
        On Error GoTo Err_Handler
        '''''''''''''''''''''''''''''''
        Dim RS As OleDb.OleDbDataReader

        Dim I As Integer

        Dim OldID As Integer

        ''''''''''''''''''''''''''
        Dim SQLSourceCmd As String
        Dim SQLDestinCmd As String
        Dim SrcTable As String
        Dim DestTable As String
        Dim RowCount As Integer
        Dim ConnDestination As String
        Dim ConnSource As String
        ''''''''''''''''''''''''''
        Dim DestRow As System.Data.DataRow
        Dim DestDS As System.Data.DataSet
        Dim DestDA As System.Data.OleDb.OleDbDataAdapter
        Dim DestCMD As System.Data.OleDb.OleDbCommand
        Dim DestWrkCMD As System.Data.OleDb.OleDbCommand
        Dim DestConn As System.Data.OleDb.OleDbConnection
        ''''''''''''''''''''''''''
        lblImporting.Text = "Importing Human Resources..."
        lblImporting.Refresh()

        SQLSourceCmd = "SELECT * FROM Mechanics ORDER BY Name"
        SQLDestinCmd = "SELECT * FROM Employees ORDER BY Name"
        SrcTable = "Mechanics"
        DestTable = "Employees"
        ConnDestination = connDesMain
        ConnSource = connSrcMain

        ' RowCount only sets the progress bar maximum. It is taken before reading so PBar1 can
        ' show, for example, row 10 of 250.
        RowCount = GetRowCount(SrcTable, ConnSource)
        RS = AccessReader(SQLSourceCmd)

        ' A closed reader means the source query gave nothing to read, so the sub ends without
        ' opening the destination.
        If RS.IsClosed Then
            Exit Sub
        End If

        ' The destination connection and DataSet are created only when there is at least one
        ' source row; an empty source goes straight to RS.Close.
        If RS.HasRows Then
            DestConn = New System.Data.OleDb.OleDbConnection(ConnDestination)
            DestCMD = New System.Data.OleDb.OleDbCommand(SQLDestinCmd, DestConn)
            DestCMD.CommandTimeout = 30
            DestDA = New System.Data.OleDb.OleDbDataAdapter
            DestDA.SelectCommand = DestCMD
            DestConn.Open()
            DestDS = New System.Data.DataSet
            ' Filling the Employees table gives DestDS the destination columns that NewRow needs,
            ' and rows added afterwards are treated as new rows when saved.
            DestDA.Fill(DestDS, DestTable)

            PBar1.Value = 0
            PBar1.Maximum = RowCount

            Do While RS.Read
                frmAccUpgrade.lblErrors.Text = ""
                PBar1.Value += 1
                lblImporting.Text = "Importing Human Resources..."

                ' OldID is reset for each row. If reading the new key fails and the handler
                ' resumes, the child imports then receive -1 rather than the previous employee's
                ' key.
                OldID = -1
                I = CInt(RS.Item("MechCnt"))
                DestRow = DestDS.Tables(DestTable).NewRow
                DestRow.BeginEdit()
                DestRow.Item("oldID") = I
                ' Each text field is cut with Mid to the destination width; for example, a
                ' 45-character address keeps characters 1 to 30. A null source field leaves the
                ' column unset.
                If IsDBNull(RS.Item("Address1")) = False Then DestRow.Item("Address1") = Mid(CStr(RS.Item("Address1")), 1, 30)
                If IsDBNull(RS.Item("Address2")) = False Then DestRow.Item("Address2") = Mid(CStr(RS.Item("Address2")), 1, 30)
                If IsDBNull(RS.Item("CellPhone")) = False Then DestRow.Item("MobilePhone") = Mid(CStr(RS.Item("CellPhone")), 1, 15)
                If IsDBNull(RS.Item("City")) = False Then DestRow.Item("City") = Mid(CStr(RS.Item("City")), 1, 30)
                If IsDBNull(RS.Item("Crew")) = False Then DestRow.Item("Crew") = Mid(RS.Item("Crew"), 1, 30)
                If IsDBNull(RS.Item("EMail")) = False Then DestRow.Item("EMail") = Mid(Trim(CStr(RS.Item("EMail"))), 1, 254)
                If IsDBNull(RS.Item("EmgContact")) = False Then DestRow.Item("EmgContact") = Mid(RS.Item("EmgContact"), 1, 30)
                If IsDBNull(RS.Item("EmgPhone")) = False Then DestRow.Item("EmgPhone") = Mid(RS.Item("EmgPhone"), 1, 15)
                ' HireDate is copied only when the value passes IsDate; otherwise the column stays
                ' unset.
                If IsDBNull(RS.Item("HireDate")) = False Then If IsDate(RS.Item("HireDate")) Then DestRow.Item("HireDate") = CDate(RS.Item("HireDate"))
                If IsDBNull(RS.Item("HomePhone")) = False Then DestRow.Item("HomePhone") = Trim(Mid(CStr(RS.Item("HomePhone")), 1, 15))
                ' A null Inactive becomes False, so every imported employee gets a definite value.
                If IsDBNull(RS.Item("Inactive")) = False Then DestRow.Item("Inactive") = RS.Item("Inactive") Else DestRow.Item("Inactive") = False
                If IsDBNull(RS.Item("MaritalStatus")) = False Then DestRow.Item("MaritalStatus") = Mid(CStr(RS.Item("MaritalStatus")), 1, 11)
                If IsDBNull(RS.Item("Name")) = False Then DestRow.Item("Name") = Mid(CStr(RS.Item("Name")), 1, 40)
                Debug.Print(CStr(RS.Item("Name")))
                ' When ImportPM is True, office extension, office phone and notes are skipped.
                ' ImportRTF receives the reader and the row to handle the Notes field.
                If ImportPM = False Then
                    If IsDBNull(RS.Item("OfficeExt")) = False Then DestRow.Item("OfficeExt") = Mid(RS.Item("OfficeExt"), 1, 5)
                    If IsDBNull(RS.Item("OfficePhone")) = False Then DestRow.Item("OfficePhone") = Mid(CStr(RS.Item("OfficePhone")), 1, 15)
                    ImportRTF(RS, DestRow, "Notes")
                End If
                ' Pager is written to MobilePhone after CellPhone, so when both are present the
                ' Pager value is the one kept.
                If IsDBNull(RS.Item("Pager")) = False Then DestRow.Item("MobilePhone") = Mid(CStr(RS.Item("Pager")), 1, 15)
                If IsDBNull(RS.Item("PayRate")) = False Then DestRow.Item("PayRate") = Mid(RS.Item("PayRate"), 1, 10)
                If IsDBNull(RS.Item("Picture")) = False Then DestRow.Item("Picture") = RS.Item("Picture")
                If IsDBNull(RS.Item("Reason")) = False Then DestRow.Item("ReasonLeaving") = Mid(CStr(RS.Item("Reason")), 1, 50)
                If IsDBNull(RS.Item("Reference")) = False Then DestRow.Item("Reference") = Mid(RS.Item("Reference"), 1, 30)
                If IsDBNull(RS.Item("Rehire")) = False Then DestRow.Item("Rehire") = RS.Item("Rehire")
                If IsDBNull(RS.Item("Relation")) = False Then DestRow.Item("EmgRelation") = Mid(CStr(RS.Item("Relation")), 1, 30)
                If IsDBNull(RS.Item("Resume")) = False Then DestRow.Item("Resume") = RS.Item("Resume")
                If IsDBNull(RS.Item("Security")) = False Then DestRow.Item("Security") = Mid(CStr(RS.Item("Security")), 1, 30)
                If IsDBNull(RS.Item("Sex")) = False Then DestRow.Item("Sex") = Mid(CStr(RS.Item("Sex")), 1, 6)
                If IsDBNull(RS.Item("SSNo")) = False Then DestRow.Item("SSNo") = Mid(CStr(RS.Item("SSNo")), 1, 11)
                If IsDBNull(RS.Item("State")) = False Then DestRow.Item("State") = Mid(CStr(RS.Item("State")), 1, 3)
                ' DateValue on the string form keeps only the date part, so a value with a time
                ' becomes that day with no time.
                If IsDBNull(RS.Item("TermDate")) = False Then If IsDate(RS.Item("TermDate")) Then DestRow.Item("TermDate") = DateValue(CStr(RS.Item("TermDate")))
                If IsDBNull(RS.Item("Title")) = False Then DestRow.Item("JobTitle") = Mid(RS.Item("Title"), 1, 30)
                ' Title is copied into both JobTitle and Title with the same 30-character limit.
                If IsDBNull(RS.Item("Title")) = False Then DestRow.Item("Title") = Mid(RS.Item("Title"), 1, 30)
                If IsDBNull(RS.Item("ZipCode")) = False Then DestRow.Item("ZipCode") = Mid(RS.Item("ZipCode"), 1, 10)
                DestRow.EndEdit()
                DestDS.Tables(DestTable).Rows.Add(DestRow)
                ' Each row is saved on its own so the identity read next comes right after this
                ' employee's save. The child imports run only when ACCSave returns True.
                If ACCSave(DestDS, DestDA, DestTable) = True Then
                    DestWrkCMD = New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", DestConn)
                    ' Despite its name, OldID here receives the new destination key.
                    OldID = CInt(DestWrkCMD.ExecuteScalar)
                    ImportTraining(I, OldID)
                    ImportHRActivties(I, OldID)
                End If
                DestRow = Nothing
            Loop
            DestConn.Close()
        End If
        RS.Close()

        Exit Sub

Err_Handler:

        '''''''''''''''''''''''
        'Catch Error
        '''''''''''''''''''''''
        frmAccUpgrade.lblErrors.Text = Err.Description
        ' When Command() returns "QATester" a dialog appears. Ignore resumes after the failing
        ' statement, Abort ends the import and keeps the rows saved so far, and Retry (Case Else)
        ' runs the failing statement again.
        If Command() = "QATester" Then
            Select Case MessageBox.Show(Err.Description, "Import Employees", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Hand)
                Case Windows.Forms.DialogResult.Ignore
                    Resume Next
                Case Windows.Forms.DialogResult.Abort
                    Exit Sub
                Case Else
                    Resume
            End Select
        Else
            ' Outside QA mode the error text stays in lblErrors until the next row clears it, is
            ' printed, and the import carries on with the next statement.
            Debug.Print(Err.Description)
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Copies the Training rows of one source MechCnt into the destination Training table, linking
    ''' each to NewUID. Nothing is done when ImportPM is True.
    ''' </summary>
    Private Sub ImportTraining(ByVal OldID As Integer, ByVal NewUID As Integer)
        If ImportPM = True Then Exit Sub
        Dim RS As OleDb.OleDbDataReader
        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        ''''''''''''''''''''''''''''
        Dim SQLSourceCmd As String
        Dim SQLDestinCmd As String
        Dim SrcTable As String
        Dim DestTable As String

        Dim ConnDestination As String
        Dim ConnSource As String
        ''''''''''''''''''''''''''
        Dim DestRow As System.Data.DataRow
        Dim DestDS As System.Data.DataSet
        Dim DestDA As System.Data.OleDb.OleDbDataAdapter
        Dim DestCMD As System.Data.OleDb.OleDbCommand
        Dim DestConn As System.Data.OleDb.OleDbConnection

        SQLSourceCmd = "SELECT * FROM Training WHERE MechCnt = " & OldID & " ORDER BY Description"
        SQLDestinCmd = "SELECT * FROM Training ORDER BY Description"
        SrcTable = "Training"
        DestTable = "Training"
        ConnDestination = connDesMain
        ConnSource = connSrcMain
        ' Opens its own source connection, separate from the caller's reader, which is still open.
        Conn = New System.Data.OleDb.OleDbConnection(ConnSource)
        Try
            Conn.Open()
        Catch ex As Exception
            ' A failed open shows the message with the SQL and connection string, then skips only
            ' this employee's training.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & SQLSourceCmd & vbCrLf & vbCrLf & ConnSource, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Cmd = New System.Data.OleDb.OleDbCommand(SQLSourceCmd, Conn)
        RS = Cmd.ExecuteReader

        If RS.IsClosed Then
            Exit Sub
        End If
        If IsNothing(RS) Then
            Exit Sub
        End If

        ' With no source rows the destination is never opened.
        If RS.HasRows Then
            DestConn = New System.Data.OleDb.OleDbConnection(ConnDestination)
            DestCMD = New System.Data.OleDb.OleDbCommand(SQLDestinCmd, DestConn)
            DestCMD.CommandTimeout = 30
            DestDA = New System.Data.OleDb.OleDbDataAdapter
            DestDA.SelectCommand = DestCMD
            DestConn.Open()
            DestDS = New System.Data.DataSet
            DestDA.Fill(DestDS, DestTable)

            Do While RS.Read
                DestRow = DestDS.Tables(DestTable).NewRow
                DestRow.BeginEdit()
                ' Setting EmployID to the new key links each training row to the imported
                ' employee.
                DestRow.Item("EmployID") = NewUID
                If IsDBNull(RS.Item("Certificate")) = False Then DestRow.Item("Certificate") = Mid(CStr(RS.Item("Certificate")), 1, 30)
                ' The source Date goes into recDate. Dates here are copied as they are, with no
                ' IsDate check.
                If IsDBNull(RS.Item("Date")) = False Then DestRow.Item("recDate") = RS.Item("Date")
                If IsDBNull(RS.Item("Description")) = False Then DestRow.Item("Description") = Mid(CStr(RS.Item("Description")), 1, 30)
                If IsDBNull(RS.Item("Institution")) = False Then DestRow.Item("Institution") = Mid(CStr(RS.Item("Institution")), 1, 30)
                If IsDBNull(RS.Item("RenewDate")) = False Then DestRow.Item("RenewDate") = RS.Item("RenewDate")
                DestRow.EndEdit()
                DestDS.Tables(DestTable).Rows.Add(DestRow)
                ' Each row is saved as it is added. The return value is not checked, so a failed
                ' save does not stop the remaining rows.
                ACCSave(DestDS, DestDA, DestTable)
            Loop
            DestConn.Close()
        End If
        RS.Close()
        Conn.Close()

    End Sub

    ''' <summary>
    ''' Returns the destination EmployID for a stored oldID. It returns -1 when OldCntNo is zero or
    ''' negative, when nothing matches, or when the connection will not open. For example, a row
    ''' with oldID 17 and EmployID 203 gives 203.
    ''' </summary>
    Public Function GetNewEmployeeUID(ByVal OldCntNo As Integer) As Integer
        Dim SQLCmd As String
        Dim Connection As String
        Dim Conn As OleDb.OleDbConnection
        Dim Cmd As OleDb.OleDbCommand
        Dim RS As OleDb.OleDbDataReader

        GetNewEmployeeUID = -1

        If OldCntNo > 0 Then
            SQLCmd = "SELECT oldID, EmployID, Name FROM Employees WHERE oldID = " & OldCntNo & " ORDER BY Name"
            ' The connection string comes from the form's text box, not from connDesMain.
            Connection = frmAccUpgrade.txtDestinationConnection.Text
            Conn = New System.Data.OleDb.OleDbConnection(Connection)
            Try
                Conn.Open()
            Catch ex As Exception
                If Command() = "QATester" Then
                    MessageBox.Show(ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & SQLCmd & vbCrLf & vbCrLf & Connection, "Get New Employee UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Conn.Close()
                ' The jump skips the query and leaves the default of -1.
                GoTo Err_Handler
            End Try

            Cmd = New System.Data.OleDb.OleDbCommand(SQLCmd, Conn)
            RS = Cmd.ExecuteReader
            ' Only the first row in Name order is read, so duplicate oldID values give the
            ' alphabetically first employee.
            If RS.HasRows Then
                RS.Read()
                GetNewEmployeeUID = CInt(RS.Item("EmployID"))
            End If
            RS.Close()
            Conn.Close()
        End If

' The label is only a jump target. With no On Error here, exceptions from ExecuteReader or CInt
' reach the caller.
Err_Handler:

    End Function

    ''' <summary>
    ''' Runs the same lookup as GetNewEmployeeUID but returns Name. It returns "" when nothing
    ''' matches or the open fails, and it has no guard on OldCntNo, so zero still runs a query.
    ''' </summary>
    Public Function GetEmployeeNameFromOld(ByVal OldCntNo As Integer) As String
        Dim SQLCmd As String
        Dim Connection As String
        Dim Conn As OleDb.OleDbConnection
        Dim Cmd As OleDb.OleDbCommand
        Dim RS As OleDb.OleDbDataReader

        GetEmployeeNameFromOld = ""

        SQLCmd = "SELECT oldID, EmployID, Name FROM Employees WHERE oldID = " & OldCntNo & " ORDER BY Name"
        Connection = frmAccUpgrade.txtDestinationConnection.Text
        Conn = New System.Data.OleDb.OleDbConnection(Connection)
        Try
            Conn.Open()
        Catch ex As Exception
            If Command() = "QATester" Then
                MessageBox.Show(ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & SQLCmd & vbCrLf & vbCrLf & Connection, "Get New Employee UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Conn.Close()
            GoTo Err_Handler
        End Try

        Cmd = New System.Data.OleDb.OleDbCommand(SQLCmd, Conn)
        RS = Cmd.ExecuteReader
        If RS.HasRows Then
            RS.Read()
            GetEmployeeNameFromOld = CStr(RS.Item("Name"))
        End If
        RS.Close()
        Conn.Close()

Err_Handler:

    End Function

    ''' <summary>
    ''' Copies one source MechCnt's Renewal rows into HRActivities in StartDate order, linking each
    ''' to NewUID. Nothing is done when ImportPM is True.
    ''' </summary>
    Private Sub ImportHRActivties(ByVal OldID As Integer, ByVal NewUID As Integer)
        If ImportPM = True Then Exit Sub
        Dim RS As OleDb.OleDbDataReader
        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        ''''''''''''''''''''''''''''
        Dim SQLSourceCmd As String
        Dim SQLDestinCmd As String
        Dim SrcTable As String
        Dim DestTable As String
        ''''''''''''''''''''''''''
        Dim ConnDestination As String
        Dim ConnSource As String
        ''''''''''''''''''''''''''
        Dim DestRow As System.Data.DataRow
        Dim DestDS As System.Data.DataSet
        Dim DestDA As System.Data.OleDb.OleDbDataAdapter
        Dim DestCMD As System.Data.OleDb.OleDbCommand
        Dim DestConn As System.Data.OleDb.OleDbConnection

        SQLSourceCmd = "SELECT * FROM Renewal WHERE MechCnt = " & OldID & " ORDER BY StartDate"
        SQLDestinCmd = "SELECT * FROM HRActivities ORDER BY StartDate"
        SrcTable = "Renewal"
        DestTable = "HRActivities"
        ConnDestination = connDesMain
        ConnSource = connSrcMain
        Conn = New System.Data.OleDb.OleDbConnection(ConnSource)
        Try
            Conn.Open()
        Catch ex As Exception
            ' A failed open reports the SQL and connection string and skips only this employee's
            ' activities.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & SQLSourceCmd & vbCrLf & vbCrLf & ConnSource, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Cmd = New System.Data.OleDb.OleDbCommand(SQLSourceCmd, Conn)
        RS = Cmd.ExecuteReader

        If RS.IsClosed Then
            Exit Sub
        End If
        If IsNothing(RS) Then
            Exit Sub
        End If

        If RS.HasRows Then
            DestConn = New System.Data.OleDb.OleDbConnection(ConnDestination)
            DestCMD = New System.Data.OleDb.OleDbCommand(SQLDestinCmd, DestConn)
            DestCMD.CommandTimeout = 30
            DestDA = New System.Data.OleDb.OleDbDataAdapter
            DestDA.SelectCommand = DestCMD
            DestConn.Open()
            DestDS = New System.Data.DataSet
            DestDA.Fill(DestDS, DestTable)

            Do While RS.Read
                DestRow = DestDS.Tables(DestTable).NewRow
                DestRow.BeginEdit()
                ' EmployID ties each activity to the new employee key.
                DestRow.Item("EmployID") = NewUID
                If IsDBNull(RS.Item("Comments")) = False Then DestRow.Item("Comments") = RS.Item("Comments")
                ' AppType maps to ActType. These fields are copied whole, without the Mid
                ' truncation used for employees.
                If IsDBNull(RS.Item("AppType")) = False Then DestRow.Item("ActType") = RS.Item("AppType")
                If IsDBNull(RS.Item("EndDate")) = False Then DestRow.Item("EndDate") = RS.Item("EndDate")
                If IsDBNull(RS.Item("StartDate")) = False Then DestRow.Item("StartDate") = RS.Item("StartDate")
                DestRow.EndEdit()
                DestDS.Tables(DestTable).Rows.Add(DestRow)
                ' Rows are saved one by one and the result is not checked, so later rows are still
                ' attempted after a failed save.
                ACCSave(DestDS, DestDA, DestTable)
            Loop
            DestConn.Close()
        End If
        RS.Close()
        Conn.Close()

    End Sub

#End Region

End Module
