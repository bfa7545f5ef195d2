Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading

Namespace Tests

    ''' <summary>
    ''' The upgrade utility (SelmeTix.exe, "Upgrade from Access Versions"): databases of an older
    ''' version are imported into current ones through the utility's own window.
    ''' </summary>
    ''' <summary>
    ''' Answers each modal box once (caption -> answer) and keeps the captions in order; a dialog the
    ''' answer handles itself (None: the utility's one file dialog, shown for every connection) is
    ''' answered at each showing.
    ''' </summary>
    Friend Class UpgradeBoxes
        Implements IDisposable
        ''' <summary>
        ''' The timer polls every 50 ms on the UI thread, and its ticks still fire while a modal box
        ''' runs its own message loop, so boxes opened by button clicks in the test get answered.
        ''' </summary>
        Private WithEvents Tick As New System.Windows.Forms.Timer With {.Interval = 50}
        ''' <summary>
        ''' Called once for each new showing of a modal form; a result other than None is set on the
        ''' form to close it, while None means the callback has dealt with the dialog itself.
        ''' </summary>
        Private ReadOnly Answer As Func(Of Form, DialogResult)
        ''' <summary>
        ''' One caption for each showing that was answered, in the order the showings were seen, so
        ''' the test can check which boxes appeared and in what order.
        ''' </summary>
        Public ReadOnly Captions As New List(Of String)
        ''' <summary>
        ''' Forms already answered and still visible, so a box that takes more than one tick to
        ''' close is not answered or recorded twice.
        ''' </summary>
        Private ReadOnly Showing As New HashSet(Of Form)

        Public Sub New(ByVal answer As Func(Of Form, DialogResult))
            Me.Answer = answer
            Tick.Start()
        End Sub

        Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
            ' Forgetting forms that are no longer visible lets a later showing of the same form
            ' instance count as new.
            Showing.RemoveWhere(Function(f) Not f.Visible)
            ' A snapshot is taken because answering can close forms and change
            ' Application.OpenForms during the loop.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' HashSet.Add returns False for a form already in the set, so only modal forms
                ' seen for the first time in this showing pass.
                If f.Modal AndAlso f.Visible AndAlso Showing.Add(f) Then
                    Captions.Add(f.Text)
                    Dim r As DialogResult = Answer(f)
                    ' Setting DialogResult on a modal form ends its ShowDialog; with None the form
                    ' is dropped from the set so that a later showing of it is answered again.
                    If r <> DialogResult.None Then f.DialogResult = r Else Showing.Remove(f)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Disposing the timer stops the polling, so boxes shown after the Using block are left
        ''' alone.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Tick.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' STA is required for Windows Forms windows and their dialogs, which the test opens on the
    ''' test thread.
    ''' </summary>
    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class UpgradeTests

        Private OldDir As String

        <SetUp>
        Public Sub EnterWorkFolder()
            ' The current directory is saved before the work folder is set up and restored in
            ' LeaveWorkFolder, so the next test starts from the same directory.
            OldDir = Environment.CurrentDirectory
            UtilsBoxes.NewWorkFolder()
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            Environment.CurrentDirectory = OldDir
        End Sub

        ''' <summary>
        ''' The path is made absolute from the current directory, so every database file in these
        ''' tests is resolved inside the work folder.
        ''' </summary>
        Private Shared Function Conn(ByVal dbFile As String) As String
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(Environment.CurrentDirectory, dbFile)
        End Function

        ''' <summary>Makes a database of the older version: its tables, then rows (table, column/value pairs).</summary>
        Private Shared Sub OldDatabase(ByVal dbFile As String, ByVal tables() As String, ParamArray rows()() As Object)
            ' The file is created, or emptied, and its handle released before the provider opens
            ' it.
            File.Create(dbFile).Dispose()
            Using cn As New OleDbConnection(Conn(dbFile))
                cn.Open()
                For Each t As String In tables
                    ' Each entry is a table name followed by its column list, appended to CREATE
                    ' TABLE as it stands.
                    Using cmd As New OleDbCommand("CREATE TABLE " & t, cn)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                ' Each row array holds the table name at index 0 followed by column/value pairs;
                ' for example {"Properties", "PropCnt", 5, "Description", "North Plant"} becomes
                ' INSERT INTO Properties ([PropCnt], [Description]) VALUES (?, ?).
                For Each r As Object() In rows
                    Dim cols As New List(Of String), marks As New List(Of String)
                    Using cmd As New OleDbCommand("", cn)
                        ' Starting at 1 and stepping by 2 visits each column name, with its value
                        ' at i + 1; a row array therefore needs an odd length.
                        For i As Integer = 1 To r.Length - 1 Step 2
                            ' The brackets let column names such as Date, which clash with SQL
                            ' words, be used as they are.
                            cols.Add("[" & CStr(r(i)) & "]") : marks.Add("?")
                            ' OleDb binds parameters by position to the ? marks, so the parameter
                            ' names do not matter but their order must match the column order.
                            cmd.Parameters.AddWithValue("@p" & i, r(i + 1))
                        Next
                        cmd.CommandText = "INSERT INTO " & CStr(r(0)) & " (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", marks) & ")"
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
        End Sub

        ''' <summary>
        ''' The data adapter opens and closes its own connection; a query that returns no rows gives
        ''' an empty collection, so indexing (0) on it throws.
        ''' </summary>
        Private Shared Function Rows(ByVal dbFile As String, ByVal sql As String) As DataRowCollection
            Dim dt As New DataTable()
            Using da As New OleDbDataAdapter(sql, Conn(dbFile))
                da.Fill(dt)
            End Using
            Return dt.Rows
        End Function

        ''' <summary>
        ''' Older databases (main, purchasing, issues, safety) with a mechanic and a training of theirs, a property, an asset on
        ''' that property, a PM work order on the asset (no parts cost), a down-time issue with a part, an accident with its claim,
        ''' injured-associate and witness reports, and a purchasing quick item go into new databases: the sources are chosen in the
        ''' window's file dialogs, the RTF step is declined and the upgrade confirmed. Records land with their links mapped to the new keys.
        ''' </summary>
        <Test>
        Public Sub UpgradeImportsOlderDatabasesIntoCurrentOnes()
            ' The destination databases are set up first, because the settings insert below and
            ' the destination dialogs both use files in the work folder.
            JetTestDb.ProgramDbs(Environment.CurrentDirectory, "BellaVel")
            ' the settings row that Main Settings creates on its first opening; the import fills it in
            Using cn As New OleDbConnection(Conn("MCMain.mdb")), cmd As New OleDbCommand("INSERT INTO MainSettings (Company) VALUES (?)", cn)
                cmd.Parameters.AddWithValue("@Company", "Demo")
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using

            ' The old keys 3, 5, 7 and 9 each differ, so the checks below can tell whether the
            ' training, the asset's property and the task's asset were mapped to the new keys.
            ' Materials is left empty to give a PM task with no parts cost.
            OldDatabase("Old Main.mdb", {
                "Configuration (Company TEXT(40), Address1 TEXT(50), Address2 TEXT(50), City TEXT(30))",
                "Users (UserName TEXT(30))", "Contacts (Company TEXT(40))", "Quick (QField LONG, Item TEXT(30))",
                "Mechanics (MechCnt LONG, Name TEXT(40))",
                "Training (MechCnt LONG, Certificate TEXT(30), [Date] DATETIME, Description TEXT(30), Institution TEXT(30), RenewDate DATETIME)",
                "Properties (PropCnt LONG, Description TEXT(50))",
                "Parts (PartCnt LONG, Description TEXT(40))", "Parts_Subs (PartCnt LONG, Description TEXT(40))",
                "Parts_Costs (PartCnt LONG, [Date] DATETIME)", "Parts_Move (PartCnt LONG, [Date] DATETIME)",
                "Attachments (RecCnt LONG, ModuleNo LONG, Description TEXT(40))",
                "Equipment (EquipCnt LONG, Description TEXT(60), Reference TEXT(30))",
                "Equip2 (EquipCnt LONG, Account TEXT(30), BarText TEXT(40), Class TEXT(30), LeaseCompany TEXT(40), LeaseEnd DATETIME, LeaseStart DATETIME, License TEXT(20), LicState TEXT(20), LicRenewal DATETIME, Ownership SHORT, PropCnt LONG)",
                "EquipLog (EquipCnt LONG, [Date] DATETIME)", "EquipParts (EquipCnt LONG)",
                "Tasks (TaskCnt LONG, TaskID TEXT(20), TaskType SHORT, Status SHORT, Description TEXT(100), EquipCnt LONG, Materials CURRENCY, PMGroup YESNO)",
                "TaskLabor (TaskCnt LONG)", "PartsNeed (TaskCnt LONG)", "Lines (Description TEXT(40))",
                "Instructions (InstructCnt LONG, Description TEXT(40))", "RepairCodes (Description TEXT(40))", "PM_Groups (Title TEXT(40))",
                "Tools (Description TEXT(40))", "ToolInsp (ToolCnt LONG, [Date] DATETIME)",
                "DocGroups (DocType SHORT)", "Documents (GrpCnt LONG, Description TEXT(40))", "Systems (Description TEXT(40))",
                "SubAssembly (EquipCnt LONG)", "Problem (AssCnt LONG, Description TEXT(40))"},
                {"Configuration", "Company", "Demo", "Address1", "1 Mill Road", "Address2", "Unit 4", "City", "Leeds"},
                {"Mechanics", "MechCnt", 3, "Name", "Ann Smith"},
                {"Training", "MechCnt", 3, "Description", "Forklift", "Date", New Date(2009, 2, 3)},
                {"Properties", "PropCnt", 5, "Description", "North Plant"},
                {"Equipment", "EquipCnt", 7, "Description", "Press", "Reference", "P-7"},
                {"Equip2", "EquipCnt", 7, "PropCnt", 5},
                {"Tasks", "TaskCnt", 9, "TaskID", "T-9", "TaskType", 0, "Status", 1, "Description", "Oil the press", "EquipCnt", 7, "PMGroup", True})
            ' The purchasing source holds only the quick item, which is checked at the end.
            OldDatabase("Old Buy.mdb", {"Purchase ([Date] DATETIME)", "POItems (POCnt LONG, PartNo TEXT(40))", "POQuick (Type LONG, Item TEXT(30))"},
                {"POQuick", "Type", 3, "Item", "Net 30"})
            ' The part row shares DownCnt 11 with the down-time row, and that link must come
            ' through under the new issue key.
            OldDatabase("Old Issues.mdb", {"DownTime (DownCnt LONG, [Date] DATETIME, Issue MEMO)", "IssueParts (DownCnt LONG, CheckedOut YESNO, Description TEXT(40), PartCnt LONG, QtyUsed DOUBLE)"},
                {"DownTime", "DownCnt", 11, "Date", New Date(2009, 3, 4), "Issue", "Belt slips"},
                {"IssueParts", "DownCnt", 11, "CheckedOut", True, "Description", "Belt B-40", "QtyUsed", 2})
            ' The accident's MechCnt 3 matches the mechanic in the main source, and the claim and
            ' both reports share AccCnt 13 with it, so links across databases can be checked.
            OldDatabase("Old Safety.mdb", {
                "Accidents (AccCnt LONG, [Date] DATETIME, DaysLost TEXT(15), HomePhone TEXT(15), MechCnt LONG, Name TEXT(40))",
                "Injured (AccCnt LONG, [Date] DATETIME, Cause TEXT(30), InjuredCnt LONG, JobSteps TEXT(30), Prevention TEXT(30), Sign TEXT(30), WhatHappened TEXT(30))",
                "Witness (AccCnt LONG, [Date] DATETIME, Complain TEXT(30), ContinuedWorking TEXT(10), IncidentType LONG, Injuries TEXT(30), ObjectHandled TEXT(30), Property TEXT(30), PropertyReported TEXT(10), Reference TEXT(30), Told TEXT(30), WitnessCnt LONG, WitnessID TEXT(30), WitnessName TEXT(40))",
                "WorkerComp (CompCnt LONG, AccCnt LONG, [Date] DATETIME, ClaimNo TEXT(30), Amount TEXT(15), Closed DATETIME, Completed YESNO, Injuries TEXT(30), Name TEXT(40), Opened DATETIME, Reference TEXT(30), Reported DATETIME, User1 TEXT(30), User2 TEXT(30))",
                "CompCosts (CompCnt LONG, [Date] DATETIME)"},
                {"Accidents", "AccCnt", 13, "Date", New Date(2009, 5, 6), "DaysLost", "3", "HomePhone", "555-0100", "MechCnt", 3, "Name", "Ann Smith"},
                {"WorkerComp", "CompCnt", 15, "AccCnt", 13, "ClaimNo", "C-15", "Opened", New Date(2009, 5, 8)},
                {"Injured", "AccCnt", 13, "Cause", "Wet floor"}, {"Witness", "AccCnt", 13, "WitnessName", "Bob Jones"})

            ' The program's own window: the default instance (My.Forms) that its modules report progress on.
            Dim forms As Object = GetType(SelmeTix.frmAccUpgrade).Assembly.GetType("SelmeTix.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            ' The window is the default instance from My.Forms, reached by reflection, and not a
            ' new form, so the dialogs and controls that the program's modules use are the ones
            ' being driven.
            Dim frm As Form = DirectCast(forms.GetType().GetProperty("frmAccUpgrade").GetValue(forms), Form)
            ' A single file dialog serves every source and destination button; its caption tells
            ' the answer which file to pick.
            Dim dlg As FileDialog = DirectCast(UtilsBoxes.Part(frm, "OpenDialog"), FileDialog)
            ' Mono's dialog otherwise opens in the last folder any program used, which may be gone.
            dlg.InitialDirectory = Environment.CurrentDirectory
            ' Keys are dialog captions and values are files in the work folder; the final
            ' assertion expects the captions in this same order.
            Dim files As New Dictionary(Of String, String) From {
                {"Source: Main Database", "Old Main.mdb"}, {"Source: Purchasing Database", "Old Buy.mdb"},
                {"Source: Issues Database", "Old Issues.mdb"}, {"Source: Safety (Clients) Database", "Old Safety.mdb"},
                {"Destination: Main Database", "MCMain.mdb"}, {"Destination: Work Orders Database", "MCWork.mdb"},
                {"Destination: Purchasing Database", "ZalroZa.mdb"}, {"Destination: Issues Database", "IxreRix.mdb"},
                {"Destination: Safety Database", "BellaVel.mdb"}}
            ' File dialogs are answered by choosing the mapped file; the RTF step is declined, the
            ' upgrade confirmed, and any other box, such as the closing "Import" message, gets OK.
            Using boxes As New UpgradeBoxes(Function(f)
                                              If files.ContainsKey(f.Text) Then Return UtilsBoxes.Choose(dlg, Path.Combine(Environment.CurrentDirectory, files(f.Text)))
                                              Return If(f.Text = "RTF Upgrade", DialogResult.No, If(f.Text = "Start Upgrade", DialogResult.Yes, DialogResult.OK))
                                          End Function)
                ' The window is shown modeless so that this thread can click its buttons; each
                ' modal box a click opens is answered by the timer during that click.
                frm.Show()
                ' Buttons grouped by tab page, in click order: the sources, then the destinations,
                ' then the RTF step and the upgrade.
                Dim pages()() As String = {
                    New String() {"btnBrowseSource", "btnBrowsePOSource", "btnBrowseIssuesSource", "btnBrowseSafetySource"},
                    New String() {"btnDestinationConnection", "btnDestinationWOConnection", "btnDestinationPOConnection", "btnDesinationIssues", "btnDesinationSafety"},
                    New String() {"btnImportRTF", "btnUpgrade"}}
                For page As Integer = 0 To 2
                    ' Each tab is selected before its buttons are clicked, because PerformClick
                    ' raises Click only on a button that can be selected, and that needs it to be
                    ' visible.
                    DirectCast(UtilsBoxes.Part(frm, "TabControl1"), TabControl).SelectedIndex = page
                    For Each b As String In pages(page)
                        DirectCast(UtilsBoxes.Part(frm, b), Button).PerformClick()
                    Next
                Next
                frm.Close()
                ' Nine file dialogs, one for each connection, then exactly the three boxes;
                ' anything extra, missing or out of order fails here.
                Assert.AreEqual(files.Keys.Concat({"RTF Upgrade", "Start Upgrade", "Import"}).ToArray(), boxes.Captions.ToArray())
            End Using

            ' The settings row inserted before the upgrade now holds the address lines from the
            ' old Configuration row.
            Dim settings As DataRow = Rows("MCMain.mdb", "SELECT Address1, Address2 FROM MainSettings")(0)
            Assert.AreEqual({"1 Mill Road", "Unit 4"}, {settings("Address1"), settings("Address2")})
            ' The new key of the imported mechanic; the training and the incident must both point
            ' to it.
            Dim employID As Object = Rows("MCMain.mdb", "SELECT EmployID FROM Employees WHERE Name = 'Ann Smith'")(0)(0)
            Dim training As DataRowCollection = Rows("MCMain.mdb", "SELECT EmployID, recDate FROM Training WHERE Description = 'Forklift'")
            Assert.AreEqual(1, training.Count, "mechanic's training")
            Assert.AreEqual({employID, New Date(2009, 2, 3)}, {training(0)("EmployID"), training(0)("recDate")})
            Dim propertyID As Object = Rows("MCMain.mdb", "SELECT UniqueID FROM Properties WHERE Description = 'North Plant'")(0)(0)
            Dim asset As DataRow = Rows("MCMain.mdb", "SELECT EquipID, PropertyID FROM Equipment WHERE Description = 'Press'")(0)
            Assert.AreEqual(propertyID, asset("PropertyID"))
            ' The old task comes through as a work order under a new key, with its PM flag kept
            ' even without a parts cost.
            Dim wo As DataRow = Rows("MCWork.mdb", "SELECT UniqueID, AssetID, AssetName, PMMember FROM WorkOrders WHERE Subject = 'Oil the press'")(0)
            Dim woID As Object = wo("UniqueID")
            Assert.IsTrue(CBool(wo("PMMember")), "PM member without a parts cost")
            Assert.AreEqual({asset("EquipID"), "Press"}, {wo("AssetID"), wo("AssetName")}, "work order's asset")
            ' Exactly one asset link must exist, naming the same work order and asset as the work
            ' order row.
            Dim links As DataRowCollection = Rows("MCWork.mdb", "SELECT WorkID, AssetID, AssetName FROM WOAssets")
            Assert.AreEqual(1, links.Count, "work order's asset link")
            Dim link As DataRow = links(0)
            Assert.AreEqual({woID, asset("EquipID"), "Press"}, {link("WorkID"), link("AssetID"), link("AssetName")})
            ' The down-time row becomes an issue, and its part must carry the new IssueID instead
            ' of the old DownCnt.
            Dim issue As DataRow = Rows("IxreRix.mdb", "SELECT [Date], IssueID FROM Issues WHERE IssueDetails = 'Belt slips'")(0)
            Assert.AreEqual(New Date(2009, 3, 4), issue("Date"))
            Assert.AreEqual(issue("IssueID"), Rows("IxreRix.mdb", "SELECT IssueID FROM IssueParts WHERE Description = 'Belt B-40'")(0)(0), "issue's part")
            ' The incident links to the employee created in the main database, so the mechanic key
            ' was mapped across databases.
            Dim incident As DataRow = Rows("BellaVel.mdb", "SELECT DaysLost, EmployID FROM Incidents")(0)
            Assert.AreEqual({"3", employID}, {incident("DaysLost"), incident("EmployID")})
            Assert.AreEqual(New Date(2009, 5, 8), Rows("BellaVel.mdb", "SELECT DateOpen FROM Compensation WHERE ClaimNo = 'C-15'")(0)(0), "claim's opened date")
            ' the accident's injured-associate and witness reports, under the new incident
            Dim incidentID As Object = Rows("BellaVel.mdb", "SELECT IncidentID FROM Incidents")(0)(0)
            ' Both reports must hang under the one incident created from the accident.
            Assert.AreEqual({incidentID, incidentID}, {Rows("BellaVel.mdb", "SELECT IncidentID FROM Associate WHERE Cause = 'Wet floor'")(0)(0),
                            Rows("BellaVel.mdb", "SELECT IncidentID FROM Witness WHERE WitnessName = 'Bob Jones'")(0)(0)})
            ' The quick item's text lands in QItem, and its ItemType must equal the value given
            ' here.
            Assert.AreEqual(5002, Rows("ZalroZa.mdb", "SELECT ItemType FROM POQuick WHERE QItem = 'Net 30'")(0)(0), "purchasing quick item")
        End Sub

    End Class

End Namespace
