''' <summary>
''' Starts the issues module from a command-line ID, turns that ID into a module type and a string
''' of per-position rights flags, and exposes the result as public Rt_ Boolean flags for the rest of
''' the program, including SetDataNavigator. MainStartup must run first: it validates the argument,
''' sets IssuesType, fills UserModRights and then calls AssignModuleRights, which can only clear
''' flags. The data routines work against the Issues database through OleDb. NewIssueID hands out
''' reference numbers from the IssueSettings row, creating that row with CreateSettings when the
''' table is empty. SaveIssueHistory copies an issue into the EquipLog table of the main database,
''' using the text built by GeneralDetails, CompletionDetails and PartsUsed, while FillIssuesCombo
''' loads pick-list values from IssueAssign.
''' </summary>
Module modIssues

    ''' <summary>
    ''' Holds everything after the sixth character of the startup argument, which is either one of
    ''' two keywords or a user GUID passed to GetModuleRights.
    ''' </summary>
    Public strUserGuid As String
    ''' <summary>
    ''' Positional rights string, one character per right, where "0" denies; it starts as twenty
    ''' zeros, so if nothing follows the module prefix, AssignModuleRights turns every Rt_ flag off.
    ''' </summary>
    Public UserModRights As String = StrDup(20, "0")
    ''' <summary>
    ''' Set only when the startup argument carries the DemoMode keyword, which also grants all
    ''' twenty rights.
    ''' </summary>
    Public DemoMode As Boolean = False

    Public AllowUpdate As Boolean = True

    ''' <summary>
    ''' All Rt_ flags start True and AssignModuleRights can only set them False, so they must still
    ''' hold these initial values when it runs.
    ''' </summary>
    Public Rt_Admin As Boolean = True
    Public Rt_Edit As Boolean = True
    Public Rt_New As Boolean = True
    Public Rt_Delete As Boolean = True
    Public Rt_Print As Boolean = True
    Public Rt_Reports As Boolean = True
    Public Rt_Grid As Boolean = True
    Public Rt_Setup As Boolean = True
    Public Rt_Open As Boolean = True
    Public Rt_WOs As Boolean = True
    Public Rt_Counts As Boolean = True

    ''' <summary>
    ''' Holds IMaintenance or IGeneral, as chosen from the argument's five-character prefix; it also
    ''' decides which module number rights are requested for.
    ''' </summary>
    Public IssuesType As Integer = 0
    Public IMaintenance As Short = 0
    Public IGeneral As Short = 1

    ''' <summary>
    ''' Expects one argument made of a prefix, one separator character, then an optional GUID or
    ''' keyword: "05496|FullRights" gives IssuesType = IGeneral with all rights, while "62554|" plus
    ''' a GUID gives IMaintenance with rights looked up for module 14. Each rejection path calls
    ''' End, so the process stops instead of returning.
    ''' </summary>
    Sub MainStartup()

        Dim ModuleIDNo As String = ""      'Value passed by MaintenanceCare
        Dim msgstr As String
        Dim Proceed As Boolean

        ' These two calls run before the argument is examined, so they happen even on a start that
        ' is then rejected.
        GetMCSet()
        AutoNoReset(connIssues, "Issues", "IssueID")

        ' ==============================================================
        ' Rev 3.0 added 23 March 2012
        ' Trap bad startup attempts. Only allow trusted entry.
        ' ==============================================================
        Proceed = (Command() <> vbNullString)
        ' Trim removes padding so that the prefix tests below see the first real character at
        ' position 1.
        If Proceed Then ModuleIDNo = Trim(Command())

        ' The raw, untrimmed command line is compared here, and the replacement value has a
        ' one-character tail, so it passes the length test below and sends "1" as the GUID to the
        ' rights lookup.
        If Command() = "MSFenlemex" Then
            ' This is my developement workaround.
            ModuleIDNo = "62554|1"
        End If

        ' Because an empty string also fails every prefix comparison, this is True only for an
        ' empty argument; any other argument passes here and is sorted by its prefix below.
        Proceed = (Trim(ModuleIDNo) = "") And
                  (Mid(ModuleIDNo, 1, 5) <> "05496") And
                  (ModuleIDNo <> "MSFenlemex") And
                  (Mid(ModuleIDNo, 1, 5) <> "62554")

        If Proceed Then
            msgstr = "Illegal execution of application module. Module will now end." & vbCrLf & vbCrLf
            msgstr = msgstr & "Modules can only be launched from within the application itself."
            MessageBox.Show(msgstr, "Bad Startup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        ' Determine Type of Calling Module and Set Global Flags
        ' ---------------------------------------------------------------
        Proceed = (Mid(ModuleIDNo, 1, 5) = "05496")
        ' The prefix chooses the module type; an argument that is not empty but has neither prefix
        ' reaches the bare End in the Else branch and stops without any message.
        If Proceed Then
            IssuesType = IGeneral
        Else
            Proceed = (Mid(ModuleIDNo, 1, 5) = "62554")
            If Proceed Then
                IssuesType = IMaintenance
            Else
                End
            End If
        End If

        ' Length must exceed six because characters one to five are the prefix and character six
        ' is skipped as a separator, so "62554|1" yields the GUID "1".
        If Len(ModuleIDNo) > 6 Then
            ' Strip GUID and Check Security
            strUserGuid = Trim(Mid(ModuleIDNo, 7, Len(ModuleIDNo)))
            If Trim(strUserGuid) <> "" Then
                ' The two keywords bypass the database lookup and grant all twenty rights; any
                ' other text is treated as a GUID.
                If strUserGuid = "DemoMode" Or strUserGuid = "FullRights" Then
                    UserModRights = StrDup(20, "1")
                    If strUserGuid = "DemoMode" Then DemoMode = True
                Else
                    ' We have a user GUID so let's go get rights
                    Try
                        ' Any exception from creating the rights object or from the lookup shows
                        ' its message and ends the process, so the module never continues with a
                        ' half-obtained rights string.
                        Dim ModRights As New selveZa.clsModules

                        ' -- 14 as 'workorders', 15 as 'general issues'
                        ' -- Get UserModule rights
                        If IssuesType = IGeneral Then
                            UserModRights = ModRights.GetModuleRights(strUserGuid, 15, "")
                        Else
                            UserModRights = ModRights.GetModuleRights(strUserGuid, 14, "")
                        End If
                        ModRights = Nothing
                    Catch ex As Exception
                        msgstr = "The module encountered an error and will now close." & vbCrLf & vbCrLf & ex.Message
                        MessageBox.Show(msgstr, "Module Startup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End
                    End Try
                End If
            End If
        End If
        ' Rev 3.0 End of Change
        ' ==============================================================

        ' Now lets set rights
        AssignModuleRights()

    End Sub

    ''' <summary>
    ''' Reads UserModRights by position: 1 is admin and 4 to 13 are edit, new, delete, print,
    ''' reports, grid, setup, open, WOs and counts, while 2, 3 and 14 to 20 are not read. An admin
    ''' "1" skips the per-right checks, so "1000…" leaves every flag True. Mid returns "" past the
    ''' string's end, which is not "0", so a short string leaves those rights on.
    ''' </summary>
    Private Sub AssignModuleRights()

        ' Assigns application rights always starting with the most
        ' restrictive down to the least restrictive. Then some 'catches'...

        Dim UserRights As String = UserModRights

        If Mid(UserRights, 1, 1) = "0" Then Rt_Admin = False
        If Not Rt_Admin Then
            If Mid(UserRights, 4, 1) = "0" Then Rt_Edit = False
            If Mid(UserRights, 5, 1) = "0" Then Rt_New = False
            If Mid(UserRights, 6, 1) = "0" Then Rt_Delete = False
            If Mid(UserRights, 7, 1) = "0" Then Rt_Print = False
            If Mid(UserRights, 8, 1) = "0" Then Rt_Reports = False
            If Mid(UserRights, 9, 1) = "0" Then Rt_Grid = False
            If Mid(UserRights, 10, 1) = "0" Then Rt_Setup = False
            If Mid(UserRights, 11, 1) = "0" Then Rt_Open = False
            If Mid(UserRights, 12, 1) = "0" Then Rt_WOs = False
            If Mid(UserRights, 13, 1) = "0" Then Rt_Counts = False

        End If

        ' Some Exceptions...
        If Not Rt_Edit Then
            ' Without edit rights, the new, delete, grid, setup and WOs flags are forced off even
            ' when their own positions are "1"; print, reports, open and counts keep what was set
            ' above.
            Rt_New = False
            Rt_Delete = False
            Rt_Grid = False
            Rt_Setup = False
            Rt_WOs = False
        End If

    End Sub

    ''' <summary>
    ''' Read-only mode hides the four editing buttons whatever the rights are; otherwise append
    ''' follows Rt_New, cancel and end edit follow Rt_Edit, and remove follows Rt_Delete. No other
    ''' navigator button is changed.
    ''' </summary>
    Public Sub SetDataNavigator(ByVal DataNav As DevExpress.XtraEditors.DataNavigator, Optional ByVal sReadOnly As Boolean = False)

        With DataNav
            If sReadOnly Then
                With .Buttons
                    .Append.Visible = False
                    .CancelEdit.Visible = False
                    .EndEdit.Visible = False
                    .Remove.Visible = False
                End With
            Else
                With .Buttons
                    .Append.Visible = Rt_New
                    .CancelEdit.Visible = Rt_Edit
                    .EndEdit.Visible = Rt_Edit
                    .Remove.Visible = Rt_Delete
                End With
            End If
        End With

    End Sub

    ''' <summary>
    ''' Shows the standard denial notice only; it checks no flag itself, so the caller decides when
    ''' it applies.
    ''' </summary>
    Public Sub NotAllowed()

        MessageBox.Show("Sorry but you have not been granted the rights to use this feature.", "Action Denied", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Builds one IssueSettings row with starting values, NextNo 1 and the prefix on, in a fresh
    ''' typed data set and inserts it. It returns True only when the insert succeeds; on failure it
    ''' shows the error and returns False.
    ''' </summary>
    Public Function CreateSettings() As Boolean

        CreateSettings = False
        Dim DS As New ObmeRelDataSet
        Dim nRow As DataRow = DS.Tables("IssueSettings").NewRow

        nRow.BeginEdit()
        With nRow
            .Item("NextNo") = 1
            .Item("UsePrefix") = True
            .Item("UseEMail") = False
            .Item("EMailAddress") = " "
            .Item("IssueStatus") = "Urgent Issues Only"
        End With
        nRow.EndEdit()

        DS.Tables("IssueSettings").Rows.Add(nRow)

        Try
            Dim srcConn As String = IssuesConnect()
            Dim str As String = "SELECT * FROM IssueSettings "
            ' The SELECT is never used to load data; the adapter needs it so that the command
            ' builder can generate the INSERT for the added row.
            Dim da As New OleDb.OleDbDataAdapter(str, srcConn)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand
            da.Update(DS, "IssueSettings")
            DS.AcceptChanges()
            CreateSettings = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Issue Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CreateSettings = False
        End Try

    End Function

    ''' <summary>
    ''' Returns the current month as yyMM, a dash and the stored NextNo, then writes NextNo back
    ''' moved by one: with NextNo 42 it returns "&lt;yyMM&gt;-42" and stores 43, or stores 41 when
    ''' RowBack is True. Every failure returns the literal "Error", which is how a caller can tell
    ''' failure apart.
    ''' </summary>
    Public Function NewIssueID(Optional ByVal RowBack As Boolean = False) As String

        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        Dim Dtr As OleDb.OleDbDataReader
        Dim sSQL As String = "SELECT * FROM IssueSettings"
        Dim NewNo As String = "Error"
        Dim newserial As Integer
        Dim pkey As Integer

        ' (1) Get New ID Number
        Conn = New OleDb.OleDbConnection(IssuesConnect)
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "NewIssueID Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return NewNo
        End Try
        Cmd = New OleDb.OleDbCommand(sSQL, Conn)
        Dtr = Cmd.ExecuteReader
        Try
            ' An empty settings table is filled once by CreateSettings and then re-read through
            ' IssuesDataReader; if it is still empty, the result is "Error".
            If Not Dtr.HasRows Then
                ' Lets create a Settings Row
                If CreateSettings() Then
                    Dtr.Close()
                    Dtr = IssuesDataReader(sSQL)
                End If
                If Not Dtr.HasRows Then
                    NewNo = "Error"
                    Dtr.Close()
                    Return NewNo
                End If
            End If
            ' A settings row made just now is read the same way as one that was there.
            Dtr.Read()
            ' Only the first row the query returns is used, and its SettingsID keys the write-back
            ' in step two.
            pkey = Dtr.Item("SettingsID")
            If RowBack Then
                newserial = Dtr.Item("NextNo") - 1
            Else
                newserial = Dtr.Item("NextNo") + 1
            End If
            ' The returned number uses NextNo as it was read, before the change, so the stored
            ' value ends one step ahead of it, or one behind with RowBack.
            NewNo = Format(Now, "yyMM") & "-" & Trim(Dtr.Item("NextNo").ToString)
        Catch ex As Exception
            NewNo = "Error"
            MessageBox.Show(ex.Message, "New Issue ID (Read)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return NewNo
        End Try
        Dtr.Close()
        Conn.Close()

        ' (2) Now save new issue number
        Dim strSQL As String = "SELECT NextNo, SettingsID FROM IssueSettings"
        ' The write-back reloads the settings through an adapter, because the reader used above
        ' can only read.
        Dim daS As New OleDb.OleDbDataAdapter(strSQL, IssuesConnect())
        Dim ds As New ObmeRelDataSet
        Try
            daS.Fill(ds, "IssueSettings")
            ' Rows.Find needs a primary key defined on the typed IssueSettings table; the key read
            ' above is passed as text.
            Dim SRow As DataRow = ds.Tables("IssueSettings").Rows.Find(pkey.ToString)
            With SRow
                .BeginEdit()
                .Item("NextNo") = newserial
                .EndEdit()
            End With
            Dim cB As New OleDb.OleDbCommandBuilder(daS)
            daS.UpdateCommand = cB.GetUpdateCommand
            daS.Update(ds, "IssueSettings")
            ds.AcceptChanges()
        Catch ex As Exception
            ' A failed save also turns the result into "Error" even though a number was read, so
            ' no reference is handed out without the counter having moved.
            NewNo = "Error"
            MessageBox.Show(ex.Message, "New Issue ID (Save)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        ' Finally
        Return NewNo

    End Function

    ''' <summary>
    ''' Builds a plain-text summary of one Issues row, one labelled line per non-null field,
    ''' beginning with the reference. It returns an empty string when the connection fails or no row
    ''' matches the ID.
    ''' </summary>
    Public Function GeneralDetails(ByVal IssueUid As Integer) As String

        GeneralDetails = ""

        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        Dim Dtr As OleDb.OleDbDataReader
        Dim wDetails As String = ""
        Dim sSQL As String = "SELECT * FROM Issues WHERE IssueID = " & IssueUid.ToString
        Conn = New OleDb.OleDbConnection(IssuesConnect)
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GeneralDetails Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        Cmd = New OleDb.OleDbCommand(sSQL, Conn)
        Dtr = Cmd.ExecuteReader
        If Dtr.HasRows Then
            Dtr.Read()
            wDetails = "ISSUE DETAILS:" + vbCrLf + "Reference: " + Dtr.Item("Reference") + vbCrLf
            ' The time is only added after a date, so a missing IssueDate drops both, while a date
            ' without TxTime still ends its line.
            If Not IsDBNull(Dtr.Item("IssueDate")) Then
                wDetails = wDetails & "Issue Date: " & FormatDateTime(Dtr.Item("IssueDate"), DateFormat.ShortDate)
                If Not IsDBNull(Dtr.Item("TxTime")) Then
                    wDetails = wDetails + ("   Time: " + Dtr.Item("TxTime") + vbCrLf)
                Else
                    wDetails = wDetails & vbCrLf
                End If
            End If
            If Not IsDBNull(Dtr.Item("ReportedBy")) Then
                wDetails = wDetails + ("Reported By: " + Dtr.Item("ReportedBy") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("Crew")) Then
                wDetails = wDetails + ("Crew/Shift: " + Dtr.Item("Crew") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("Line")) Then
                wDetails = wDetails + ("Line/System: " + Dtr.Item("Line") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("Issue")) Then
                wDetails = wDetails + ("Issue/Problem: " + Dtr.Item("Issue") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("Status")) Then
                wDetails = wDetails + ("Issue Status: " + Dtr.Item("Status") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("IssueDetails")) Then
                wDetails = wDetails + ("ISSUE DETAILS: " + vbCrLf + Dtr.Item("IssueDetails") + vbCrLf)
            End If
        End If
        GeneralDetails = wDetails

    End Function

    ''' <summary>
    ''' Follows the same pattern as GeneralDetails for the completion fields; the header line is
    ''' written whenever the row exists, even if every field below it is null.
    ''' </summary>
    Public Function CompletionDetails(ByVal IssueUid As Integer) As String

        CompletionDetails = ""

        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        Dim Dtr As OleDb.OleDbDataReader
        Dim wDetails As String = ""
        Dim sSQL As String = "SELECT * FROM Issues WHERE IssueID = " & IssueUid.ToString
        Conn = New OleDb.OleDbConnection(IssuesConnect)
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CompletionDetails Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        Cmd = New OleDb.OleDbCommand(sSQL, Conn)
        Dtr = Cmd.ExecuteReader
        If Dtr.HasRows Then
            Dtr.Read()
            wDetails = "ISSUE COMPLETION DETAILS:" & vbCrLf
            If Not IsDBNull(Dtr.Item("DownTime")) Then
                ' DownTime is turned into text by the shared TimeToString helper instead of being
                ' printed raw.
                wDetails = wDetails & "Down Time: " & (BellaVel.modGeneralFunctions.TimeToString(Dtr.Item("DownTime"))) & vbCrLf
            End If
            If Not IsDBNull(Dtr.Item("Manager")) Then
                wDetails = wDetails + ("Manager: " + Dtr.Item("Manager") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("AssignedTo")) Then
                wDetails = wDetails + ("Assigned To: " + Dtr.Item("AssignedTo") + vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("DateResolved")) Then
                wDetails = wDetails & ("Date Resolved: " & FormatDateTime(Dtr.Item("DateResolved"), DateFormat.ShortDate) & vbCrLf)
            End If
            If Not IsDBNull(Dtr.Item("CompletionNotes")) Then
                wDetails = wDetails + ("COMPLETION NOTES: " + vbCrLf + Dtr.Item("CompletionNotes") + vbCrLf)
            End If
        End If
        CompletionDetails = wDetails

    End Function

    ''' <summary>
    ''' Copies one issue into the main database's EquipLog as a new "Issue" entry and returns True
    ''' only when that insert succeeds. IssueUid -1 returns False at once and an ID with no row
    ''' returns False silently. An issue without AssetID returns False with a message unless
    ''' HideFeedback is set.
    ''' </summary>
    Public Function SaveIssueHistory(ByVal IssueUid As Integer, Optional ByVal HideFeedback As Boolean = False) As Boolean

        SaveIssueHistory = False
        If IssueUid = -1 Then Exit Function

        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        Dim Dtr As OleDb.OleDbDataReader
        Dim wDetails As String = ""
        Dim sSQL As String = "SELECT * FROM Issues WHERE IssueID = " & IssueUid.ToString
        Conn = New OleDb.OleDbConnection(IssuesConnect)
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SaveIssueHistory Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        Cmd = New OleDb.OleDbCommand(sSQL, Conn)
        Dtr = Cmd.ExecuteReader

        If Dtr.HasRows Then
            Dtr.Read()

            ' When saving to history, an asset must be assigned...
            If Not IsDBNull(Dtr.Item("AssetID")) Then

                ' Open the Equip History Table in App Database
                Dim EnQry As String = "SELECT * FROM EquipLog WHERE EquipID = " & Dtr.Item("AssetID").ToString
                ' This query is never filled; it only gives the command builder the EquipLog
                ' schema for the INSERT, and it targets MainConnect instead of the Issues
                ' database.
                Dim EnAdp As New OleDb.OleDbDataAdapter(EnQry, MainConnect)
                Dim EnDS As New MCMainDataSet

                ' Create and populate a new row (record)
                Dim EnRow As DataRow = EnDS.Tables("EquipLog").NewRow
                EnRow.BeginEdit()
                ' The log date is the resolution date when one is recorded, otherwise the moment
                ' of saving.
                If Not IsDBNull(Dtr.Item("DateResolved")) Then
                    EnRow.Item("LogDate") = Dtr.Item("DateResolved")
                Else
                    EnRow.Item("LogDate") = Now
                End If
                EnRow.Item("LogType") = "Issue"
                EnRow.Item("ParentID") = Dtr.Item("IssueID")
                EnRow.Item("EquipCnt") = Dtr.Item("AssetID")
                EnRow.Item("EquipID") = Dtr.Item("AssetID")
                ' Entry holds the general summary, and Details holds the completion summary
                ' followed by the parts list; each helper opens its own connection while this
                ' reader is still open.
                EnRow.Item("Entry") = (GeneralDetails(Dtr.Item("IssueID")))
                wDetails = (CompletionDetails(Dtr.Item("IssueID")))
                wDetails = wDetails & (PartsUsed(Dtr.Item("IssueID")))
                EnRow.Item("Details") = wDetails
                EnRow.EndEdit()
                EnDS.Tables("EquipLog").Rows.Add(EnRow)

                ' Test Save...
                Try
                    Dim EnCB As New OleDb.OleDbCommandBuilder(EnAdp)
                    EnAdp.InsertCommand = EnCB.GetInsertCommand
                    EnAdp.Update(EnDS, "EquipLog")
                    EnDS.AcceptChanges()
                    SaveIssueHistory = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save To History", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    SaveIssueHistory = False
                End Try
            Else
                ' No asset specified on work order so not saved...
                If Not HideFeedback Then
                    MessageBox.Show("There is no asset assigned to this work order. Action Aborted.", "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        End If
        Dtr.Close()
        Conn.Close()

    End Function

    ''' <summary>
    ''' Lists each IssueParts row for the issue as "Qty Used: n, description" under a PARTS USEAGE
    ''' heading, then adds a total line when WOPartsCosts returns more than zero. An ID of -1 or a
    ''' failed connection gives an empty string, and the GoTo skips the reader cleanup because no
    ''' reader exists on that path.
    ''' </summary>
    Private Function PartsUsed(ByVal WorkUid As Integer) As String

        PartsUsed = ""
        If WorkUid = -1 Then Exit Function

        Dim Cmd As OleDb.OleDbCommand
        Dim Conn As OleDb.OleDbConnection
        Dim Dtr As OleDb.OleDbDataReader
        Dim wDetails As String = ""
        Dim TotalAmount As Double = 0.0
        Dim sSQL As String = "SELECT * FROM IssueParts WHERE IssueID = " & WorkUid.ToString
        Conn = New OleDb.OleDbConnection(IssuesConnect)
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PartsUsed Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Jump2
        End Try
        Cmd = New OleDb.OleDbCommand(sSQL, Conn)
        Dtr = Cmd.ExecuteReader
        If Dtr.HasRows Then
            wDetails = "" & vbCrLf & "PARTS USEAGE:" & vbCrLf
            Do While Dtr.Read()
                If Not IsDBNull(Dtr.Item("QtyUsed")) Then
                    wDetails = wDetails & "Qty Used: " & FormatNumber(Dtr.Item("QtyUsed")) & ", "
                End If
                If Not IsDBNull(Dtr.Item("Description")) Then
                    wDetails = wDetails & Trim(Dtr.Item("Description"))
                End If
                wDetails = wDetails & vbCrLf
            Loop
        End If
        ' The total is fetched even when there are no part rows, so a positive total can appear
        ' without the heading.
        TotalAmount = WOPartsCosts(WorkUid, True)
        If TotalAmount > 0.0 Then
            wDetails = wDetails & vbCrLf & "TOTAL PARTS COSTS: " & FormatCurrency(TotalAmount, 2) & vbCrLf
        End If
        PartsUsed = wDetails
        Dtr.Close()
        Conn.Close()

Jump2:

    End Function

    ''' <summary>
    ''' Clears the combo and refills it with the QItem values of IssueAssign rows of the given
    ''' ItemType, sorted by QItem. It can limit the rows to one asset and can add a leading blank
    ''' entry.
    ''' </summary>
    Public Sub FillIssuesCombo(ByVal cbo As DevExpress.XtraEditors.ComboBoxEdit, ByVal QuickType As Short, Optional ByVal IncludeBlank As Boolean = False, Optional ByVal fAsset As String = "")

        ' -- Populates issue combo depending on type passed

        cbo.Properties.Items.Clear()
        Dim sSQL As String = "SELECT * FROM IssueAssign WHERE ItemType = " & QuickType.ToString & " ORDER BY QItem"
        ' The asset is sent as an OleDb positional parameter, matched to the ? by its order and
        ' not by the name given when it is added.
        If Trim(fAsset) <> "" Then sSQL = "SELECT * FROM IssueAssign Where ItemType = " & QuickType.ToString & " AND AssetID = ? ORDER BY QItem"

        Dim srcConn As String = IssuesConnect()
        Dim Conn As OleDb.OleDbConnection = New OleDb.OleDbConnection(srcConn)
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fill Issues Combos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A failed open is shown and then rethrown to the caller, whereas a failed query below
            ' only shows its message and returns with the combo left empty.
            Throw ex
        End Try
        Dim readCmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(sSQL, Conn)
        If Trim(fAsset) <> "" Then readCmd.Parameters.AddWithValue("AssetID", fAsset)
        Dim RS As OleDb.OleDbDataReader
        Try
            RS = readCmd.ExecuteReader()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fill Issues Combos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        If IncludeBlank Then cbo.Properties.Items.Add("")

        If RS.HasRows Then
            Do While RS.Read()
                ' Null QItem values are skipped, so a blank entry appears only when IncludeBlank
                ' asks for it.
                If Not IsDBNull(RS.Item("QItem")) Then
                    cbo.Properties.Items.Add(RS.Item("QItem"))
                End If
            Loop
        End If
        RS.Close()
        Conn.Close()

    End Sub

End Module
