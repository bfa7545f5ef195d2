Module modPOCopy
    ''' <summary>
    ''' Shared target connection, overwritten by POCopy and CopyPOItems before their adapters run;
    ''' OnRowUpdated queries whichever connection was assigned last, so it must be set before any
    ''' save that raises RowUpdated.
    ''' </summary>
    Private NewConnection As OleDb.OleDbConnection = Nothing

    Public Function POCopy(ByVal connFrom As String, ByVal connTo As String, _
                           ByVal FromSQL As String, Optional ByVal isArchive As Boolean = False) As String

        ' Any runtime error jumps to ContinueHere; the function result stays "FAILED" unless the
        ' normal path reaches the assignment after the loop.
        On Error GoTo ContinueHere

        POCopy = "FAILED"

        Dim conn1 As String = connFrom

        Dim Oleconn1 As New OleDb.OleDbConnection(conn1)
        Dim OleCmd1 As New OleDb.OleDbCommand()

        Dim Sql1 As String = ""
        Dim Sql2 As String = FromSQL
        Dim OleRead1 As OleDb.OleDbDataReader

        Dim Schema1 As DataTable

        Dim col1 As Integer
        Dim Index As Integer

        'Open Connection.
        Oleconn1.Open()
        OleCmd1.Connection = Oleconn1
        ' This reader only supplies column metadata; the rows to copy come from the caller's
        ' FromSQL on a second connection.
        OleCmd1.CommandText = "SELECT * FROM Purchase"

        ' KeyInfo makes the schema table carry base column names and key details, so
        ' BaseColumnName below is the real table column.
        OleRead1 = OleCmd1.ExecuteReader(CommandBehavior.KeyInfo)
        Schema1 = OleRead1.GetSchemaTable

        col1 = OleRead1.FieldCount
        ' VB array bounds are inclusive, so col1 columns give col1 + 1 slots; with 5 columns
        ' indices 0 to 5 exist and the loop below uses 0 to 4.
        Dim fld1(col1) As String
        Dim typ1(col1) As String
        Dim Siz1(col1) As Integer

        ' The schema table has one row per result column in reader order, so Index lines up fld1,
        ' typ1 and Siz1 with column positions; DataType.ToString yields names such as
        ' "System.String".
        For Each R1 As DataRow In Schema1.Rows
            fld1(Index) = R1.Item("BaseColumnName").ToString
            typ1(Index) = R1.Item("DataType").ToString
            Siz1(Index) = CInt(R1.Item("ColumnSize"))
            Index += 1
        Next

        OleRead1.Close()

        Oleconn1.Close()

        Dim Oleconn2 As New OleDb.OleDbConnection(connFrom)
        Oleconn2.Open()

        Dim OleCmd2 As New OleDb.OleDbCommand(Sql2, Oleconn2)
        Dim OleRead2 As OleDb.OleDbDataReader

        OleRead2 = OleCmd2.ExecuteReader()

        Dim Oleconn3 As New OleDb.OleDbConnection(connTo)
        ' Published before any save so OnRowUpdated can read the identity on this same connection.
        NewConnection = Oleconn3
        Dim OleCmd3 As New OleDb.OleDbCommand("SELECT * FROM Purchase ORDER BY PONum", Oleconn3)

        OleCmd3.CommandTimeout = 30

        Dim Adapter1 As New OleDb.OleDbDataAdapter
        Adapter1.SelectCommand = OleCmd3
        ' Opened before Fill so the connection stays open afterwards; the @@IDENTITY query inside
        ' the loop needs it open.
        Oleconn3.Open()

        Dim NewDataSet As New DataSet
        Dim NewRow As DataRow

        ' Loads the target Purchase table so the new rows get the target's column layout and the
        ' adapter has a select command to work from.
        Adapter1.Fill(NewDataSet, "Purchase")
        Dim Counter As Integer
        Dim JunkString As String
        Dim CKey As Integer

        ' Stays "FAILED" when the source query returns no rows, and becomes the function's return
        ' value after the loop.
        Dim ThisPONum As String = "FAILED"

        If OleRead2.IsClosed Then
            Exit Function
        End If

        If OleRead2.HasRows Then
            JunkString = "----"
            CKey = -1

            While OleRead2.Read
                ' A new PO number is requested for every source row, archive or not; only
                ' non-archive copies store it in PONum, but the last one requested is what the
                ' function returns.
                ThisPONum = NewPOID(False)
                NewRow = NewDataSet.Tables("Purchase").NewRow
                NewRow.BeginEdit()
                For Counter = 0 To (col1 - 1)
                    Select Case fld1(Counter)
                        ' The key is never copied, so the target's own UniqueID for the new row
                        ' comes from the identity lookups below.
                        Case "UniqueID"

                        Case "PONum"
                            If isArchive Then
                                NewRow!PONum = OleRead2!PONum
                            Else
                                NewRow!PONum = ThisPONum
                            End If

                        ' Archive keeps the original date and status; a plain copy starts fresh
                        ' with the current time and status 0.
                        Case "PODate"
                            If isArchive Then
                                NewRow!PODate = OleRead2!PODate
                            Else
                                NewRow!PODate = Now
                            End If

                        Case "Status"
                            If isArchive Then
                                NewRow!Status = OleRead2!Status
                            Else
                                NewRow!Status = 0
                            End If

                        ' These workflow and payment fields are carried over only when archiving;
                        ' a plain copy leaves them unassigned in the new row.
                        Case "DateRequired", "DatePromised", "DateOrdered", _
                             "Approved", "POPrinted", "Approval1", "Approval2", "Approval3", _
                             "Promised", "Confirmation", "InvoiceNo", _
                             "DateCompleted", "DatePaid", "PaymentMethod", "Recorded", _
                             "SentEmail"
                            If isArchive Then
                                ' Null source values are skipped, leaving the new row's column at
                                ' its DataTable default.
                                If Not IsDBNull(OleRead2(fld1(Counter))) Then
                                    ' Strings are cut to the target column size with the 1-based
                                    ' Mid; with ColumnSize 50 a 60-character value keeps its first
                                    ' 50 characters.
                                    If typ1(Counter) = "System.String" And Siz1(Counter) > 0 Then
                                        NewRow(fld1(Counter)) = Mid(OleRead2(fld1(Counter)), 1, Siz1(Counter))
                                    Else
                                        NewRow(fld1(Counter)) = OleRead2(fld1(Counter))
                                    End If
                                End If
                            End If

                        Case Else
                            ' Every remaining column is copied the same way in both modes, with
                            ' the same null skip and string truncation.
                            If Not IsDBNull(OleRead2(fld1(Counter))) Then
                                If typ1(Counter) = "System.String" And Siz1(Counter) > 0 Then
                                    NewRow(fld1(Counter)) = Mid(OleRead2(fld1(Counter)), 1, Siz1(Counter))
                                Else
                                    NewRow(fld1(Counter)) = OleRead2(fld1(Counter))
                                End If
                            End If

                    End Select
                Next

                'Announce events 
                AddHandler Adapter1.RowUpdated, AddressOf OnRowUpdated

                'End editing the sent row
                NewRow.EndEdit()

                'Add the row
                NewDataSet.Tables("Purchase").Rows.Add(NewRow)

                'Now, get the just created ID and add column data  
                Dim cmdGetIdentityGu As New OleDb.OleDbCommand("SELECT @@IDENTITY", Oleconn3)

                ' Fills UniqueID with the current @@IDENTITY of the target connection before
                ' saving; OnRowUpdated overwrites it after an insert.
                NewRow("UniqueID") = CInt(cmdGetIdentityGu.ExecuteScalar())
                CKey = CInt(NewRow("UniqueID"))
                ' When the save reports failure, this source row's children are not copied and, in
                ' archive mode, the source is not passed to DeleteRecord.
                If POData.SQLSave(NewDataSet, Adapter1, "Purchase") = False Then
                    Continue While
                Else

                    If Command() = "WelriTia" Then
                    End If

                    ' Re-read after the save because OnRowUpdated may have replaced UniqueID with
                    ' the identity of the inserted row.
                    CKey = CInt(NewRow!UniqueID)
                    ' The child copies match on the source record's UniqueID and write CKey as the
                    ' new parent key, so they run only after the parent row has a key.
                    CopyPOItems(OleRead2!UniqueID, CKey, connFrom, connTo, isArchive)
                    CopyPOAttachments(OleRead2!UniqueID, CKey, connFrom, connTo, isArchive)
                    CopyPOSpecial(OleRead2!UniqueID, CKey, connFrom, connTo, isArchive)
                    If isArchive Then
                        ' Runs only after a successful save and the child copy calls.
                        POData.DeleteRecord(OleRead2!UniqueID)
                    End If

                End If


            End While
        End If


' Reached after normal completion; closes the source readers and connections before the PO number
' is returned.
DiaErr1:
        OleRead1.Close()
        OleRead2.Close()
        Oleconn1.Close()
        Oleconn2.Close()

        ' Returns the PO number from NewPOID for the last row read, or "FAILED" when there were no
        ' rows.
        POCopy = ThisPONum
        Exit Function

' The dialog appears only when the command line equals "WelriTia". Ignore resumes at the statement
' after the failing one, Abort leaves with "FAILED", and any other answer retries the failing
' statement. Without that command line the function ends here and returns "FAILED".
ContinueHere:
        Dim Result1 As Short
        If Command() = "WelriTia" Then
            Result1 = MessageBox.Show(Err.Description, "Copy Purchase Document", _
            MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)

            If Result1 = System.Windows.Forms.DialogResult.Ignore Then Resume Next

            If Result1 = System.Windows.Forms.DialogResult.Abort Then Exit Function
            Resume
        End If
    End Function

    ''' <summary>
    ''' On an insert, the handler reads the new autonumber on NewConnection and writes it into the
    ''' row's UniqueID. SkipCurrentRow then stops the adapter's default handling of that row, so the
    ''' key just written is kept.
    ''' </summary>
    Private Sub OnRowUpdated(ByVal sender As Object, ByVal e As OleDb.OleDbRowUpdatedEventArgs)
        If e.StatementType = StatementType.Insert Then
            ' Retrieves the autonumber value and adds it to the row. 
            Dim cmdGetIdentityGu As New OleDb.OleDbCommand("SELECT @@IDENTITY", NewConnection)
            e.Row("UniqueID") = CInt(cmdGetIdentityGu.ExecuteScalar())
            e.Status = UpdateStatus.SkipCurrentRow
        End If
    End Sub

    ''' <summary>
    ''' Copies every POItems row whose PO_ID equals FromRec into the target database with PO_ID set
    ''' to NewRec, using the same schema-driven column walk as POCopy; archive mode keeps dates and
    ''' receipt fields.
    ''' </summary>
    Private Function CopyPOItems(ByVal FromRec As Integer, ByVal NewRec As Integer, ByVal connFrom As String, ByVal connTo As String, Optional ByVal isArchive As Boolean = False) As Boolean
        ' Errors are skipped statement by statement, so a failure in one row does not stop the
        ' remaining rows.
        On Error Resume Next
        CopyPOItems = False

        ' Negative source keys return False at once without opening any connection.
        If FromRec < 0 Then Exit Function

        Dim conn1 As String = connFrom

        Dim Oleconn1 As New OleDb.OleDbConnection(conn1)
        Dim OleCmd1 As New OleDb.OleDbCommand()

        Dim Sql1 As String = ""
        ' The integer key is appended as text, so the filter is always a plain number.
        Dim Sql2 As String = "SELECT * FROM POItems WHERE PO_ID = " & FromRec.ToString

        Dim OleRead1 As OleDb.OleDbDataReader
        Dim Schema1 As DataTable

        Dim col1 As Integer
        Dim Index As Integer

        'Open Connection.
        Oleconn1.Open()
        OleCmd1.Connection = Oleconn1
        OleCmd1.CommandText = "SELECT * FROM POItems"

        OleRead1 = OleCmd1.ExecuteReader(CommandBehavior.KeyInfo)
        Schema1 = OleRead1.GetSchemaTable

        col1 = OleRead1.FieldCount
        Dim fld1(col1) As String
        Dim typ1(col1) As String
        Dim Siz1(col1) As Integer

        For Each R1 As DataRow In Schema1.Rows
            fld1(Index) = R1.Item("BaseColumnName").ToString
            typ1(Index) = R1.Item("DataType").ToString
            Siz1(Index) = CInt(R1.Item("ColumnSize"))
            Index += 1
        Next

        OleRead1.Close()
        Oleconn1.Close()

        Dim Oleconn2 As New OleDb.OleDbConnection(connFrom)
        Oleconn2.Open()

        Dim OleCmd2 As New OleDb.OleDbCommand(Sql2, Oleconn2)
        Dim OleRead2 As OleDb.OleDbDataReader

        OleRead2 = OleCmd2.ExecuteReader()

        Dim Oleconn3 As New OleDb.OleDbConnection(connTo)
        ' Replaces the shared connection so OnRowUpdated's identity lookups for item inserts run
        ' on this target connection.
        NewConnection = Oleconn3
        Dim OleCmd3 As New OleDb.OleDbCommand("SELECT * FROM POItems ORDER BY ItemID", Oleconn3)

        OleCmd3.CommandTimeout = 30

        Dim Adapter1 As New OleDb.OleDbDataAdapter
        Adapter1.SelectCommand = OleCmd3
        Oleconn3.Open()

        Dim NewDataSet As New DataSet
        Dim NewRow As DataRow

        ' Fill gives the DataTable the target POItems layout; the new rows are then added to it.
        Adapter1.Fill(NewDataSet, "POItems")
        Dim Counter As Integer
        Dim JunkString As String
        Dim CKey As Integer

        If OleRead2.IsClosed Then Exit Function

        If OleRead2.HasRows Then

            While OleRead2.Read
                JunkString = "----"
                CKey = -1
                NewRow = NewDataSet.Tables("POItems").NewRow
                NewRow.BeginEdit()
                For Counter = 0 To (col1 - 1)
                    Select Case fld1(Counter)
                        ' ItemID is never copied, so the target assigns its own item key.
                        Case "ItemID"

                        Case "PO_ID"
                            ' Re-parents every copied item to the new purchase record.
                            NewRow("PO_ID") = CInt(NewRec)

                        Case "PODate"
                            If isArchive Then
                                ' The archive date comes from the source column named Date, not
                                ' PODate.
                                NewRow!PODate = OleRead2!Date
                            Else
                                NewRow!PODate = Now
                            End If

                        ' Received, completed and invoiced values carry over only when archiving;
                        ' a plain copy leaves them unassigned.
                        Case "QtyReceived", "Completed", "Invoiced"
                            If isArchive Then
                                If Not IsDBNull(OleRead2(fld1(Counter))) Then
                                    NewRow(fld1(Counter)) = OleRead2(fld1(Counter))
                                End If
                            End If

                        Case Else
                            If Not IsDBNull(OleRead2(fld1(Counter))) Then
                                If typ1(Counter) = "System.String" And Siz1(Counter) > 0 Then
                                    If Not IsDBNull(OleRead2(fld1(Counter))) Then
                                        NewRow(fld1(Counter)) = Mid(OleRead2(fld1(Counter)), 1, Siz1(Counter))
                                    End If
                                Else
                                    If Not IsDBNull(OleRead2(fld1(Counter))) Then
                                        NewRow(fld1(Counter)) = OleRead2(fld1(Counter))
                                    End If
                                End If
                            End If
                    End Select

                Next

                'End editing the sent row
                NewRow.EndEdit()

                'Add the row
                NewDataSet.Tables("POItems").Rows.Add(NewRow)
                ' The save result is not acted on, so every source item is attempted whatever the
                ' outcome of earlier saves.
                If POData.SQLSave(NewDataSet, Adapter1, "POItems") = False Then
                End If

            End While
        End If

DiaErr1:
        OleRead1.Close()
        OleRead2.Close()
        Oleconn1.Close()
        Oleconn2.Close()

        Exit Function

' Only reached by an explicit jump. It shows an Abort/Retry/Ignore dialog when the command line
' equals "WelriTia", and otherwise returns False.
ContinueHere:
        Dim Result1 As Short
        If Command() = "WelriTia" Then
            Result1 = MessageBox.Show(Err.Description, "Copy PO Items", _
                                    MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If Result1 = System.Windows.Forms.DialogResult.Ignore Then Resume Next

            If Result1 = System.Windows.Forms.DialogResult.Abort Then Exit Function
            Resume
        End If
    End Function

    ''' <summary>
    ''' Copies Attachments rows whose ParentID equals FromRec into the target, re-parented to
    ''' NewRec. It returns True only when the adapter update completes without an exception.
    ''' </summary>
    Private Function CopyPOAttachments(ByVal FromRec As Integer, ByVal NewRec As Integer, ByVal connFrom As String, ByVal connTo As String, _
                                       Optional ByVal isArchive As Boolean = False) As Boolean

        Dim success As Boolean = False

        If FromRec < 0 Then Exit Function

        Dim SQL1 As String = "SELECT * FROM Attachments WHERE ParentID = " & FromRec.ToString
        Dim SQL2 As String = "SELECT * FROM Attachments WHERE ParentID = " & NewRec.ToString
        ' The select on the new parent gives the command builder a source table to build its
        ' commands from; the DataSet is never filled, so every added row is sent as an insert.
        Dim Adapter1 As New OleDb.OleDbDataAdapter(SQL2, connTo)
        Dim NewDataSet As New ZalroZaDataSet
        Dim cb1 As OleDb.OleDbCommandBuilder

        Dim Oleconn2 As New OleDb.OleDbConnection(connFrom)

        Oleconn2.Open()
        Dim OleCmd2 As New OleDb.OleDbCommand(SQL1, Oleconn2)
        Dim OleRead2 As OleDb.OleDbDataReader

        OleRead2 = OleCmd2.ExecuteReader

        If OleRead2.HasRows Then


            While OleRead2.Read

                Dim NewRow As DataRow
                NewRow = NewDataSet.Tables("Attachments").NewRow
                NewRow.BeginEdit()
                ' ParentID always takes the new key; the remaining fields are copied only when not
                ' null.
                NewRow("ParentID") = CInt(NewRec)

                If Not IsDBNull(OleRead2("Description")) Then NewRow("Description") = OleRead2("Description")
                If Not IsDBNull(OleRead2("Module")) Then NewRow("Module") = OleRead2("Module")
                If Not IsDBNull(OleRead2("Link")) Then NewRow("Link") = OleRead2("Link")
                If Not IsDBNull(OleRead2("AttType")) Then NewRow("AttType") = OleRead2("AttType")

                'End editing the sent row
                NewRow.EndEdit()

                'Add the row
                NewDataSet.Tables("Attachments").Rows.Add(NewRow)

            End While
        End If

        OleRead2.Close()

        Try
            ' OleDbCommandBuilder supplies the insert command that Update needs for the added
            ' rows.
            cb1 = New OleDb.OleDbCommandBuilder(Adapter1)
            Adapter1.UpdateCommand = cb1.GetUpdateCommand
            Adapter1.Update(NewDataSet, "Attachments")
            ' Runs only after a successful Update, marking the rows as unchanged.
            NewDataSet.AcceptChanges()
            success = True
        Catch ex As Exception
            ' A failure shows a warning and returns False; the source connection is still closed
            ' below.
            MessageBox.Show(ex.Message, "Copy PO Attachments", _
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            success = False
        End Try

        Oleconn2.Close()
        Return success


    End Function


    ''' <summary>
    ''' Does for Special rows what CopyPOAttachments does for attachments: it copies each row of
    ''' FromRec to NewRec with a builder-generated insert. It returns True only when the update
    ''' succeeds.
    ''' </summary>
    Private Function CopyPOSpecial(ByVal FromRec As Integer, ByVal NewRec As Integer, ByVal connFrom As String, ByVal connTo As String, _
                                       Optional ByVal isArchive As Boolean = False) As Boolean

        Dim success As Boolean = False

        ' Negative source keys return False without touching either database.
        If FromRec < 0 Then Exit Function

        Dim SQL1 As String = "SELECT * FROM Special WHERE ParentID = " & FromRec.ToString     ' Current record
        Dim SQL2 As String = "SELECT * FROM Special WHERE ParentID = " & NewRec.ToString
        Dim Adapter1 As New OleDb.OleDbDataAdapter(SQL2, connTo)
        Dim NewDataSet As New ZalroZaDataSet
        Dim cb1 As OleDb.OleDbCommandBuilder

        Dim Oleconn2 As New OleDb.OleDbConnection(connFrom)

        Oleconn2.Open()
        Dim OleCmd2 As New OleDb.OleDbCommand(SQL1, Oleconn2)
        Dim OleRead2 As OleDb.OleDbDataReader

        OleRead2 = OleCmd2.ExecuteReader

        If OleRead2.HasRows Then

            While OleRead2.Read

                Dim NewRow As DataRow
                NewRow = NewDataSet.Tables("Special").NewRow
                NewRow.BeginEdit()
                ' ParentID is forced to the new key; the type, group, ten titles and ten fields
                ' are copied only when not null.
                NewRow("ParentID") = CInt(NewRec)

                If Not IsDBNull(OleRead2("ModuleNo")) Then NewRow("ModuleNo") = OleRead2("ModuleNo")
                If Not IsDBNull(OleRead2("Type")) Then NewRow("Type") = OleRead2("Type")
                If Not IsDBNull(OleRead2("GroupName")) Then NewRow("GroupName") = OleRead2("GroupName")
                If Not IsDBNull(OleRead2("Title1")) Then NewRow("Title1") = OleRead2("Title1")
                If Not IsDBNull(OleRead2("Title2")) Then NewRow("Title2") = OleRead2("Title2")
                If Not IsDBNull(OleRead2("Title3")) Then NewRow("Title3") = OleRead2("Title3")
                If Not IsDBNull(OleRead2("Title4")) Then NewRow("Title4") = OleRead2("Title4")
                If Not IsDBNull(OleRead2("Title5")) Then NewRow("Title5") = OleRead2("Title5")
                If Not IsDBNull(OleRead2("Title6")) Then NewRow("Title6") = OleRead2("Title6")
                If Not IsDBNull(OleRead2("Title7")) Then NewRow("Title7") = OleRead2("Title7")
                If Not IsDBNull(OleRead2("Title8")) Then NewRow("Title8") = OleRead2("Title8")
                If Not IsDBNull(OleRead2("Title9")) Then NewRow("Title9") = OleRead2("Title9")
                If Not IsDBNull(OleRead2("Title10")) Then NewRow("Title10") = OleRead2("Title10")

                If Not IsDBNull(OleRead2("Field1")) Then NewRow("Field1") = OleRead2("Field1")
                If Not IsDBNull(OleRead2("Field2")) Then NewRow("Field2") = OleRead2("Field2")
                If Not IsDBNull(OleRead2("Field3")) Then NewRow("Field3") = OleRead2("Field3")
                If Not IsDBNull(OleRead2("Field4")) Then NewRow("Field4") = OleRead2("Field4")
                If Not IsDBNull(OleRead2("Field5")) Then NewRow("Field5") = OleRead2("Field5")
                If Not IsDBNull(OleRead2("Field6")) Then NewRow("Field6") = OleRead2("Field6")
                If Not IsDBNull(OleRead2("Field7")) Then NewRow("Field7") = OleRead2("Field7")
                If Not IsDBNull(OleRead2("Field8")) Then NewRow("Field8") = OleRead2("Field8")
                If Not IsDBNull(OleRead2("Field9")) Then NewRow("Field9") = OleRead2("Field9")
                If Not IsDBNull(OleRead2("Field10")) Then NewRow("Field10") = OleRead2("Field10")

                'End editing the sent row
                NewRow.EndEdit()

                'Add the row
                NewDataSet.Tables("Special").Rows.Add(NewRow)

            End While
        End If

        OleRead2.Close()

        Try
            ' The builder derives its commands from the Special select on NewRec against connTo.
            cb1 = New OleDb.OleDbCommandBuilder(Adapter1)
            Adapter1.UpdateCommand = cb1.GetUpdateCommand
            Adapter1.Update(NewDataSet, "Special")
            NewDataSet.AcceptChanges()
            success = True
        Catch ex As Exception
            ' A failure shows a warning and returns False instead of raising an error to POCopy.
            MessageBox.Show(ex.Message, "Copy PO Special", _
                          MessageBoxButtons.OK, MessageBoxIcon.Warning)
            success = False
        End Try

        Oleconn2.Close()
        Return success

    End Function


End Module
