Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Data.OleDb

Namespace Tests

    ''' <summary>
    ''' Handles the modal windows a program shows while a test drives it: a handler gets first go at
    ''' each new one (True when it dealt with it); the others are closed with OK. Captions are kept.
    ''' </summary>
    Friend Class MainDialogs
        Implements IDisposable
        ''' <summary>
        ''' Forms timer on the test thread. Its ticks also run inside the nested message loops of
        ''' modal dialogs, which is how a dialog opened by the call under test is handled before
        ''' that call returns.
        ''' </summary>
        Private WithEvents Tick As New System.Windows.Forms.Timer With {.Interval = 100}
        ''' <summary>
        ''' May be Nothing; then every new modal window is closed with OK.
        ''' </summary>
        Private ReadOnly Handler As Func(Of Form, Boolean)
        ''' <summary>
        ''' Windows already handled. HashSet.Add returns False for a form seen before, so each
        ''' window is captioned and handled once even though it stays open across ticks.
        ''' </summary>
        Private ReadOnly Seen As New HashSet(Of Form)
        ''' <summary>
        ''' Captions in the order the windows were first seen. Tests compare the whole list to state
        ''' which boxes appeared and in what order.
        ''' </summary>
        Public ReadOnly Captions As New List(Of String)

        Public Sub New(ByVal handler As Func(Of Form, Boolean))
            Me.Handler = handler
            Tick.Start()
        End Sub

        Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' Only modal, visible forms count, so forms shown with Show, such as the tile
                ' menu, are never touched.
                If f.Modal AndAlso f.Visible AndAlso Seen.Add(f) Then
                    Captions.Add(f.Text)
                    Dim frm As Form = f
                    ' run after this tick, so a window the handler opens gets its own tick
                    f.BeginInvoke(New MethodInvoker(Sub()
                                                        ' Setting DialogResult on a modal form closes it and
                                                        ' makes its ShowDialog return that value. A handler
                                                        ' that returns True must close the window itself or
                                                        ' leave it open.
                                                        If Handler Is Nothing OrElse Not Handler(frm) Then frm.DialogResult = DialogResult.OK
                                                    End Sub))
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' After Dispose no further window is handled or captioned.
            Tick.Stop()
            Tick.Dispose()
        End Sub

        ''' <summary>A fresh working folder (the data root is a flat name in it under Mono).</summary>
        Public Shared Function NewWorkFolder(ByVal prefix As String) As String
            ' A GUID in the name keeps every start in a folder of its own.
            Dim d As String = Path.Combine(Path.GetTempPath(), prefix & "-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(d)
            ' The program's relative paths now resolve in the new folder. The old current
            ' directory is not restored here.
            Environment.CurrentDirectory = d
            Return d
        End Function

        ''' <summary>A control or component of a form (Friend to its program).</summary>
        Public Shared Function Part(ByVal frm As Object, ByVal name As String) As Object
            ' Designer controls of a VB form are WithEvents members, which VB compiles as
            ' properties over hidden fields, so they are read with GetProperty. Non-public binding
            ' reaches Friend ones. An unknown name gives Nothing and a NullReferenceException.
            Return frm.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm)
        End Function

        ''' <summary>
        ''' Any type of the main program yields its assembly, in which its modules are looked up by
        ''' name.
        ''' </summary>
        Private Shared ReadOnly MC As Assembly = GetType(Maintenance_Coordinator.frmTileMenu1).Assembly

        ''' <summary>Calls a member of one of the main program's modules (they are Friend to it).</summary>
        Public Shared Function Call_(ByVal moduleName As String, ByVal name As String, ParamArray args() As Object) As Object
            ' A VB module compiles to a class whose members are Shared, so the method is searched
            ' among static members of Maintenance_Coordinator.<moduleName> and invoked with no
            ' instance. Args must match its parameters in number and order.
            Return MC.GetType("Maintenance_Coordinator." & moduleName).GetMethod(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, args)
        End Function

        ''' <summary>Reads a field of one of the main program's modules.</summary>
        Public Shared Function Field(ByVal moduleName As String, ByVal name As String) As Object
            Return MC.GetType("Maintenance_Coordinator." & moduleName).GetField(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing)
        End Function

        Public Shared Sub SetField(ByVal moduleName As String, ByVal name As String, ByVal value As Object)
            ' Module fields live as long as the process, so tests use this to reset state an
            ' earlier test left behind.
            MC.GetType("Maintenance_Coordinator." & moduleName).GetField(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Nothing, value)
        End Sub

        ''' <summary>A box's caption and, for a message box, its text.</summary>
        Public Shared Function Says(ByVal f As Form) As String
            ' Only message box forms have the private field msgbox_text; for other forms the
            ' lookup gives Nothing and just the caption is returned. For example, caption "Run
            ' Module" with the refusal text gives "Run Module: Sorry but…", the form the demo test
            ' compares.
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Return f.Text & If(text Is Nothing, "", ": " & CStr(text.GetValue(f)))
        End Function

        ''' <summary>Lets queued window messages run for a while.</summary>
        Public Shared Sub Pump(ByVal ms As Integer)
            ' DoEvents runs queued messages, timer ticks included, with 20 ms sleeps between
            ' rounds; a 300 ms pump makes about 15 rounds.
            Dim until = DateTime.Now.AddMilliseconds(ms)
            While DateTime.Now < until
                Application.DoEvents()
                Thread.Sleep(20)
            End While
        End Sub
    End Class

    ''' <summary>
    ''' The main program 012: start to the tile menu in demo mode, module launch, login, password,
    ''' main settings, through its own start code, forms and handlers.
    ''' </summary>
    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class MainTests
        ''' <summary>
        ''' MCMain as the tests open it after a start. MCWork is reached by replacing MCMain in this
        ''' string.
        ''' </summary>
        Private Const Conn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Maintenance Coordinator ACC\MCMain.mdb"

        ''' <summary>Starts the program's own way (MainStart) and picks the standard demo in frmDemo.</summary>
        Private Function StartInStandardDemo() As List(Of String)
            Return StartInDemo("btnStandard")
        End Function

        ''' <summary>Starts the program's own way and picks a demo in frmDemo, after installing the activation file named, if any.</summary>
        Private Function StartInDemo(ByVal demo As String, Optional ByVal activationFile As String = "") As List(Of String)
            MainDialogs.NewWorkFolder("main")
            ' a new start in a new folder reads (and first writes) that folder's settings file
            MainDialogs.SetField("modGenModules", "connMain", "")
            ' and a new process has not yet turned on the activation messages (an earlier activation did)
            MainDialogs.SetField("modMCStartup", "ActFeedback", False)
            ' The handler answers frmDemo and the activation file dialog. Every other modal window
            ' gets False and is closed with OK, and all captions are collected.
            Using d As New MainDialogs(Function(f)
                                           If f.Name = "frmDemo" Then
                                               ' The activation dialogs run in nested loops inside
                                               ' this click and are answered by later ticks, so the
                                               ' demo button is pressed only after they have
                                               ' closed.
                                               If activationFile <> "" Then CType(MainDialogs.Part(f, "btnActivate"), Button).PerformClick()
                                               ' Focus moves to the button before the click, as it
                                               ' would for a mouse click.
                                               CType(MainDialogs.Part(f, demo), Control).Select()
                                               CType(MainDialogs.Part(f, demo), Button).PerformClick()
                                               Return True
                                           End If
                                           ' Anything but the file dialog's form, recognised by
                                           ' its type name DialogForm, is left to the default
                                           ' close with OK.
                                           If f.GetType().Name <> "DialogForm" Then Return False
                                           ' The handler receives the dialog's own form, so
                                           ' frmDemo is found through Application.OpenForms to
                                           ' reach its OpenDialog, which gets the activation file.
                                           UtilsBoxes.Choose(CType(MainDialogs.Part(Application.OpenForms("frmDemo"), "OpenDialog"), FileDialog), activationFile)
                                           Return True
                                       End Function)
                ' MainStart returns after the start dialogs have closed. Captions is returned from
                ' inside Using; Dispose only stops the timer, so the list stays intact.
                MainDialogs.Call_("modMCStartup", "MainStart")
                Return d.Captions
            End Using
        End Function

        Private Function ShowMenu() As Maintenance_Coordinator.frmTileMenu1
            Dim menu As New Maintenance_Coordinator.frmTileMenu1()
            menu.Show()
            ' Lets the menu's load work and its queued messages run before the test touches it.
            MainDialogs.Pump(300)
            Return menu
        End Function

        <Test>
        Public Sub StartsToTheTileMenuInStandardDemo()
            Dim captions = StartInStandardDemo()
            ' A first start in a fresh folder is expected to show exactly these two boxes, in this
            ' order.
            Assert.AreEqual({"Open Settings", "Demo Version"}, captions.ToArray())
            ' ActFile is read late-bound as Object, and its ModKey1 is compared as a whole string.
            Assert.AreEqual("YYYYYYYNNNNNNNNNNNN", CType(MainDialogs.Field("modDemoSecurity", "ActFile"), Object).ModKey1)
            Dim menu = ShowMenu()
            Try
                Dim tiles = CType(MainDialogs.Part(menu, "TileGroup2"), DevExpress.XtraEditors.TileGroup).Items
                Assert.AreEqual({"Maintenance Scheduler", "Work Requests", "Inventory Management", "Assets Management", "Purchasing and Receiving", "Contacts and Vendors", "Personal Manager", "Exit"}, tiles.Select(Function(t) t.Text).ToArray())
                ' The label shows the database file name and the user name separated by " | ".
                Assert.AreEqual("MCMain.mdb | " & MainDialogs.Field("modMCStartup", "UserName"), CType(MainDialogs.Part(menu, "lblDBName"), DevExpress.XtraBars.BarStaticItem).Caption)
            Finally
                menu.Dispose()
            End Try
        End Sub

        <Test>
        Public Sub TileStartsItsProgramWithTheUserId()
            StartInStandardDemo()
            ' Scheduler is not in this tree: a stand-in program beside the main program records its arguments and ends.
            Dim program As String = Path.Combine(Path.GetDirectoryName(GetType(Maintenance_Coordinator.frmTileMenu1).Assembly.Location), "Scheduler.exe")
            Dim record As String = Path.Combine(Environment.CurrentDirectory, "args.txt")
            ' A shell script under the .exe name writes its arguments into args.txt in the work
            ' folder, so the test can read what the menu passed.
            File.WriteAllText(program, "#!/bin/sh" & vbLf & "echo ""$@"" > '" & record & "'" & vbLf)
            ' chmod +x makes the script executable for Process.Start. WaitForExit ensures it is
            ' executable before the tile is clicked.
            Process.Start("chmod", "+x """ & program & """").WaitForExit()
            Dim menu = ShowMenu()
            Try
                Using d As New MainDialogs(Nothing)
                    CType(MainDialogs.Part(menu, "TileGroup2"), DevExpress.XtraEditors.TileGroup).Items.Single(Function(t) t.Text = "Maintenance Scheduler").PerformClick()
                    ' Polls at most 50 times with 100 ms pumps, about 5 s, until the script has
                    ' written its file.
                    For i = 1 To 50
                        If File.Exists(record) Then Exit For
                        MainDialogs.Pump(100)
                    Next
                    ' A successful launch shows no modal window; any that appeared are listed in
                    ' the message.
                    Assert.AreEqual(0, d.Captions.Count, String.Join(",", d.Captions))
                End Using
                ' The argument is a fixed prefix, a bar and the logged-in user's id from
                ' modDemoSecurity.
                Assert.AreEqual("05496|" & MainDialogs.Field("modDemoSecurity", "strUserUid"), File.ReadAllText(record).Trim())
            Finally
                CloseRunModule()
                menu.Dispose()
                ' Removes the script so no later test finds a Scheduler.exe beside the program.
                File.Delete(program)
            End Try
        End Sub

        Private Shared Sub CloseRunModule()
            ' ToList because Close changes OpenForms during the loop.
            For Each f In Application.OpenForms.OfType(Of Maintenance_Coordinator.frmRunModule)().ToList()
                f.Close()
            Next
        End Sub

        ''' <summary>
        ''' Forms, module 13, is refused in the Standard demo (its first seven modules) and started in the
        ''' Professional one; its program is not in this tree, so the start ends in the launch error.
        ''' </summary>
        <Test>
        Public Sub StandardDemoRefusesAModuleTheProfessionalDemoStarts()
            Dim said As New List(Of String)
            ' Each demo is a full new start in its own folder; the boxes of both runs are
            ' collected in one list.
            For Each demo In {"btnStandard", "btnProfessional"}
                StartInDemo(demo)
                Dim menu = ShowMenu()
                Try
                    Using d As New MainDialogs(Function(f)
                                                   ' Records caption and text, then returns False so
                                                   ' each box is closed with OK.
                                                   said.Add(MainDialogs.Says(f))
                                                   Return False
                                               End Function)
                        CType(MainDialogs.Part(menu, "mnuForms"), DevExpress.XtraBars.BarItem).PerformClick()
                    End Using
                Finally
                    CloseRunModule()
                    menu.Dispose()
                End Try
            Next
            ' Exactly one box per demo: the refusal in the Standard run, then the launch error
            ' naming Forms.exe beside the program.
            Assert.AreEqual(2, said.Count, String.Join(",", said))
            Assert.AreEqual("Run Module: Sorry but the selected module was not purchased. Access is denied.", said(0))
            StringAssert.StartsWith("Launch Error: ", said(1))
            StringAssert.EndsWith(Path.Combine(Path.GetDirectoryName(GetType(Maintenance_Coordinator.frmTileMenu1).Assembly.Location), "Forms.exe"), said(1))
        End Sub

        ''' <summary>A refused activation file (not of this program) is reported and not installed: the start goes on in the demo.</summary>
        <Test>
        Public Sub RefusedActivationFileLeavesTheDemoAndNoActivationFile()
            Dim refused As String = Path.Combine(Path.GetTempPath(), "refused-" & Guid.NewGuid().ToString("N") & ".lic")
            ' A 400-character file of "x", which the test expects the program to refuse.
            File.WriteAllText(refused, StrDup(400, "x"))
            Dim captions = StartInDemo("btnStandard", refused)
            Assert.AreEqual({"Open Settings", "Demo Version", "Install License Activation File", "Bad Activation File"}, captions.ToArray())
            Assert.IsTrue(CBool(MainDialogs.Field("modMCStartup", "DemoMode")))
            ' The activation file would be MC_Act.lic under the app data path; its absence shows
            ' nothing was installed.
            Assert.IsFalse(File.Exists(New selveZa.clsModules().GetAppDataPath() & "\MC_Act.lic"))
        End Sub

        ''' <summary>
        ''' The Help items hand the launcher the help files beside the program (Browse Help: the file
        ''' picked in its dialog on that folder) and the maker's web site; neither is on this machine,
        ''' so each ends in the launcher's error, which names its target.
        ''' </summary>
        <Test>
        Public Sub HelpItemsHandTheirTargetsToTheLauncher()
            StartInStandardDemo()
            Dim help As String = Path.Combine(Path.GetDirectoryName(GetType(Maintenance_Coordinator.frmTileMenu1).Assembly.Location), "HelpFiles")
            ' An empty file in the work folder for Browse Help's dialog to pick; only its path
            ' matters.
            Dim picked As String = Path.Combine(Environment.CurrentDirectory, "Work Orders.pdf")
            File.WriteAllText(picked, "")
            Dim menu = ShowMenu()
            ' The menu's OpenDialog is kept so its InitialDirectory can be checked after the
            ' clicks.
            Dim dialog = CType(MainDialogs.Part(menu, "OpenDialog"), FileDialog)
            Dim said As New List(Of String)
            Try
                Using d As New MainDialogs(Function(f)
                                               ' A file dialog counts as dealt with only when
                                               ' Choose returns DialogResult.None; otherwise it is
                                               ' closed with OK as well.
                                               If f.GetType().Name = "DialogForm" Then Return UtilsBoxes.Choose(dialog, picked) = DialogResult.None
                                               ' The caption plus the last line of the box's text
                                               ' is recorded. A text such as "…\n<target>" becomes
                                               ' "Launch Error: <target>", which the expected
                                               ' values show to be the launcher's target.
                                               said.Add(f.Text & ": " & MainDialogs.Says(f).Split(CChar(vbLf)).Last())
                                               Return False
                                           End Function)
                    ' Clicked in this order, one launch error expected for each, so the recorded
                    ' list lines up with the expected one.
                    For Each item In {"mnuHelp", "mnuBrowseHelp", "mnuUpgradeHelp", "mnuHowtoVideos", "mnuCheckUpdates", "mnuActandPurchase"}
                        CType(MainDialogs.Part(menu, item), DevExpress.XtraBars.BarItem).PerformClick()
                    Next
                End Using
            Finally
                menu.Dispose()
            End Try
            Assert.AreEqual(help, dialog.InitialDirectory)
            ' The three file targets come first, two in HelpFiles and the picked file between
            ' them, then one web address three times.
            Assert.AreEqual({Path.Combine(help, "Maintenance Coordinator.pdf"), picked, Path.Combine(help, "Upgrade Instructions.pdf"), "http://www.cytebex.com", "http://www.cytebex.com", "http://www.cytebex.com"}.Select(Function(t) "Launch Error: " & t).ToArray(), said.ToArray())
        End Sub

        <Test>
        Public Sub LoginWithUserAndPasswordSetsTheUsersRights()
            StartInStandardDemo()
            ' 120 rights digits, 20 ones then 100 zeros; the login is expected to copy this exact
            ' string into UserRights.
            Dim levels As String = StrDup(20, "1") & StrDup(100, "0")
            ' Name and password are stored through the program's own DScramble of upper-case text
            ' while the form gets lower case. The test expects the login to accept that entry.
            Dim id As Integer = SelveZaTests.AddUser(Conn, MainDialogs.Call_("modDemoSecurity", "DScramble", "MECHANIC"), MainDialogs.Call_("modDemoSecurity", "DScramble", "SECRET"), levels, 2)
            Dim login As New Maintenance_Coordinator.frmLogin()
            login.Show()
            CType(MainDialogs.Part(login, "txtUsername"), TextBox).Text = "mechanic"
            CType(MainDialogs.Part(login, "txtPassword"), TextBox).Text = "secret"
            CType(MainDialogs.Part(login, "OK"), Button).PerformClick()
            ' strUserUid holds the new user's id as text.
            Assert.AreEqual(id.ToString(), MainDialogs.Field("modDemoSecurity", "strUserUid"))
            Assert.AreEqual(levels, MainDialogs.Field("modDemoSecurity", "UserRights"))
        End Sub

        <Test>
        Public Sub ChangePasswordStoresTheNewPassword()
            StartInStandardDemo()
            Dim id As Integer = SelveZaTests.AddUser(Conn, MainDialogs.Call_("modDemoSecurity", "DScramble", "MECHANIC"), MainDialogs.Call_("modDemoSecurity", "DScramble", "OLD"), StrDup(120, "0"), 2)
            Dim f As New Maintenance_Coordinator.frmChangePassword()
            f.Show()
            Try
                CType(MainDialogs.Part(f, "txtUserName"), Control).Text = "mechanic"
                CType(MainDialogs.Part(f, "txtOldPassword"), Control).Text = "old"
                CType(MainDialogs.Part(f, "txtNewPassword"), Control).Text = "new"
                CType(MainDialogs.Part(f, "txtConfirmPassword"), Control).Text = "new"
                Using d As New MainDialogs(Nothing)
                    ' Any box the change shows is closed with OK.
                    CType(MainDialogs.Part(f, "btnSelect"), Button).PerformClick()
                End Using
            Finally
                f.Dispose()
            End Try
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                Dim cmd As New OleDbCommand("SELECT UPassword FROM Users WHERE UserID = ?", cn)
                cmd.Parameters.AddWithValue("@UserID", id)
                ' For "new" typed twice, the stored password must equal DScramble("NEW").
                Assert.AreEqual(MainDialogs.Call_("modDemoSecurity", "DScramble", "NEW"), cmd.ExecuteScalar())
            End Using
        End Sub

        <Test>
        Public Sub MainSettingsAreCreatedAndSaved()
            StartInStandardDemo()
            Dim f As New Maintenance_Coordinator.frmMainSettings()
            Using d As New MainDialogs(Nothing)
                f.Show()
                ' Lets Load fill the fields; any box shown meanwhile is caught and captioned by d.
                MainDialogs.Pump(200)
                Dim company = CType(MainDialogs.Part(f, "txtCoName"), Control)
                ' A fresh start is expected to show the preset company name; the captions seen
                ' become the message.
                Assert.AreEqual("ABC Maintenance Co", company.Text, String.Join(",", d.Captions))
                ' Focus goes to the company box and then to OK, so the text box loses focus and
                ' its Leave and validation events run before the click, as they would for a user.
                company.Focus()
                company.Text = "Northwind Plant"
                CType(MainDialogs.Part(f, "btnOK"), Control).Focus()
                CType(MainDialogs.Part(f, "btnOK"), Button).PerformClick()
                ' The form is disposed before the database is read back.
                f.Dispose()
                Using cn As New OleDbConnection(Conn)
                    cn.Open()
                    Dim r = New OleDbCommand("SELECT Company, FaxNo FROM MainSettings", cn).ExecuteReader()
                    Assert.IsTrue(r.Read())
                    Assert.AreEqual("Northwind Plant", r("Company"))
                    ' The preset fax number survives, and the final Read shows a single row, so
                    ' saving changed the existing row rather than adding one.
                    Assert.AreEqual("555-010-0101", r("FaxNo"))
                    Assert.IsFalse(r.Read())
                End Using
                Assert.AreEqual(0, d.Captions.Count, String.Join(",", d.Captions))
            End Using
        End Sub
        ''' <summary>Refresh Charts counts the work orders added since the menu opened.</summary>
        <Test>
        Public Sub DashboardChartCountsTheOpenWorkOrders()
            StartInStandardDemo()
            Dim menu = ShowMenu()
            Using cn As New OleDbConnection(Conn.Replace("MCMain", "MCWork"))
                cn.Open()
                ' defined, in progress, late, pending, and one closed (status 9) that is not counted
                For Each wo In {New Object() {0, 5}, New Object() {3, 5}, New Object() {7, -2}, New Object() {7, 5}, New Object() {9, 5}}
                    Dim cmd As New OleDbCommand("INSERT INTO WorkOrders (StartDate, EndDate, Status) VALUES (?, ?, ?)", cn)
                    cmd.Parameters.AddWithValue("@StartDate", Today.AddDays(-3))
                    cmd.Parameters.AddWithValue("@EndDate", Today.AddDays(CInt(wo(1))))
                    cmd.Parameters.AddWithValue("@Status", CInt(wo(0)))
                    cmd.ExecuteNonQuery()
                Next
                ' and a ready one with no end date, pending
                Dim ready As New OleDbCommand("INSERT INTO WorkOrders (StartDate, Status) VALUES (?, 7)", cn)
                ready.Parameters.AddWithValue("@StartDate", Today.AddDays(-3))
                ready.ExecuteNonQuery()
            End Using
            Try
                CType(MainDialogs.Part(menu, "mnuRefreshCharts"), DevExpress.XtraBars.BarItem).PerformClick()
                Dim chart = CType(MainDialogs.Part(menu, "grpOpenWOs"), Control).Controls.OfType(Of DevExpress.XtraCharts.ChartControl)().Single()
                ' Points are compared as "Argument:Value" strings in series order.
                Assert.AreEqual({"Defined:1", "Pending:2", "Late:1", "In Progress:1"}, chart.Series(0).Points.Select(Function(p) p.Argument & ":" & p.Value).ToArray())
            Finally
                menu.Dispose()
            End Try
        End Sub

        ''' <summary>On a Thai system (Buddhist calendar) the chart still counts only work orders starting within 30 days.</summary>
        <Test>
        Public Sub DashboardChartCutoffIsTheSameOnAnyRegionalSetting()
            StartInStandardDemo()
            Dim menu = ShowMenu()
            ' One work order starts three days ago and one 60 days ahead; only the first lies
            ' within 30 days.
            For Each days In {-3, 60}
                Exec(Conn.Replace("MCMain", "MCWork"), "INSERT INTO WorkOrders (StartDate, Status) VALUES (?, 0)", Today.AddDays(days))
            Next
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            Try
                ' th-TH uses the Buddhist calendar by default, so dates formatted with the current
                ' culture carry a different year number. The expected count shows the cutoff is
                ' unaffected.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("th-TH")
                CType(MainDialogs.Part(menu, "mnuRefreshCharts"), DevExpress.XtraBars.BarItem).PerformClick()
                Dim chart = CType(MainDialogs.Part(menu, "grpOpenWOs"), Control).Controls.OfType(Of DevExpress.XtraCharts.ChartControl)().Single()
                ' Point 0 is Defined, as in the previous test; a value of 1 means the 60-day work
                ' order was left out.
                Assert.AreEqual(1, chart.Series(0).Points(0).Value, "defined work orders")
            Finally
                ' Restores the culture so later tests run under the original one.
                Threading.Thread.CurrentThread.CurrentCulture = culture
                menu.Dispose()
            End Try
        End Sub

        Private Shared Function Scalar(ByVal conn As String, ByVal sql As String) As Object
            Using cn As New OleDbConnection(conn)
                cn.Open()
                ' Returns the first column of the first row, or Nothing when there is no row.
                Return New OleDbCommand(sql, cn).ExecuteScalar()
            End Using
        End Function

        ''' <summary>A scheduled work order due today, assigned to a mechanic with an e-mail address.</summary>
        Private Shared Sub AddScheduledWorkOrder(ByVal taskID As String, ByVal subject As String, ByVal startDate As Date)
            ' Each call adds another employee. Assign1 takes the highest EmployID, which the test
            ' treats as the one just inserted.
            Exec(Conn, "INSERT INTO Employees (Name, EMail) VALUES (?, ?)", "Pat Mechanic", "pat@plant.example")
            ' AutoEmailSent starts False; the timer test expects it True once the work order is
            ' mailed.
            Exec(Conn.Replace("MCMain", "MCWork"), "INSERT INTO WorkOrders (TaskID, WOType, Status, Subject, Assign1, StartDate, AutoEmailAllow, AutoEmailSent) VALUES (?, 9, 7, ?, ?, ?, True, False)",
                 taskID, subject, CInt(Scalar(Conn, "SELECT MAX(EmployID) FROM Employees")), startDate)
        End Sub

        ''' <summary>The skin picked in the Look and Feel menu is saved on closing and set again on the next start.</summary>
        <Test>
        Public Sub SkinIsKeptAcrossStarts()
            StartInStandardDemo()
            Try
                Dim menu = ShowMenu()
                Dim skins = CType(MainDialogs.Part(menu, "mnuSkins"), DevExpress.XtraBars.BarSubItem)
                skins.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().Single(Function(l) l.Item.Caption = "Blue").Item.PerformClick()
                ' Closing the menu is the step that saves the chosen skin.
                menu.Close()
                ' Resetting the default skin means only the saved setting can bring Blue back when
                ' the menu is shown again.
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = "DevExpress Style"
                menu = ShowMenu()
                menu.Dispose()
                Assert.AreEqual("Blue", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
            Finally
                ' Removes the saved skin and resets the default so later starts begin as before.
                DeleteSetting("Maintenance Coordinator", "LookandFeel")
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = "DevExpress Style"
            End Try
        End Sub

        <Test>
        Public Sub UserAccountsItemTurnsOnProtectionWithWindowsLogins()
            StartInStandardDemo()
            Dim menu = ShowMenu()
            Try
                Using d As New MainDialogs(Function(f)
                                               If f.Name <> "frmToggleProtection" Then Return False
                                               CType(MainDialogs.Part(f, "ckProtectionON"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                               ' The test expects item 1 of the protection type to
                                               ' store UseWinAuth as True.
                                               CType(MainDialogs.Part(f, "cboProtectionType"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                               CType(MainDialogs.Part(f, "btnAccept"), Button).PerformClick()
                                               Return True
                                           End Function)
                    CType(MainDialogs.Part(menu, "mnuUserAccounts"), DevExpress.XtraBars.BarItem).PerformClick()
                    ' Only the protection dialog appears.
                    Assert.AreEqual({"Password Protection"}, d.Captions.ToArray())
                End Using
            Finally
                menu.Dispose()
            End Try
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                Dim r = New OleDbCommand("SELECT PWOn, UseWinAuth FROM MainSettings", cn).ExecuteReader()
                Assert.IsTrue(r.Read())
                Assert.IsTrue(CBool(r("PWOn")))
                Assert.IsTrue(CBool(r("UseWinAuth")))
                Assert.IsFalse(r.Read())
            End Using
        End Sub

        <Test>
        Public Sub NewWorkOrderDatabaseIsCreatedWhereTheUserSaysAndNotOverAnOldOne()
            StartInStandardDemo()
            Dim file As String = Path.Combine(Environment.CurrentDirectory, "Plant2 Work.mdb")
            Dim menu = ShowMenu()
            Try
                ' Two runs on the same file: the first must create it, the second finds it already
                ' there.
                For Each attempt In {"created", "exists"}
                    Using d As New MainDialogs(Function(f)
                                                   If f.GetType().Name <> "DialogForm" Then Return False
                                                   ' PickFile answers the file dialog with the target
                                                   ' path, MCWork.mdb being passed as well.
                                                   PreviewTests.PickFile(f, file, "MCWork.mdb")
                                                   Return True
                                               End Function)
                        CType(MainDialogs.Part(menu, "mnuNewWOdb"), DevExpress.XtraBars.BarItem).PerformClick()
                        ' The second run shows an extra Save box between the two dialogs, which
                        ' the default closes with OK.
                        Assert.AreEqual(If(attempt = "created", "New Database|New Database", "New Database|Save|New Database"), String.Join("|", d.Captions), attempt)
                    End Using
                    Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file)
                        cn.Open()
                        ' A marker row is added after creation. The second run still counts one,
                        ' so the existing file was not replaced by an empty database.
                        If attempt = "created" Then Call New OleDbCommand("INSERT INTO WorkOrders (Subject) VALUES ('kept')", cn).ExecuteNonQuery()
                        Assert.AreEqual(1, CInt(New OleDbCommand("SELECT COUNT(*) FROM WorkOrders WHERE Subject = 'kept'", cn).ExecuteScalar()))
                    End Using
                Next
            Finally
                menu.Dispose()
            End Try
        End Sub

        <Test>
        Public Sub AboutItemShowsTheVersionAndTheDemoNotice()
            StartInStandardDemo()
            Dim menu = ShowMenu()
            Dim text As String = ""
            Try
                Using d As New MainDialogs(Function(f)
                                               If f.Name <> "frmAbout" Then Return False
                                               ' Both texts are read late-bound through Object and
                                               ' joined by a line feed before OK closes the box.
                                               text = MainDialogs.Part(f, "LabelVersion").Text & vbLf & MainDialogs.Part(f, "TextBoxDescription").Text
                                               CType(MainDialogs.Part(f, "OKButton"), Button).PerformClick()
                                               Return True
                                           End Function)
                    CType(MainDialogs.Part(menu, "mnuAboutMC"), DevExpress.XtraBars.BarItem).PerformClick()
                End Using
            Finally
                menu.Dispose()
            End Try
            StringAssert.Contains("Last Build", text)
            StringAssert.Contains("demostration version", text)
        End Sub

        ''' <summary>
        ''' "Print today's work orders" asks first, then sends each work order starting today (and no
        ''' other) to the printer (the cups-pdf queue).
        ''' </summary>
        <Test>
        Public Sub PrintTodaysWorkOrdersSendsEachToThePrinter()
            StartInStandardDemo()
            ' Two work orders start today and one tomorrow; only the first two should be printed.
            AddScheduledWorkOrder("2612-31", "Check belts", Today)
            AddScheduledWorkOrder("2612-32", "Check chains", Today)
            AddScheduledWorkOrder("2612-33", "Check tomorrow", Today.AddDays(1))
            Dim menu = ShowMenu()
            ' Created before printing; its Texts are read after the menu is gone.
            Dim printed As New PrintedPdfs
            Try
                Using d As New MainDialogs(Function(f)
                                               If f.Text <> "Print Work Orders" Then Return False
                                               ' Answers Yes to the confirmation; any other box is
                                               ' closed with OK.
                                               f.DialogResult = DialogResult.Yes
                                               Return True
                                           End Function)
                    CType(MainDialogs.Part(menu, "btnPrintWOs"), Control).Select()
                    CType(MainDialogs.Part(menu, "btnPrintWOs"), Button).PerformClick()
                    ' Lets the queued print work run before the captions are checked.
                    MainDialogs.Pump(200)
                    Assert.AreEqual({"Print Work Orders"}, d.Captions.ToArray())
                End Using
            Finally
                menu.Dispose()
            End Try
            Dim texts As String = String.Join(vbLf, printed.Texts())
            StringAssert.Contains("Check belts", texts)
            StringAssert.Contains("Check chains", texts)
            StringAssert.DoesNotContain("Check tomorrow", texts)
        End Sub

        <Test>
        Public Sub SupportRequestIsMailedThroughTheMailAccount()
            StartInStandardDemo()
            Using sink As New SmtpSink(60)
                ' Account row pointing at the sink, plain SMTP without SPA or encryption.
                Exec(Conn, "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType) VALUES (?, ?, ?, ?, False, 'None')", "Plant Office", "office@plant.example", "127.0.0.1", sink.Port)
                Dim menu = ShowMenu()
                Try
                    Using d As New MainDialogs(Function(f)
                                                   If f.Name <> "frmEmailSupport" Then Return False
                                                   MainDialogs.Part(f, "txtEmail").Text = "pat@plant.example"
                                                   MainDialogs.Part(f, "txtProblem").Text = "The pump report stops at page 2"
                                                   CType(MainDialogs.Part(f, "btnSend"), Button).PerformClick()
                                                   Return True
                                               End Function)
                        CType(MainDialogs.Part(menu, "mnuMailSupportRequest"), DevExpress.XtraBars.BarItem).PerformClick()
                        ' The support form is followed by the Message Sent box, which the default
                        ' closes.
                        Assert.AreEqual({"Email Support Request", "Message Sent"}, d.Captions.ToArray())
                    End Using
                Finally
                    menu.Dispose()
                End Try
                Assert.AreEqual(1, sink.Messages.Count)
                StringAssert.Contains("pat@plant.example", SmtpSink.Decoded(sink.Messages(0)))
                StringAssert.Contains("The pump report stops at page 2", SmtpSink.Decoded(sink.Messages(0)))
            End Using
        End Sub

        ''' <summary>
        ''' The menu's timer runs the automatic e-mail when Auto Email is allowed: the scheduled work
        ''' order is saved to a file, mailed to its mechanic (the mail account points at a local sink)
        ''' and marked sent; the file is removed.
        ''' </summary>
        <Test>
        Public Sub TimerMailsTheScheduledWorkOrderAndMarksItSent()
            StartInStandardDemo()
            ' the settings row Main Settings creates (no company logo yet), set to mail all work order types
            MainDialogs.Call_("modMCStartup", "CreateMainSettings")
            Exec(Conn, "UPDATE MainSettings SET AutoWOTypes = 2")
            AddScheduledWorkOrder("2612-21", "Lubricate press", Today)
            Using sink As New SmtpSink(60)
                Exec(Conn, "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType) VALUES (?, ?, ?, ?, False, 'None')", "Plant Office", "office@plant.example", "127.0.0.1", sink.Port)
                Dim menu = ShowMenu()
                ' Timer1_Tick is fetched by reflection so the test runs exactly two ticks rather
                ' than waiting on the menu's own timer.
                Dim tick = menu.GetType().GetMethod("Timer1_Tick", BindingFlags.Instance Or BindingFlags.NonPublic)
                Try
                    Using d As New MainDialogs(Nothing)
                        ' With Auto Email Allow at "0", the tick must send nothing.
                        SaveSetting("Maintenance Coordinator", "Auto Email", "Allow", "0")
                        tick.Invoke(menu, {Nothing, EventArgs.Empty})
                        Assert.AreEqual(0, sink.Messages.Count)
                        ' With Allow at "1", the same tick mails the scheduled work order, and no
                        ' box may appear.
                        SaveSetting("Maintenance Coordinator", "Auto Email", "Allow", "1")
                        tick.Invoke(menu, {Nothing, EventArgs.Empty})
                        Assert.AreEqual(0, d.Captions.Count, String.Join(",", d.Captions))
                    End Using
                Finally
                    ' Reset to "0" so a later menu's timer does not mail.
                    SaveSetting("Maintenance Coordinator", "Auto Email", "Allow", "0")
                    menu.Dispose()
                End Try
                Assert.AreEqual(1, sink.Messages.Count)
                CollectionAssert.AreEqual({"pat@plant.example"}, sink.Messages(0).Recipients)
                StringAssert.Contains("W.O. Scheduled: Lubricate press", sink.Messages(0).Data)
                StringAssert.Contains("filename=WorkOrder.pdf", sink.Messages(0).Data)
                ' The decoded text holds the work order's subject line ending in a line feed.
                StringAssert.Contains("Subject: Lubricate press" & vbLf, SmtpSink.Decoded(sink.Messages(0)))
            End Using
            Assert.IsTrue(CBool(Scalar(Conn.Replace("MCMain", "MCWork"), "SELECT AutoEmailSent FROM WorkOrders")))
            ' The WorkOrder.pdf written under MyDocsPath is expected to be gone after sending.
            Assert.IsFalse(File.Exists(Path.Combine(MainDialogs.Call_("modMCStartup", "MyDocsPath"), "WorkOrder.pdf")))
        End Sub
    End Class
End Namespace
