' Copies work-order data from the source database, reached through MainConnection, connSrcMain and
' AccessReader, into the destination database named by connDesWO, one table at a time. Each import
' reads a source table and fills a DataSet with the existing destination table through an
' OleDbDataAdapter. It then adds one new DataRow per source row and passes the DataSet to ACCSave
' right away, stepping PBar1 and setting lblImporting as it goes. Source keys are kept in each new
' row's oldID column, and ImportWorkOrders translates instruction and PM group keys by looking
' those up, so ImportWOSupportItems has to run first. Most routines under On Error carry on past a
' failing statement unless the command line matches the fixed string, which instead offers Abort,
' Retry or Ignore.
Imports System.Data.OleDb

Module modWorkOrders

    ''' <summary>
    ''' Runs the three support imports in this fixed sequence. ImportWorkOrders later looks up
    ''' instructions and PM groups in the destination by oldID, so those lookups find a match only
    ''' once these imports have run; otherwise they return -1 or "Unknown".
    ''' </summary>
    Public Sub ImportWOSupportItems()
        ImportWorkInstructions()
        ImportRepairCodes()
        ImportPMGroups()
    End Sub

    ''' <summary>
    ''' Appends one destination Instructions row for each source instruction whose Description is
    ''' not blank, storing the source InstructCnt in oldID so that work orders can be mapped to the
    ''' new InstructID later. Nothing here looks for destination rows with the same oldID, so a
    ''' second run adds the rows again.
    ''' </summary>
    Private Sub ImportWorkInstructions()
        ' From here a runtime error jumps to ErrHandler. Without the matching command line the
        ' handler resumes after the failing statement, so that statement is skipped and the import
        ' goes on.
        On Error GoTo ErrHandler
        lblImporting.Text = "Importing Work Instructions..."
        ' Refresh repaints the label immediately instead of waiting for the next normal paint.
        lblImporting.Refresh()

        Dim SourceQuery As String = "SELECT * FROM Instructions ORDER BY Description"
        Dim DestQuery As String = "SELECT * FROM Instructions ORDER BY Title"
        Dim SourceTable As String = "Instructions"
        Dim DestTable As String = "Instructions"

        Dim DestConnection As String = connDesWO
        Dim CurrConnection As String = MainConnection
        ' rowCount is used only as PBar1.Maximum; the bar then steps once per imported row.
        Dim rowCount As Integer = GetRowCount(SourceTable, CurrConnection)

        Dim ODR As OleDb.OleDbDataReader

        ' AccessReader receives only the query text, so the source connection is whatever it uses.
        ' A closed reader ends the routine before the destination is opened.
        ODR = AccessReader(SourceQuery)
        If ODR.IsClosed Then
            Exit Sub
        End If
        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            ' The whole destination table is loaded once. The DataSet supplies the schema for
            ' NewRow, and the same DataSet and adapter are passed to ACCSave for every new row.
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            Dim CntNo As Integer

            PBar1.Value = 0
            PBar1.Maximum = rowCount
            Do While ODR.Read
                If IsDBNull(ODR.Item("Description")) = False Then
                    ' Rows whose Description is null or only spaces are passed over without moving
                    ' the progress bar, so the bar can finish below its maximum.
                    If Trim(ODR.Item("Description")) <> "" Then           '--- Record needs to be added
                        PBar1.Value += 1
                        lblImporting.Text = "Importing Work Instructions..."

                        ' The source key goes into oldID; GetNewInstructionsUID and
                        ' GetNewInstructionsTitle later search on it.
                        CntNo = ODR.Item("InstructCnt")
                        nwRow = nwDS.Tables(DestTable).NewRow()
                        With nwRow
                            .BeginEdit()
                            .Item("oldID") = CntNo
                            If IsDBNull(ODR.Item("Description")) = False Then
                                ' Mid from position 1 keeps at most 50 characters. For example, a
                                ' 72-character description becomes a 50-character Title, and a
                                ' 20-character one is copied whole.
                                .Item("Title") = Mid(ODR.Item("Description"), 1, 50)
                            End If
                            If IsDBNull(ODR.Item("Instructions")) = False Then
                                .Item("Instructions") = ODR.Item("Instructions")
                            End If
                            If IsDBNull(ODR.Item("InsType")) = False Then
                                .Item("InsType") = ODR.Item("InsType")
                            End If
                            .EndEdit()
                        End With
                        nwDS.Tables(DestTable).Rows.Add(nwRow)

                        ' ACCSave is called after every single Rows.Add, so each row is handed
                        ' over as soon as it is built rather than in one batch at the end.
                        ACCSave(nwDS, nwAdapter, DestTable)

                        nwRow = Nothing
                    End If
                End If

            Loop

            ODR.Close()
            nwConnection.Close()
        End If
        Exit Sub
' The dialog appears only when Command() returns the fixed string checked here. Abort leaves the
' sub, Ignore continues after the failing statement, and Retry falls through to Resume. In every
' other case the error is passed over with Resume Next.
ErrHandler:
        If Command() = "WelriTia" Then
            Dim msgResult As Short = MessageBox.Show(Err.Description, "Import Instructions", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If msgResult = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next     'We'll try to keep going
            End If
            If msgResult = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            End If
            ' Resume re-executes the statement that failed. If it fails again, control comes back
            ' here and the dialog is shown again.
            Resume
        End If
        Resume Next
    End Sub

    ''' <summary>
    ''' Translates a source InstructCnt into the InstructID that ImportWorkInstructions gave it, by
    ''' matching the destination oldID column. It returns -1 when the connection cannot be opened or
    ''' no row matches. When several rows share the oldID, the first one by Title is used.
    ''' </summary>
    Public Function GetNewInstructionsUID(ByVal OldCntNo As Integer) As Integer
        Dim newCnt As Integer = -1
        Dim ODR As OleDb.OleDbDataReader
        Dim CmdSQL As String = "SELECT InstructID, OldID, Title FROM Instructions WHERE OldID = " & OldCntNo & " ORDER BY Title"
        Dim DestConnection As String = connDesWO

        Dim CmdConnection As New OleDbConnection(DestConnection)
        Try
            CmdConnection.Open()
        Catch ex As Exception
            ' The error text, including the query and connection string, is shown only with the
            ' matching command line. Either way the caller just gets -1.
            If Command() = "WelriTia" Then
                MessageBox.Show(ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & CmdSQL & vbCrLf & vbCrLf & DestConnection, "Get New Employee UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CmdConnection.Close()
            Return newCnt
        End Try

        Dim CmdCommand As New OleDbCommand(CmdSQL, CmdConnection)

        ODR = CmdCommand.ExecuteReader()

        ' Only the first row of the result is read; any further matches are ignored.
        If ODR.HasRows Then
            ODR.Read()
            newCnt = ODR.Item("InstructID")
        End If

        ODR.Close()
        CmdConnection.Close()

        Return newCnt
    End Function
    ''' <summary>
    ''' Runs the same oldID lookup as GetNewInstructionsUID but returns the Title. It returns
    ''' "Unknown" when the open or the query fails or no row matches. AddPMInstructions uses both
    ''' lookups, so an unmatched instruction gets InstructID -1 together with Title "Unknown".
    ''' </summary>
    Public Function GetNewInstructionsTitle(ByVal OldCntNo As Integer) As String
        Dim newCnt As String = "Unknown"
        Dim ODR As OleDb.OleDbDataReader
        Dim CmdSQL As String = "SELECT InstructID, OldID, Title FROM Instructions WHERE OldID = " & OldCntNo & " ORDER BY Title"
        Dim DestConnection As String = connDesWO

        Dim CmdConnection As New OleDbConnection(DestConnection)
        Try
            CmdConnection.Open()
        Catch ex As Exception
            If Command() = "WelriTia" Then
                MessageBox.Show(ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & CmdSQL & vbCrLf & vbCrLf & DestConnection, "Get New Employee UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CmdConnection.Close()
            Return newCnt
        End Try

        Dim CmdCommand As New OleDbCommand(CmdSQL, CmdConnection)

        ' Unlike the UID lookup, a failure in ExecuteReader is also caught here and turned into
        ' the "Unknown" result.
        Try
            ODR = CmdCommand.ExecuteReader()
        Catch Exp As Exception
            If Command() = "WelriTia" Then
                Dim strExcp As String = Exp.Message & "(Open Connection)" & vbCrLf & vbCrLf & CmdSQL & vbCrLf & vbCrLf & DestConnection
                MessageBox.Show(strExcp, "Get New Instructions Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CmdConnection.Close()
            Return newCnt
        End Try

        If ODR.HasRows Then
            ODR.Read()
            ' When several imported instructions share this oldID, the Title that sorts first is
            ' returned.
            newCnt = ODR.Item("Title")
        End If

        ODR.Close()
        CmdConnection.Close()

        Return newCnt
    End Function

    ''' <summary>
    ''' Converts each source Tasks row into a WorkOrders row. Type and status codes are renumbered,
    ''' and linked keys are translated through the lookup functions. Once a row is saved, its new
    ''' identity is used to create the asset, instruction, parts and labor rows for that work order.
    ''' Every source task is imported; no rows are filtered out.
    ''' </summary>
    Public Sub ImportWorkOrders()
        On Error GoTo ErrHandler
        lblImporting.Text = "Importing Work Orders..."
        lblImporting.Refresh()
        ' ImportClassifications runs at the start of every work-order import, so each call appends
        ' its WOQuick rows again.
        ImportClassifications()

        Dim SourceQuery As String = "SELECT * FROM Tasks ORDER BY TaskID"
        Dim DestQuery As String = "SELECT * FROM WorkOrders ORDER BY TaskID"
        Dim SourceTable As String = "Tasks"
        Dim DestTable As String = "WorkOrders"

        Dim DestConnection As String = connDesWO
        Dim CurrConnection As String = MainConnection
        ' The count of source Tasks rows becomes the progress maximum. PBar1 steps once per task
        ' read.
        Dim rowCount As Integer = GetRowCount(SourceTable, CurrConnection)

        Dim ODR As OleDb.OleDbDataReader

        ODR = AccessReader(SourceQuery)
        If ODR.IsClosed Then
            Exit Sub
        End If
        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            Dim CntNo As Integer
            Dim intTmp As Integer
            Dim strVal1 As String

            PBar1.Value = 0
            PBar1.Maximum = rowCount

            Do While ODR.Read
                '--- Record needs to be added
                PBar1.Value += 1
                lblImporting.Text = "Importing Work Orders..."

                ' CntNo holds the source TaskCnt. It is stored in oldID and is also the key that
                ' ImportWOParts and ImportWOLabor use to find this task's parts and labor in the
                ' source.
                CntNo = ODR.Item("TaskCnt")
                nwRow = nwDS.Tables(DestTable).NewRow()
                With nwRow
                    .BeginEdit()
                    .Item("oldID") = CntNo
                    ' TaskType 0, 1 and 2 all become WOType 0. Any other value, and a null,
                    ' becomes 9; for example, TaskType 5 gives WOType 9.
                    If IsDBNull(ODR.Item("TaskType")) = False Then
                        Select Case ODR.Item("TaskType")
                            Case 0, 1, 2
                                .Item("WOType") = 0       '--- Work Order
                            Case Else
                                .Item("WOType") = 9       '--- Other
                        End Select
                    Else
                        .Item("WOType") = 9               '--- Other
                    End If
                    ' Source status codes are renumbered: 0→7, 1→6, 2→9, 3→10, 4→0. Any other
                    ' value, and a null, falls back to 7. Only code 2 also sets PercentDone, to
                    ' 100.
                    If IsDBNull(ODR.Item("Status")) = False Then
                        Select Case ODR.Item("Status")
                            Case 0        '--- Logged
                                .Item("Status") = 7
                            Case 1        '--- Assigned
                                .Item("Status") = 6
                            Case 2        '--- Done
                                .Item("Status") = 9
                                .Item("PercentDone") = 100
                            Case 3        '--- Closed
                                .Item("Status") = 10
                            Case 4        '--- Canceled
                                .Item("Status") = 0
                            Case Else
                                .Item("Status") = 7
                        End Select
                    Else
                        .Item("Status") = 7
                    End If
                    ' Text columns are cut with Mid to fixed lengths (Account to 30 characters);
                    ' shorter values pass through unchanged.
                    If IsDBNull(ODR.Item("Account")) = False Then .Item("Account") = Mid(ODR.Item("Account"), 1, 30)
                    If IsDBNull(ODR.Item("Assign1")) = False Then .Item("Assign1") = ODR.Item("Assign1")
                    If IsDBNull(ODR.Item("Assign2")) = False Then .Item("Assign2") = ODR.Item("Assign2")
                    If IsDBNull(ODR.Item("Assign3")) = False Then .Item("Assign3") = ODR.Item("Assign3")
                    If IsDBNull(ODR.Item("Comments1")) = False Then .Item("Comments1") = ODR.Item("Comments1")
                    ' The source's second comments field is stored in the Delays column.
                    If IsDBNull(ODR.Item("Comments2")) = False Then .Item("Delays") = ODR.Item("Comments2")
                    If IsDBNull(ODR.Item("Completed")) = False Then .Item("CompletionDate") = ODR.Item("Completed")
                    If IsDBNull(ODR.Item("CompletedBy")) = False Then
                        ' CompletedBy holds a source employee key. GetEmployeeName turns it into a
                        ' name, which is cut to 40 characters.
                        Dim strTmp As String = GetEmployeeName(ODR.Item("CompletedBy"))
                        .Item("CompletedBy") = Mid(strTmp, 1, 40)
                    End If
                    If IsDBNull(ODR.Item("CurrMeter")) = False Then .Item("MeterValue") = ODR.Item("CurrMeter")
                    If IsDBNull(ODR.Item("Date")) = False Then .Item("DateCreated") = ODR.Item("Date")
                    If IsDBNull(ODR.Item("Description")) = False Then .Item("Subject") = Mid(ODR.Item("Description"), 1, 100)
                    If IsDBNull(ODR.Item("EmailDone")) = False Then .Item("RequesterEmail") = ODR.Item("EmailDone")
                    If IsDBNull(ODR.Item("EndTime")) = False Then .Item("EndTime") = Mid(ODR.Item("EndTime"), 1, 10)
                    ' Yes/no flags such as Generated default to False when the source value is
                    ' null, so these columns always get a value.
                    If IsDBNull(ODR.Item("Generated")) = False Then
                        .Item("Generated") = ODR.Item("Generated")
                    Else
                        .Item("Generated") = False
                    End If
                    If IsDBNull(ODR.Item("GenerateWhenDone")) = False Then
                        .Item("GenerateWhenDone") = ODR.Item("GenerateWhenDone")
                    Else
                        .Item("GenerateWhenDone") = False
                    End If
                    ' GroupCnt is translated through the PM_Groups oldID lookup. When no imported
                    ' group matches, GetNewPMGroupUID returns -1, and -1 is what PMGroupID
                    ' receives.
                    If IsDBNull(ODR.Item("GroupCnt")) = False Then
                        intTmp = -1
                        intTmp = GetNewPMGroupUID(ODR.Item("GroupCnt"))
                        .Item("PMGroupID") = intTmp
                    End If
                    If IsDBNull(ODR.Item("Inspected")) = False Then
                        Dim strTmp As String = GetEmployeeName(ODR.Item("Inspected"))
                        .Item("InspectedBy") = Mid(strTmp, 1, 40)
                    End If
                    If IsDBNull(ODR.Item("Labor")) = False Then
                        ' The value is turned into text, any "$" is removed, and Val parses the
                        ' result. Val reads only the leading number, so "$45.50" gives 45.5, and
                        ' text that does not begin with a number gives 0.
                        strVal1 = ODR.Item("Labor").ToString
                        strVal1 = Replace(strVal1, "$", "")
                        .Item("CostLabor") = Val(strVal1)
                    End If
                    If IsDBNull(ODR.Item("Line")) = False Then .Item("Classification") = Mid(ODR.Item("Line"), 1, 30)
                    ' When ImportPM is True, EmailList, CostParts and PMMember are left unset, and
                    ' ImportWOParts also returns at once.
                    If ImportPM = False Then
                        If IsDBNull(ODR.Item("MailList")) = False Then .Item("EmailList") = ODR.Item("MailList")
                        If IsDBNull(ODR.Item("Materials")) = False Then
                            strVal1 = ODR.Item("Materials").ToString
                            strVal1 = Replace(strVal1, "$", "")
                            .Item("CostParts") = Val(strVal1)
                        End If
                        If IsDBNull(ODR.Item("PMGroup")) = False Then
                            .Item("PMMember") = ODR.Item("PMGroup")
                        Else
                            .Item("PMMember") = False
                        End If
                    End If
                    If IsDBNull(ODR.Item("NextMeter")) = False Then
                        .Item("NextMeter") = ODR.Item("NextMeter")
                    End If
                    If IsDBNull(ODR.Item("Priority")) = False Then
                        ' A positive priority is lowered by one, so source 3 becomes 2 and 1
                        ' becomes 0. Zero and negative values are copied unchanged, so both source
                        ' 0 and source 1 end up as 0.
                        If ODR.Item("Priority") > 0 Then
                            .Item("Priority") = ODR.Item("Priority") - 1
                        Else
                            .Item("Priority") = ODR.Item("Priority")
                        End If
                    End If
                    If IsDBNull(ODR.Item("Project")) = False Then .Item("Project") = Mid(ODR.Item("Project"), 1, 30)
                    ' A null Recurr is stored as the text "None" instead of being left null.
                    ' Otherwise the value is cut to 50 characters.
                    If IsDBNull(ODR.Item("Recurr")) = False Then .Item("RecurranceInfo") = Mid(ODR.Item("Recurr"), 1, 50) Else .Item("RecurranceInfo") = "None"
                    If IsDBNull(ODR.Item("RecurrDays")) = False Then .Item("RecurXX") = ODR.Item("RecurrDays")
                    If IsDBNull(ODR.Item("SafetyCnt")) = False Then
                        ' SafetyCnt is a source instruction key. It becomes the new InstructID, or
                        ' -1 when no imported instruction has that oldID.
                        .Item("SafetyID") = GetNewInstructionsUID(ODR.Item("SafetyCnt"))
                    End If
                    If IsDBNull(ODR.Item("ScheduleEnd")) = False Then .Item("EndDate") = ODR.Item("ScheduleEnd")
                    If IsDBNull(ODR.Item("ScheduleStart")) = False Then .Item("StartDate") = ODR.Item("ScheduleStart")
                    If IsDBNull(ODR.Item("SentMail")) = False Then
                        .Item("AutoEmailSent") = ODR.Item("SentMail")
                    Else
                        .Item("AutoEmailSent") = False
                    End If
                    ' Start and end times are stored as text of at most 10 characters; TaskID is
                    ' cut to 20 on the next line.
                    If IsDBNull(ODR.Item("StartTime")) = False Then .Item("StartTime") = Mid(ODR.Item("StartTime"), 1, 10)
                    If IsDBNull(ODR.Item("TaskID")) = False Then .Item("TaskID") = Mid(ODR.Item("TaskID"), 1, 20)
                    If IsDBNull(ODR.Item("Total")) = False Then
                        strVal1 = ODR.Item("Total").ToString
                        strVal1 = Replace(strVal1, "$", "")
                        .Item("CostTotal") = Val(strVal1)
                    End If
                    If IsDBNull(ODR.Item("TotalDown")) = False Then
                        .Item("ActualDownTime") = ODR.Item("TotalDown")
                    End If

                    If IsDBNull(ODR.Item("UseMail")) = False Then
                        .Item("AutoEmailAllow") = ODR.Item("UseMail")
                    Else
                        .Item("AutoEmailAllow") = False
                    End If
                    If IsDBNull(ODR.Item("UserField1")) = False Then .Item("UserVal1") = Mid(ODR.Item("UserField1"), 1, 30)
                    If IsDBNull(ODR.Item("UserField2")) = False Then .Item("UserVal2") = Mid(ODR.Item("UserField2"), 1, 30)
                    If IsDBNull(ODR.Item("UserTitle1")) = False Then .Item("UserCap1") = Mid(ODR.Item("UserTitle1"), 1, 20)
                    If IsDBNull(ODR.Item("UserTitle2")) = False Then .Item("UserCap2") = Mid(ODR.Item("UserTitle2"), 1, 20)
                    ' VendorCnt is copied into VendorUID as it is, with no lookup.
                    If IsDBNull(ODR.Item("VendorCnt")) = False Then .Item("VendorUID") = ODR.Item("VendorCnt")
                    If IsDBNull(ODR.Item("VendorUsed")) = False Then
                        .Item("VendorUsed") = ODR.Item("VendorUsed")
                    Else
                        .Item("VendorUsed") = False
                    End If
                    If IsDBNull(ODR.Item("VendorUseMail")) = False Then
                        .Item("VendorAutoMail") = ODR.Item("VendorUseMail")
                    Else
                        .Item("VendorAutoMail") = False
                    End If

                    .EndEdit()
                End With

                ' The asset columns go in with the new row (a second save of the row would match
                ' no stored row); only the asset link needs the new work order ID.
                Dim intUID As Integer = -1
                ' GetNewAssetUID maps the source equipment key. Only a positive result attaches an
                ' asset; a result of 0 or less leaves AssetID, AssetName and the WOAssets link all
                ' unset.
                If IsDBNull(ODR.Item("EquipCnt")) = False Then
                    intUID = GetNewAssetUID(ODR.Item("EquipCnt"))
                    If intUID > 0 Then
                        Dim strEquip As String = GetNewAssetName(intUID)
                        nwRow.Item("AssetID") = intUID
                        nwRow.Item("AssetName") = Mid(strEquip, 1, 50)
                    End If
                End If
                ' The row joins the table only after every column, the asset columns included, has
                ' been set.
                nwDS.Tables(DestTable).Rows.Add(nwRow)

                Dim intWOUID As Integer
                ' The child rows are created only when ACCSave returns True, because each of them
                ' needs the new work order's key.
                If ACCSave(nwDS, nwAdapter, DestTable) = True Then
                    ' @@IDENTITY reports the last identity created on a connection. It is
                    ' therefore read on nwConnection, the connection the destination adapter was
                    ' built on, right after the save. The child helpers that follow open their own
                    ' connections.
                    Dim IdentCmd As New OleDbCommand("SELECT @@IDENTITY", nwConnection)
                    intWOUID = IdentCmd.ExecuteScalar()
                    ' AddWOAsset receives the asset UID that has already been translated, not the
                    ' source EquipCnt.
                    If intUID > 0 Then AddWOAsset(intWOUID, intUID)

                    ' Up to three instruction links are added from InstructCnt, InstructCnt2 and
                    ' InstructCnt3, with Sequence set to 1, 2 and 3. Null slots are skipped, so
                    ' the sequence numbers can have gaps.
                    If IsDBNull(ODR.Item("InstructCnt")) = False Then
                        AddPMInstructions(intWOUID, ODR.Item("InstructCnt"), 1)
                    End If
                    If IsDBNull(ODR.Item("InstructCnt2")) = False Then
                        AddPMInstructions(intWOUID, ODR.Item("InstructCnt2"), 2)
                    End If
                    If IsDBNull(ODR.Item("InstructCnt3")) = False Then
                        AddPMInstructions(intWOUID, ODR.Item("InstructCnt3"), 3)
                    End If

                    ' Parts and labor are looked up in the source by the old TaskCnt and attached
                    ' to the new work order ID.
                    ImportWOParts(intWOUID, CntNo)
                    ImportWOLabor(intWOUID, CntNo)
                End If

                nwRow = Nothing

            Loop

            ODR.Close()
            nwConnection.Close()
        End If
        Exit Sub
' This handler works the same way as in ImportWorkInstructions. With Resume Next, an error in the
' middle of a row skips only that statement, so the row goes on with its remaining fields.
ErrHandler:
        If Command() = "WelriTia" Then
            Dim msgResult As Short = MessageBox.Show(Err.Description, "Import Work Orders", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If msgResult = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next     'We'll try to keep going
            End If
            If msgResult = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            End If
            Resume
        End If
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds one WOInstructions row linking a work order to an instruction. The whole table is
    ''' loaded into a new DataSet on every call, only to supply the schema and adapter for this
    ''' single row. InstrCnt is a source key and is translated by oldID.
    ''' </summary>
    Private Sub AddPMInstructions(ByVal TaskUID As Integer, ByVal InstrCnt As Integer, Optional ByVal Seq As Short = 1)

        Dim DestQuery As String = "SELECT * FROM WOInstructions ORDER BY Title"
        Dim DestTable As String = "WOInstructions"

        Dim DestConnection As String = connDesWO
        Dim nwConnection As New OleDbConnection(DestConnection)

        Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
        nwCommand.CommandTimeout = 30
        Dim nwAdapter As New OleDbDataAdapter
        nwAdapter.SelectCommand = nwCommand
        nwConnection.Open()
        Dim nwDS As New System.Data.DataSet
        nwAdapter.Fill(nwDS, DestTable)
        Dim nwRow As DataRow

        nwRow = nwDS.Tables(DestTable).NewRow()
        With nwRow
            .BeginEdit()
            ' When InstrCnt has no imported match, this stores -1, and the Title on the next line
            ' becomes "Unknown".
            .Item("InstructID") = GetNewInstructionsUID(InstrCnt)
            .Item("WorkID") = TaskUID
            .Item("Title") = Mid(GetNewInstructionsTitle(InstrCnt), 1, 50)
            ' Seq is the slot number chosen by the caller, 1 to 3; it defaults to 1 when omitted.
            .Item("Sequence") = Seq
            .EndEdit()
        End With
        nwDS.Tables(DestTable).Rows.Add(nwRow)

        ACCSave(nwDS, nwAdapter, DestTable)
        nwConnection.Close()

        nwRow = Nothing

    End Sub

    ''' <summary>
    ''' Adds one WOAssets row linking a saved work order to an asset. AssetCnt must already be the
    ''' destination asset UID, because it is stored directly in AssetID and used for the name and
    ''' reference lookups.
    ''' </summary>
    Private Sub AddWOAsset(ByVal TaskUID As Integer, ByVal AssetCnt As Integer)

        Dim DestQuery As String = "SELECT * FROM WOAssets ORDER BY AssetName"
        Dim DestTable As String = "WOAssets"

        Dim DestConnection As String = connDesWO
        Dim nwConnection As New OleDbConnection(DestConnection)

        Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
        nwCommand.CommandTimeout = 30
        Dim nwAdapter As New OleDbDataAdapter
        nwAdapter.SelectCommand = nwCommand
        nwConnection.Open()
        Dim nwDS As New System.Data.DataSet
        nwAdapter.Fill(nwDS, DestTable)
        Dim nwRow As DataRow

        nwRow = nwDS.Tables(DestTable).NewRow()
        With nwRow
            .BeginEdit()
            .Item("AssetID") = AssetCnt
            .Item("WorkID") = TaskUID
            ' The asset name is cut to 50 characters and the reference on the next line to 30.
            .Item("AssetName") = Mid(GetNewAssetName(AssetCnt), 1, 50)
            .Item("AssetRef") = Mid(GetNewAssetRef(AssetCnt), 1, 30)
            .EndEdit()
        End With
        nwDS.Tables(DestTable).Rows.Add(nwRow)

        ACCSave(nwDS, nwAdapter, DestTable)
        nwConnection.Close()

        nwRow = Nothing

    End Sub

    ''' <summary>
    ''' Copies every source repair code into the destination table of the same name. RepairCnt and
    ''' EquipCnt are kept unchanged as RepairID and EquipID, and no oldID is recorded. Unlike the
    ''' other imports, it opens its own source connection and reader instead of using AccessReader.
    ''' </summary>
    Private Sub ImportRepairCodes()
        On Error GoTo ErrHandler
        lblImporting.Text = "Importing Repair codes..."

        Dim SourceQuery As String = "SELECT * FROM RepairCodes ORDER BY Description"
        Dim DestQuery As String = "SELECT * FROM RepairCodes ORDER BY Description"
        Dim SourceTable As String = "RepairCodes"
        Dim DestTable As String = "RepairCodes"

        Dim DestConnection As String = connDesWO
        Dim CurrConnection As String = MainConnection
        Dim rowCount As Integer = GetRowCount(SourceTable, CurrConnection)

        ' The source reader here comes from a connection opened on MainConnection within this
        ' routine.
        Dim Conn As New OleDbConnection(CurrConnection)
        Conn.Open()
        Dim Cmd As New OleDbCommand(SourceQuery, Conn)
        Dim ODR As OleDbDataReader = Cmd.ExecuteReader()
        If ODR.IsClosed Then
            Exit Sub
        End If
        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            PBar1.Value = 0
            PBar1.Maximum = rowCount
            Do While ODR.Read
                ' Every source row is imported, so the bar steps once per row read.
                PBar1.Value += 1
                lblImporting.Text = "Importing Repair Codes..."

                nwRow = nwDS.Tables(DestTable).NewRow()
                With nwRow
                    .BeginEdit()
                    .Item("RepairID") = ODR.Item("RepairCnt")
                    .Item("EquipID") = ODR.Item("EquipCnt")
                    ' The raw Description is copied first, which also carries a null through. The
                    ' next line then replaces any non-null value with its first 50 characters.
                    .Item("Description") = ODR.Item("Description")
                    If IsDBNull(ODR.Item("Description")) = False Then .Item("Description") = Mid(ODR.Item("Description"), 1, 50)
                    .EndEdit()
                End With
                nwDS.Tables(DestTable).Rows.Add(nwRow)

                ACCSave(nwDS, nwAdapter, DestTable)

                nwRow = Nothing

            Loop

            ODR.Close()
            nwConnection.Close()
            Conn.Close()
        End If
        Exit Sub
' The Abort, Retry and Ignore handling is the same as in the other imports; the dialog title is
' the only difference.
ErrHandler:
        If Command() = "WelriTia" Then
            Dim msgResult As Short = MessageBox.Show(Err.Description, "Import Instructions", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If msgResult = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next     'We'll try to keep going
            End If
            If msgResult = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            End If
            Resume
        End If
        Resume Next
    End Sub

    ''' <summary>
    ''' Appends one PM_Groups row for each source group, storing GroupCnt in oldID so that
    ''' GetNewPMGroupUID can map work orders to the new GroupID. Every imported group starts Active
    ''' with GenerateWhenDone False, whatever the source holds.
    ''' </summary>
    Private Sub ImportPMGroups()
        On Error GoTo ErrHandler
        lblImporting.Text = "Importing PM Groups..."

        Dim SourceQuery As String = "SELECT * FROM PM_Groups ORDER BY Title"
        Dim DestQuery As String = "SELECT * FROM PM_Groups ORDER BY Title"
        Dim SourceTable As String = "PM_Groups"
        Dim DestTable As String = "PM_Groups"

        Dim DestConnection As String = connDesWO
        Dim CurrConnection As String = MainConnection
        Dim rowCount As Integer = GetRowCount(SourceTable, CurrConnection)

        Dim ODR As OleDb.OleDbDataReader

        ODR = AccessReader(SourceQuery)
        If ODR.IsClosed Then
            Exit Sub
        End If
        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            Dim CntNo As Integer

            PBar1.Value = 0
            PBar1.Maximum = rowCount
            Do While ODR.Read
                PBar1.Value += 1
                lblImporting.Text = "Importing PM Groups..."

                CntNo = ODR.Item("GroupCnt")
                nwRow = nwDS.Tables(DestTable).NewRow()
                With nwRow
                    .BeginEdit()
                    .Item("oldID") = CntNo
                    .Item("Active") = True
                    .Item("GenerateWhenDone") = False
                    If IsDBNull(ODR.Item("EndTime")) = False Then
                        ' Times are stored as short-time text and ScheduleEnd as short-date text,
                        ' both from FormatDateTime and so following the machine's regional
                        ' settings. ScheduleStart is copied as it is.
                        .Item("EndTime") = FormatDateTime(ODR.Item("EndTime"), DateFormat.ShortTime)
                    End If
                    If IsDBNull(ODR.Item("Generated")) = False Then .Item("Generated") = ODR.Item("Generated")
                    If IsDBNull(ODR.Item("Recurr")) = False Then .Item("RecurranceInfo") = ODR.Item("Recurr")
                    If IsDBNull(ODR.Item("ScheduleEnd")) = False Then .Item("EndDate") = FormatDateTime(ODR.Item("ScheduleEnd"), DateFormat.ShortDate)
                    If IsDBNull(ODR.Item("ScheduleStart")) = False Then .Item("StartDate") = ODR.Item("ScheduleStart")
                    If IsDBNull(ODR.Item("StartTime")) = False Then .Item("StartTime") = FormatDateTime(ODR.Item("StartTime"), DateFormat.ShortTime)
                    ' The title is cut to 40 characters; a null title leaves the column unset.
                    If IsDBNull(ODR.Item("Title")) = False Then .Item("Title") = Mid(ODR.Item("Title"), 1, 40)
                    .EndEdit()
                End With
                nwDS.Tables(DestTable).Rows.Add(nwRow)

                ACCSave(nwDS, nwAdapter, DestTable)

                nwRow = Nothing

            Loop

            ODR.Close()
            nwConnection.Close()
        End If
        Exit Sub
ErrHandler:
        If Command() = "WelriTia" Then
            Dim msgResult As Short = MessageBox.Show(Err.Description, "Import PM Groups", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error)
            If msgResult = System.Windows.Forms.DialogResult.Ignore Then
                Resume Next     'We'll try to keep going
            End If
            If msgResult = System.Windows.Forms.DialogResult.Abort Then
                Exit Sub
            End If
            Resume
        End If
        Resume Next
    End Sub

    ''' <summary>
    ''' Maps a source GroupCnt to the GroupID of the group imported with that oldID. It returns -1
    ''' when the connection cannot be opened or no row matches, and uses the first row by Title when
    ''' several match.
    ''' </summary>
    Public Function GetNewPMGroupUID(ByVal OldCntNo As Integer) As Integer
        Dim newCnt As Integer = -1
        Dim ODR As OleDb.OleDbDataReader
        Dim CmdSQL As String = "SELECT oldID, GroupID, Title FROM PM_Groups WHERE oldID = " & OldCntNo & " ORDER BY Title"
        Dim DestConnection As String = connDesWO

        Dim CmdConnection As New OleDbConnection(DestConnection)
        Try
            CmdConnection.Open()
        Catch ex As Exception
            If Command() = "WelriTia" Then
                MessageBox.Show(ex.Message & "(Open Connection)" & vbCrLf & vbCrLf & CmdSQL & vbCrLf & vbCrLf & DestConnection, "Get New PM Group UID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            CmdConnection.Close()
            Return newCnt
        End Try

        Dim CmdCommand As New OleDbCommand(CmdSQL, CmdConnection)

        ODR = CmdCommand.ExecuteReader()

        If ODR.HasRows Then
            ODR.Read()
            newCnt = ODR.Item("GroupID")
        End If

        ODR.Close()
        CmdConnection.Close()

        Return newCnt
    End Function

    ''' <summary>
    ''' Copies the source TaskLabor rows of one task into WOLabor under the new work order ID. oldID
    ''' is the source TaskCnt. The source is opened on MainConnection, and a failure to open ends
    ''' the routine without any message.
    ''' </summary>
    Private Sub ImportWOLabor(ByVal NewID As Integer, ByVal oldID As Integer)
        Dim SourceQuery As String = "SELECT * FROM TaskLabor WHERE TaskCnt = " & oldID & " ORDER BY TaskCnt"
        Dim DestQuery As String = "SELECT * FROM WOLabor"
        Dim SourceTable As String = "TaskLabor"
        Dim DestTable As String = "WOLabor"

        Dim DestConnection As String = connDesWO
        Dim SourceConnection As String = connSrcMain

        Dim SourceConn As New OleDbConnection(MainConnection)
        Try
            SourceConn.Open()
        Catch ex As Exception
            ' The error text is built here but never shown, so a failed open ends the routine
            ' silently.
            Dim ErrMsg As String = ex.Message & vbCrLf & vbCrLf & SourceQuery & vbCrLf & vbCrLf & SourceConnection
            Exit Sub
        End Try

        Dim OleCommand As New OleDbCommand(SourceQuery, SourceConn)
        Dim ODR As OleDbDataReader = OleCommand.ExecuteReader()

        If ODR.IsClosed Then
            Exit Sub
        End If

        If IsNothing(ODR) Then
            Exit Sub
        End If

        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            Do While ODR.Read
                nwRow = nwDS.Tables(DestTable).NewRow()
                With nwRow
                    .BeginEdit()
                    .Item("WorkID") = NewID
                    ' MechCnt fills two columns: LaborID, copied as it is, and Mechanic, the name
                    ' that GetEmployeeName returns for it.
                    If IsDBNull(ODR.Item("MechCnt")) = False Then .Item("LaborID") = ODR.Item("MechCnt")
                    If IsDBNull(ODR.Item("MechCnt")) = False Then .Item("Mechanic") = GetEmployeeName(ODR.Item("MechCnt"))
                    ' Any exception while reading or storing HoursNeed, such as the column being
                    ' absent from the source, is swallowed. HoursNeed is then left unset, while
                    ' the rest of the row is still saved.
                    Try
                        If IsDBNull(ODR.Item("HoursNeed")) = False Then .Item("HoursNeed") = ODR.Item("HoursNeed")
                    Catch ex As Exception
                    End Try
                    If IsDBNull(ODR.Item("WorkHours")) = False Then .Item("HoursWorked") = ODR.Item("WorkHours")

                    .EndEdit()
                End With
                nwDS.Tables(DestTable).Rows.Add(nwRow)
                ACCSave(nwDS, nwAdapter, DestTable)

                nwRow = Nothing
            Loop
            nwConnection.Close()
        End If

        ODR.Close()
        SourceConn.Close()
    End Sub

    ''' <summary>
    ''' Copies the source PartsNeed rows of one task into WOParts for the new work order. It does
    ''' nothing when ImportPM is True. PartCnt and EquipCnt are copied unchanged into PartID and
    ''' AssetID, and each part's description is looked up in the source Inventory table.
    ''' </summary>
    Private Sub ImportWOParts(ByVal NewID As Integer, ByVal oldID As Integer)
        If ImportPM = True Then Exit Sub

        Dim SourceQuery As String = "SELECT * FROM PartsNeed WHERE TaskCnt = " & oldID & " ORDER BY TaskCnt"
        Dim DestQuery As String = "SELECT * FROM WOParts"
        Dim SourceTable As String = "PartsNeed"
        Dim DestTable As String = "WOParts"

        Dim DestConnection As String = connDesWO
        Dim SourceConnection As String = connSrcMain

        Dim SourceConn As New OleDbConnection(SourceConnection)
        Try
            SourceConn.Open()
        Catch ex As Exception
            Dim ErrMsg As String = ex.Message & vbCrLf & vbCrLf & SourceQuery & vbCrLf & vbCrLf & SourceConnection
            ' The open error is shown only with the matching command line. In either case, no
            ' parts are imported for this work order.
            If Command() = "WelriTia" Then MessageBox.Show(ErrMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim OleCommand As New OleDbCommand(SourceQuery, SourceConn)
        Dim ODR As OleDbDataReader = OleCommand.ExecuteReader()

        If ODR.IsClosed Then
            Exit Sub
        End If

        If IsNothing(ODR) Then
            Exit Sub
        End If

        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            Do While ODR.Read
                nwRow = nwDS.Tables(DestTable).NewRow()
                With nwRow
                    .BeginEdit()
                    .Item("WorkID") = NewID
                    If IsDBNull(ODR.Item("CheckedOut")) = False Then .Item("CheckedOut") = ODR.Item("CheckedOut")
                    If IsDBNull(ODR.Item("PartCnt")) = False Then .Item("PartID") = ODR.Item("PartCnt")
                    ' PartDescription opens a separate connection for every part row, so each part
                    ' costs one extra source query.
                    If IsDBNull(ODR.Item("PartCnt")) = False Then .Item("Description") = PartDescription(ODR.Item("PartCnt"))
                    If IsDBNull(ODR.Item("QtyNeeded")) = False Then .Item("QtyNeed") = ODR.Item("QtyNeeded")
                    If IsDBNull(ODR.Item("QtyUsed")) = False Then .Item("QtyUsed") = ODR.Item("QtyUsed")
                    If IsDBNull(ODR.Item("EquipCnt")) = False Then .Item("AssetID") = ODR.Item("EquipCnt")

                    .EndEdit()
                End With
                nwDS.Tables(DestTable).Rows.Add(nwRow)
                ACCSave(nwDS, nwAdapter, DestTable)

                nwRow = Nothing
            Loop
            nwConnection.Close()
        End If

        ODR.Close()
        SourceConn.Close()
    End Sub

    ''' <summary>
    ''' Returns the Description of the source Inventory row with this PartCnt. It returns an empty
    ''' string when no row matches, when the description is null, or when the connection fails to
    ''' open. The open-failure message here is shown regardless of the command line.
    ''' </summary>
    Private Function PartDescription(ByVal PartID As Integer) As String
        Dim Desc As String = ""

        Dim ODR As OleDb.OleDbDataReader
        Dim CmdSQL As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID & " ORDER BY Description"

        Dim CmdConnection As New OleDbConnection(MainConnection)
        Try
            CmdConnection.Open()
        Catch ex As Exception
            Dim strExcp As String = ex.Message & vbCrLf & vbCrLf & CmdSQL & vbCrLf & vbCrLf & MainConnection
            MessageBox.Show(strExcp, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Desc
        End Try


        Dim CmdCommand As New OleDbCommand(CmdSQL, CmdConnection)

        ODR = CmdCommand.ExecuteReader()
        If ODR.HasRows Then
            ODR.Read()
            If IsDBNull(ODR.Item("Description")) = False Then Desc = ODR.Item("Description")
        End If

        ODR.Close()
        CmdConnection.Close()

        Return Desc

    End Function

    ''' <summary>
    ''' Turns each non-null Description in the source Lines table into a WOQuick row with QType
    ''' 1100, its text cut to 30 characters. Unlike the other On Error routines, its handler neither
    ''' retries nor resumes, so the first error ends the routine. The message appears only with the
    ''' matching command line.
    ''' </summary>
    Public Sub ImportClassifications()
        On Error GoTo ErrHandler
        Dim SourceQuery As String = "SELECT * FROM Lines ORDER BY Description"
        Dim DestQuery As String = "SELECT * FROM WOQuick"
        Dim SourceTable As String = "Lines"
        Dim DestTable As String = "WOQuick"

        Dim DestConnection As String = connDesWO
        Dim SourceConnection As String = connSrcMain

        Dim SourceConn As New OleDbConnection(SourceConnection)
        SourceConn.Open()
        Dim OleCommand As New OleDbCommand(SourceQuery, SourceConn)
        Dim ODR As OleDbDataReader = OleCommand.ExecuteReader()

        If ODR.IsClosed Then
            Exit Sub
        End If

        If IsNothing(ODR) Then
            Exit Sub
        End If

        If ODR.HasRows Then
            ' The label changes only when there are classifications to import.
            lblImporting.Text = "Importing Work Orders Classifications..."
            lblImporting.Refresh()

            Dim nwConnection As New OleDbConnection(DestConnection)
            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            If ODR.HasRows = False Then
                ODR.Close()
                nwConnection.Close()
                Exit Sub
            End If

            Do While ODR.Read
                ' Source rows with a null Description produce no WOQuick row.
                If IsDBNull(ODR.Item("Description")) = False Then
                    nwRow = nwDS.Tables(DestTable).NewRow()
                    With nwRow
                        .BeginEdit()
                        .Item("QType") = 1100
                        If IsDBNull(ODR.Item("Description")) = False Then .Item("QItem") = Mid(ODR.Item("Description"), 1, 30)

                        .EndEdit()
                    End With
                    nwDS.Tables(DestTable).Rows.Add(nwRow)

                    ACCSave(nwDS, nwAdapter, DestTable)

                    nwRow = Nothing
                End If
            Loop
        End If
        ODR.Close()
        Exit Sub
ErrHandler:
        Dim ErrMsg As String = Err.Description & vbCrLf & vbCrLf & SourceQuery & vbCrLf & vbCrLf & SourceConnection
        If Command() = "WelriTia" Then
            MessageBox.Show(ErrMsg, "Import Classes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Reads only the first Configuration row and appends it as one new WOSettings row. Several
    ''' columns are renamed on the way, for example PMCommentsField to PMComments and TimeStart to
    ''' DefStart, and null source values leave their columns unset. There is no On Error handler, so
    ''' any error after the open goes up to the caller. A failed open shows its message whatever the
    ''' command line is.
    ''' </summary>
    Public Sub ImportWOSettings()
        Dim SourceQuery As String = "SELECT * FROM Configuration"
        Dim DestQuery As String = "SELECT * FROM WOSettings"
        Dim SourceTable As String = "Configuration"
        Dim DestTable As String = "WOSettings"

        Dim DestConnection As String = connDesWO
        Dim SourceConnection As String = MainConnection

        Dim SourceConn As New OleDbConnection(SourceConnection)
        Try
            SourceConn.Open()
        Catch ex As Exception
            Dim ErrMsg As String = ex.Message & vbCrLf & vbCrLf & SourceQuery & vbCrLf & vbCrLf & SourceConnection
            MessageBox.Show(ErrMsg, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim OleCommand As New OleDbCommand(SourceQuery, SourceConn)
        Dim ODR As OleDbDataReader = OleCommand.ExecuteReader()

        If ODR.IsClosed Then
            Exit Sub
        End If

        If IsNothing(ODR) Then
            Exit Sub
        End If

        If ODR.HasRows Then
            Dim nwConnection As New OleDbConnection(DestConnection)

            Dim nwCommand As New OleDbCommand(DestQuery, nwConnection)
            nwCommand.CommandTimeout = 30
            Dim nwAdapter As New OleDbDataAdapter
            nwAdapter.SelectCommand = nwCommand
            nwConnection.Open()
            Dim nwDS As New System.Data.DataSet
            nwAdapter.Fill(nwDS, DestTable)
            Dim nwRow As DataRow

            ' Only the first source row is read; any further Configuration rows are ignored.
            ODR.Read()

            nwRow = nwDS.Tables(DestTable).NewRow()
            With nwRow
                .BeginEdit()
                If IsDBNull(ODR.Item("NextWO")) = False Then .Item("NextWO") = ODR.Item("NextWO")
                If IsDBNull(ODR.Item("EmailNewTo")) = False Then .Item("EmailNewTo") = ODR.Item("EmailNewTo")
                If IsDBNull(ODR.Item("PM2")) = False Then .Item("PM2") = ODR.Item("PM2")
                If IsDBNull(ODR.Item("PM3")) = False Then .Item("PM3") = ODR.Item("PM3")
                If IsDBNull(ODR.Item("WO1")) = False Then .Item("WO1") = ODR.Item("WO1")
                If IsDBNull(ODR.Item("WO2")) = False Then .Item("WO2") = ODR.Item("WO2")
                If IsDBNull(ODR.Item("WO3")) = False Then .Item("WO3") = ODR.Item("WO3")
                If IsDBNull(ODR.Item("PMCommentsField")) = False Then .Item("PMComments") = ODR.Item("PMCommentsField")
                If IsDBNull(ODR.Item("PMControlNo")) = False Then .Item("PMControlNo") = ODR.Item("PMControlNo")
                If IsDBNull(ODR.Item("PMInserviceOnly")) = False Then .Item("InserviceOnly") = ODR.Item("PMInserviceOnly")
                If IsDBNull(ODR.Item("PMUseComments")) = False Then .Item("PMUseComments") = ODR.Item("PMUseComments")
                If IsDBNull(ODR.Item("SkipWeekends")) = False Then .Item("SkipWeekends") = ODR.Item("SkipWeekends")
                If IsDBNull(ODR.Item("TimeStart")) = False Then .Item("DefStart") = ODR.Item("TimeStart")
                If IsDBNull(ODR.Item("TimeEnd")) = False Then .Item("DefEnd") = ODR.Item("TimeEnd")

                'Audits
                If IsDBNull(ODR.Item("UseAudits")) = False Then .Item("UseAudits") = ODR.Item("UseAudits")
                ' The source's WO user-field switch goes into UseDefined, and its default titles
                ' DefTitle1 and DefTitle2 go into User1 and User2.
                If IsDBNull(ODR.Item("UseWOUserFields")) = False Then .Item("UseDefined") = ODR.Item("UseWOUserFields")
                If IsDBNull(ODR.Item("WOControlNo")) = False Then .Item("WOControlNo") = ODR.Item("WOControlNo")
                If IsDBNull(ODR.Item("DefTitle1")) = False Then .Item("User1") = ODR.Item("DefTitle1")
                If IsDBNull(ODR.Item("DefTitle2")) = False Then .Item("User2") = ODR.Item("DefTitle2")

                .EndEdit()
            End With
            nwDS.Tables(DestTable).Rows.Add(nwRow)
            ACCSave(nwDS, nwAdapter, DestTable)

            nwRow = Nothing
        End If

        ODR.Close()
    End Sub

End Module
