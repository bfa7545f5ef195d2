''' <summary>
''' Copies downtime records from a source database into the Issues table of a destination database,
''' one row at a time, then copies each record's parts. ImportIssues reads every DownTime row and
''' maps its fields, trimming many text fields to fixed lengths. It saves each row at once, reads
''' the new autonumber and hands both keys to ImportIssueParts. ImportIssueParts copies the matching
''' IssueParts rows under the new key. Both routines use the module-level connection strings
''' connScrISSUES and connDesIssues, and both do nothing when ImportPM is True.
''' </summary>
Module modIssues
    Public Sub ImportIssues()
        If ImportPM = True Then Exit Sub
        ' From here on any runtime error jumps to Err_Handler; unless the program was started with
        ' DevTrace, the handler resumes at the next statement, so a failing row or field is
        ' skipped without a message.
        On Error GoTo Err_Handler

        Dim SQL As String
        Dim InsertSQL As String
        Dim connDes As String

        ' pass name of new table which contains updated data

        SQL = "SELECT * FROM DownTime ORDER BY Date"
        ' The whole destination table is loaded, so NewRow gets the destination schema and the
        ' adapter can write the added rows back.
        InsertSQL = "SELECT * FROM Issues ORDER BY Date"

        Dim sTableName As String = "DownTime"

        Dim sInsertTable As String = "Issues"
        connDes = connDesIssues
        Dim ScrConn As String = connScrISSUES
        lblImporting.Text = "Importing Issues Database..."
        lblImporting.Refresh()
        ' The counted rows only set the progress bar's maximum; the loop below reads the ordered
        ' reader and does not use this count.
        Dim rCount As Integer = GetRowCount(sTableName, ScrConn)

        Dim ScrCN As New OleDb.OleDbConnection(ScrConn)
        ScrCN.Open()

        Dim Scrcmd As New OleDb.OleDbCommand(SQL, ScrCN)
        Dim ScrReader As OleDb.OleDbDataReader = Scrcmd.ExecuteReader()

        If ScrReader.IsClosed = True Then
            Exit Sub
        End If

        Dim newCN As OleDb.OleDbConnection
        Dim newCMD As OleDb.OleDbCommand
        Dim wdTcmd As OleDb.OleDbCommand
        Dim newDA As OleDb.OleDbDataAdapter
        Dim newDS As DataSet
        Dim newRow As DataRow
        Dim NewID As Integer
        Dim oldID As Integer
        If ScrReader.HasRows Then
            newCN = New OleDb.OleDbConnection(connDes)

            newCMD = New OleDb.OleDbCommand(InsertSQL, newCN)
            newCMD.CommandTimeout = 30
            newDA = New OleDb.OleDbDataAdapter
            newDA.SelectCommand = newCMD

            newCN.Open()

            newDS = New DataSet
            newDA.Fill(newDS, sInsertTable)


            PBar1.Value = 0
            PBar1.Maximum = rCount
            Do While ScrReader.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing Issues Databases..."

                NewID = -1

                ' The source key is kept three ways: in oldID, as text in Reference, and as the
                ' lookup key for this issue's parts.
                oldID = CInt(ScrReader("DownCnt"))
                newRow = newDS.Tables(sInsertTable).NewRow
                newRow.BeginEdit()

                newRow("oldID") = oldID

                ' Mid(text, 1, 40) keeps at most the first 40 characters, so a 45-character name
                ' is stored as its first 40; shorter values pass unchanged.
                If Not IsDBNull(ScrReader("AssignedTo")) Then newRow("AssignedTo") = Mid(CStr(ScrReader("AssignedTo")), 1, 40)
                If Not IsDBNull(ScrReader("Comments")) Then newRow("CompletionNotes") = ScrReader("Comments")
                If Not IsDBNull(ScrReader("Date")) Then newRow("Date") = ScrReader("Date")
                If Not IsDBNull(ScrReader("Done")) Then newRow("IsCompleted") = ScrReader("Done")
                If Not IsDBNull(ScrReader("Issue")) Then newRow("IssueDetails") = ScrReader("Issue")
                If Not IsDBNull(ScrReader("Line")) Then newRow("Line") = Mid(CStr(ScrReader("Line")), 1, 50)
                If Not IsDBNull(ScrReader("Machine")) Then newRow("AssetName") = Mid(CStr(ScrReader("Machine")), 1, 40)
                ' Equipment keys are not copied directly but translated into destination asset IDs
                ' by GetNewAssetUID.
                If Not IsDBNull(ScrReader("EquipCnt")) Then newRow("AssetID") = GetNewAssetUID(CInt(ScrReader("EquipCnt")))
                If Not IsDBNull(ScrReader("Manager")) Then newRow("Manager") = Mid(CStr(ScrReader("Manager")), 1, 40)
                If Not IsDBNull(ScrReader("Reason")) Then newRow("Issue") = Mid(CStr(ScrReader("Reason")), 1, 50)
                If Not IsDBNull(ScrReader("ReportedBy")) Then newRow("ReportedBy") = Mid(CStr(ScrReader("ReportedBy")), 1, 40)
                If Not IsDBNull(ScrReader("Resolved")) Then newRow("DateResolved") = ScrReader("Resolved")
                If Not IsDBNull(ScrReader("Shift")) Then newRow("Crew") = Mid(CStr(ScrReader("Shift")), 1, 25)
                If Not IsDBNull(ScrReader("Status")) Then newRow("Status") = Mid(CStr(ScrReader("Status")), 1, 20)
                If Not IsDBNull(ScrReader("TxTime")) Then newRow("intTime") = Mid(CStr(ScrReader("txTime")), 1, 10)
                ' Type is shifted down by one, so a source type of 3 is stored as IssueType 2.
                If Not IsDBNull(ScrReader("Type")) Then newRow("IssueType") = ScrReader("Type") - 1
                newRow("Reference") = ScrReader("DownCnt").ToString
                newRow.EndEdit()
                newDS.Tables(sInsertTable).Rows.Add(newRow)


                ' Each row is saved before the next is read, so SELECT @@IDENTITY on the same
                ' connection returns the autonumber just given to this row; parts are imported
                ' only when the save reports success.
                If ACCSave(newDS, newDA, sInsertTable) Then
                    wdTcmd = New OleDb.OleDbCommand("SELECT @@IDENTITY", newCN)
                    NewID = CInt(wdTcmd.ExecuteScalar())

                    ' Fix Issue Parts
                    ImportIssueParts(NewID, oldID)
                End If

                newRow = Nothing
            Loop

            ScrReader.Close()

            newCN.Close()
        End If
        ScrCN.Close()

        Exit Sub
Err_Handler:
        ' Command() returns the command-line arguments, so only a DevTrace start gets detailed
        ' error handling.
        If Command() = "DevTrace" Then
            Dim sInfo As String
            sInfo = Err.Description
            ' Errors whose text mentions EquipCnt are only printed and skipped, so a bad equipment
            ' value leaves AssetID unset for that row.
            If InStr(sInfo, "EquipCnt") Then
                Debug.Print(Err.Description)
                Resume Next
            End If
            ' Abort stops the import, Ignore skips the failing statement, and Retry runs the same
            ' statement again through Resume.
            Dim Result As Short = MessageBox.Show(Err.Description, "Import Issues", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If Result = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next
            ElseIf Result = DialogResult.Abort Then
                Exit Sub
            Else
                Resume
            End If
        Else
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Copies the parts of one source issue, selected by its old DownCnt, into the destination
    ''' IssueParts table linked to the new issue ID. Errors other than a failed open are not handled
    ''' here and pass back to ImportIssues' handler.
    ''' </summary>
    Private Sub ImportIssueParts(ByVal NewID As Integer, ByVal oldID As Integer)
        If ImportPM = True Then Exit Sub
        Dim SQL As String
        Dim InsertSQL As String
        Dim connDes As String

        ' pass name of new table which contains updated data

        SQL = "SELECT * FROM IssueParts WHERE DownCnt = ? ORDER BY DownCnt"
        InsertSQL = "SELECT * FROM IssueParts"

        Dim sTableName As String = "IssueParts"

        Dim sInsertTable As String = "IssueParts"

        connDes = connDesIssues
        Dim ScrConn As String = connScrISSUES
        Dim ScrCN As New OleDb.OleDbConnection(ScrConn)
        Try
            ScrCN.Open()
        Catch ex As Exception
            ' The message includes the query and connection string; the routine then returns, and
            ' this issue gets no parts.
            Dim sMsg As String = ex.Message & vbCrLf & vbCrLf & SQL & vbCrLf & vbCrLf & ScrConn
            MessageBox.Show(sMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        Dim Scrcmd As New OleDb.OleDbCommand(SQL, ScrCN)
        Scrcmd.Parameters.AddWithValue("@DownCnt", oldID)
        Dim ScrReader As OleDb.OleDbDataReader = Scrcmd.ExecuteReader()

        If ScrReader.IsClosed = True Then
            Exit Sub
        End If

        If IsNothing(ScrReader) Then Exit Sub

        If ScrReader.HasRows Then
            Dim newCN As OleDb.OleDbConnection
            Dim newCMD As OleDb.OleDbCommand
            Dim newDA As OleDb.OleDbDataAdapter
            Dim newDS As DataSet
            Dim newRow As DataRow

            newCN = New OleDb.OleDbConnection(connDes)
            newCMD = New OleDb.OleDbCommand(InsertSQL, newCN)
            newCMD.CommandTimeout = 30

            newDA = New OleDb.OleDbDataAdapter
            newDA.SelectCommand = newCMD

            newCN.Open()

            newDS = New DataSet
            ' The full IssueParts table is loaded only to supply the schema for new rows and the
            ' adapter for saving them.
            newDA.Fill(newDS, sInsertTable)

            Do While ScrReader.Read
                newRow = newDS.Tables(sInsertTable).NewRow
                newRow.BeginEdit()
                ' Each copied part points to the newly assigned issue ID rather than to the old
                ' DownCnt.
                newRow("IssueID") = NewID
                If Not IsDBNull(ScrReader("CheckedOut")) Then newRow("CheckedOut") = ScrReader("CheckedOut")
                If Not IsDBNull(ScrReader("Description")) Then newRow("Description") = ScrReader("Description")
                ' Part keys are translated through GetNewPartUID, as asset keys are in
                ' ImportIssues.
                If Not IsDBNull(ScrReader("PartCnt")) Then newRow("PartCnt") = GetNewPartUID(CInt(ScrReader("PartCnt")))
                If Not IsDBNull(ScrReader("QtyUsed")) Then newRow("QtyUsed") = ScrReader("QtyUsed")
                newRow.EndEdit()
                newDS.Tables(sInsertTable).Rows.Add(newRow)


                ' Each part is saved as it is added, and the result is not checked, so one failed
                ' save does not stop the remaining parts.
                ACCSave(newDS, newDA, sInsertTable)

                newRow = Nothing
            Loop
            newCN.Close()
        End If
        ScrReader.Close()
        ScrCN.Close()

        Exit Sub

    End Sub

End Module
