Imports System.IO
Imports System.Reflection
Imports System.Threading

Namespace Tests

    ''' <summary>
    ''' Answers the modal boxes a utility shows while a test drives it (caption -> answer) and keeps
    ''' their captions in order.
    ''' </summary>
    ''' A returned None leaves the box to the caller (e.g. a file dialog filled in by the test).
    Friend Class UtilsBoxes
        Implements IDisposable
        Private WithEvents Tick As New System.Windows.Forms.Timer With {.Interval = 50}
        Private ReadOnly Answer As Func(Of Form, DialogResult)
        Public ReadOnly Captions As New List(Of String)
        Private ReadOnly Seen As New HashSet(Of Form)

        Public Sub New(ByVal answer As Func(Of Form, DialogResult))
            Me.Answer = answer
            Tick.Start()
        End Sub

        Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If f.Modal AndAlso f.Visible AndAlso Seen.Add(f) Then
                    Captions.Add(f.Text)
                    Dim r As DialogResult = Answer(f)
                    If r <> DialogResult.None Then f.DialogResult = r
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Tick.Stop()
            Tick.Dispose()
        End Sub

        ''' <summary>Runs a private handler of a program's form or module by name.</summary>
        Public Shared Function Run(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
            Dim t As Type = If(TypeOf target Is Type, DirectCast(target, Type), target.GetType())
            Dim m As MethodInfo = t.GetMethod(name, BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
            Return m.Invoke(If(TypeOf target Is Type, Nothing, target), args)
        End Function

        Public Const None As String = "(none)"

        ''' <summary>Removes a registry value the test set, if it is there.</summary>
        Public Shared Sub Forget(ByVal app As String, ByVal section As String, ByVal key As String)
            If GetSetting(app, section, key, None) <> None Then DeleteSetting(app, section, key)
        End Sub

        ''' <summary>A control or component of a program's form (they are Friend to the program).</summary>
        Public Shared Function Part(ByVal frm As Form, ByVal name As String) As Object
            Return frm.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm)
        End Function

        ''' <summary>Chooses a path in a program's open-file dialog the way a user types it and presses Open.</summary>
        Public Shared Function Choose(ByVal dlg As FileDialog, ByVal path As String) As DialogResult
            Dim t As Type = GetType(FileDialog)
            DirectCast(t.GetField("fileNameComboBox", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg), ComboBox).Text = path
            DirectCast(t.GetField("openSaveButton", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg), Button).PerformClick()
            Return DialogResult.None
        End Function

        ''' <summary>A fresh working folder for the test (the data root is a flat name in it under Mono).</summary>
        Public Shared Function NewWorkFolder() As String
            Dim d As String = Path.Combine(Path.GetTempPath(), "utils-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(d)
            Environment.CurrentDirectory = d
            Return d
        End Function
    End Class

    ''' <summary>Helpers the fixtures share to reach and work a program's forms (one copy for all).</summary>
    Friend Module FormParts
        ''' <summary>A control, component or field of a program's form or control (they are Friend to the program).</summary>
        Public Function Part(ByVal frm As Object, ByVal name As String) As Object
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
            Dim p As PropertyInfo = frm.GetType().GetProperty(name, flags)
            If p IsNot Nothing Then Return p.GetValue(frm)
            Return frm.GetType().GetField(name, flags).GetValue(frm)
        End Function

        Public Function Source(ByVal frm As Form, ByVal name As String) As BindingSource
            Return DirectCast(Part(frm, name), BindingSource)
        End Function

        Public Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
        End Function

        ''' <summary>Types into a bound box as a user would: the value reaches the data source.</summary>
        Public Sub TypeInto(ByVal box As Control, ByVal text As String)
            box.Text = text
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        End Sub

        ''' <summary>Clicks a button (as a click on it, also on a tab page that is not in front) or a bar item.</summary>
        Public Sub Click(ByVal frm As Object, ByVal name As String)
            Dim p As Object = Part(frm, name)
            If TypeOf p Is Button Then
                GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(p, {EventArgs.Empty})
            Else
                DirectCast(p, DevExpress.XtraBars.BarItem).PerformClick()
            End If
        End Sub

        ''' <summary>Answers an InputBox with the text.</summary>
        Public Sub Answer(ByVal f As Form, ByVal text As String)
            AllControls(f).OfType(Of TextBox)().First().Text = text
            f.DialogResult = DialogResult.OK
        End Sub
    End Module

    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class PatchCheckerTests
        Private Const App As String = "Maintenance Coordinator ACC"
        Private Saved As New Dictionary(Of String, String)
        Private PatchZip As String

        <OneTimeSetUp>
        Public Sub PointAtLocalPatch()
            ' The patch file's address is a setting; here it is a file on this machine.
            Dim src As String = Path.Combine(UtilsBoxes.NewWorkFolder(), "patch")
            Directory.CreateDirectory(src)
            File.WriteAllText(Path.Combine(src, "Readme.txt"), "patch")
            PatchZip = Path.Combine(Environment.CurrentDirectory, "MC_ACCPatch.zip")
            Type.GetType("System.IO.Compression.ZipFile, System.IO.Compression.FileSystem, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089") _
                .GetMethod("CreateFromDirectory", {GetType(String), GetType(String)}).Invoke(Nothing, {src, PatchZip})
            For Each k As String In {"WebFile", "Date"}
                Saved(k) = GetSetting(App, "Update", k, UtilsBoxes.None)
            Next
            SaveSetting(App, "Update", "WebFile", New Uri(PatchZip).AbsoluteUri)
        End Sub

        <OneTimeTearDown>
        Public Sub RestoreSettings()
            For Each k As String In Saved.Keys
                If Saved(k) = UtilsBoxes.None Then
                    UtilsBoxes.Forget(App, "Update", k)
                Else
                    SaveSetting(App, "Update", k, Saved(k))
                End If
            Next
        End Sub

        <Test>
        Public Sub PatchCheckerOffersNewPatchOnceTaken()
            UtilsBoxes.Forget(App, "Update", "Date")
            Using frm As New PatchChecker.frmPatchChecker, boxes As New UtilsBoxes(Function(f) If(f.Text = "New Updates", DialogResult.Yes, DialogResult.OK))
                UtilsBoxes.Run(frm, "btnCheckUpdates_Click", frm, EventArgs.Empty)
                Assert.AreEqual("New Updates", boxes.Captions.FirstOrDefault())
                Assert.AreEqual(FormatDateTime(Now, DateFormat.ShortDate), GetSetting(App, "Update", "Date", ""))
                ' A patch no newer than the one taken is not offered again.
                boxes.Captions.Clear()
                UtilsBoxes.Run(frm, "btnCheckUpdates_Click", frm, EventArgs.Empty)
                Assert.AreEqual({"Patches"}, boxes.Captions.ToArray())
            End Using
        End Sub

    End Class

    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class BackupTests
        Private Const App As String = "Maintenance Coordinator ACC"
        Private SavedPath As String

        <SetUp>
        Public Sub KeepPath()
            SavedPath = GetSetting(App, "Backup", "Path", UtilsBoxes.None)
        End Sub

        <TearDown>
        Public Sub RestorePath()
            If SavedPath = UtilsBoxes.None Then UtilsBoxes.Forget(App, "Backup", "Path") Else SaveSetting(App, "Backup", "Path", SavedPath)
        End Sub

        <Test>
        Public Sub BackupKeepsChosenFolderAndCopiesDatabasesIntoIt()
            Dim work As String = UtilsBoxes.NewWorkFolder()
            Dim dest As String = Path.Combine(work, "Backups")
            Dim dbs() As String = {"MCMain", "MCWork", "ZalroZa", "Personal", "IxreRix", "BellaVel"}
            For Each db As String In dbs
                File.WriteAllText("C:\Maintenance Coordinator ACC\" & db & ".mdb", db)
            Next
            Using frm As New MCBackup.frmBackup, boxes As New UtilsBoxes(Function(f) DialogResult.OK)
                DirectCast(UtilsBoxes.Part(frm, "FolderBrowser"), FolderBrowserDialog).SelectedPath = dest
                UtilsBoxes.Run(frm, "btnBrowsePath_Click", frm, EventArgs.Empty)
            End Using
            Assert.AreEqual(dest, GetSetting(App, "Backup", "Path", ""))
            ' A new start reads the folder back and backs up into it (creating it on request).
            Using frm As New MCBackup.frmBackup, boxes As New UtilsBoxes(Function(f) DialogResult.Yes)
                UtilsBoxes.Run(frm, "frmBackup_Load", frm, EventArgs.Empty)
                UtilsBoxes.Run(frm, "btnBackupNow_Click", frm, EventArgs.Empty)
                Assert.Contains("Backup Status", boxes.Captions)
            End Using
            For Each db As String In dbs
                Assert.AreEqual(db, File.ReadAllText(Path.Combine(dest, Path.GetFileName("C:\Maintenance Coordinator ACC\" & db & ".mdb"))))
            Next
        End Sub
    End Class

    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class ConnectionsTests

        Private Shared Function Exec(ByVal conn As String, ByVal sql As String, ParamArray values() As Object) As Object
            Using cn As New System.Data.OleDb.OleDbConnection(conn), cmd As New System.Data.OleDb.OleDbCommand(sql, cn)
                cn.Open()
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("?", v)
                Next
                If sql.StartsWith("SELECT") Then Return cmd.ExecuteScalar()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Private Shared Function NewDatabase(ByVal file As String) As String
            IO.File.WriteAllBytes(file, New Byte() {})
            Dim conn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file
            ' A table from before the key was on UniqueID alone, so UniqueID can repeat.
            Exec(conn, "CREATE TABLE WorkOrders (UniqueID LONG, WONumber TEXT(20), CONSTRAINT PrimaryKey PRIMARY KEY (UniqueID, WONumber))")
            For Each r As Object() In {New Object() {1, "A"}, New Object() {2, "B"}, New Object() {2, "C"}, New Object() {3, "D"}}
                Exec(conn, "INSERT INTO WorkOrders (UniqueID, WONumber) VALUES (?, ?)", r)
            Next
            Return conn
        End Function

        <Test>
        Public Sub ConnectionsEditKeepsTheNewWorkOrdersDatabase()
            UtilsBoxes.NewWorkFolder()
            Dim work As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Maintenance Coordinator ACC\Work2.mdb"
            Using frm As New MCConnections.frmSetConnections, boxes As New UtilsBoxes(
                    Function(f)
                        If Not TypeOf f Is selveZa.frmConnections Then Return DialogResult.OK
                        DirectCast(UtilsBoxes.Part(f, "txtWorkDB"), Control).Text = work
                        ' Clicked after this tick, so the box the click shows is answered too.
                        f.BeginInvoke(New MethodInvoker(AddressOf DirectCast(UtilsBoxes.Part(f, "btnAccept"), Button).PerformClick))
                        Return DialogResult.None
                    End Function)
                UtilsBoxes.Run(frm, "btnEditConnections_Click", frm, EventArgs.Empty)
                Assert.Contains("Changes Made", boxes.Captions)
            End Using
            Dim settings As New selveZa.clsModules
            settings.GetConnections("")
            Assert.AreEqual(work, settings.getWOdb)
        End Sub

        ''' <summary>Fix Index on a table without a key (UniqueIDs 1,2,2,3,3,3): each repeated row is copied under a new UniqueID, none is lost.</summary>
        <Test>
        Public Sub ConnectionsFixIndexCopiesTheRowsOfAKeylessTable()
            UtilsBoxes.NewWorkFolder()
            IO.File.WriteAllBytes("C:\Maintenance Coordinator ACC\MCWork.mdb", New Byte() {})
            Dim conn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Maintenance Coordinator ACC\MCWork.mdb"
            Exec(conn, "CREATE TABLE WorkOrders (UniqueID LONG, WONumber TEXT(20))")
            For Each r As Object() In {New Object() {1, "A"}, New Object() {2, "B"}, New Object() {2, "C"}, New Object() {3, "D"}, New Object() {3, "E"}, New Object() {3, "F"}}
                Exec(conn, "INSERT INTO WorkOrders (UniqueID, WONumber) VALUES (?, ?)", r)
            Next
            Using frm As New MCConnections.frmSetConnections, boxes As New UtilsBoxes(Function(f) If(f.Text = "Duplicates Found", DialogResult.No, DialogResult.Yes))
                UtilsBoxes.Run(frm, "mnuFixWorkOrdersIndexProblems_Click", frm, EventArgs.Empty)
                Assert.Contains("Duplicates Found", boxes.Captions)
            End Using
            ' and leaves no connection open on the database (the process's open files name none)
            Dim fds As New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            StringAssert.DoesNotContain(Path.GetFullPath("C:\Maintenance Coordinator ACC\MCWork.mdb"), Process.Start(fds).StandardOutput.ReadToEnd())
            Assert.AreEqual("ABCDEF", Exec(conn, "SELECT GROUP_CONCAT(WONumber, '') FROM (SELECT WONumber FROM WorkOrders ORDER BY WONumber)"))
            Assert.AreEqual(6L, CLng(Exec(conn, "SELECT COUNT(DISTINCT UniqueID) FROM WorkOrders")))
        End Sub

        <Test>
        Public Sub ConnectionsFixIndexKeepsEveryDuplicatedRow()
            UtilsBoxes.NewWorkFolder()
            Directory.CreateDirectory("C:\Maintenance Coordinator ACC")
            Dim conn As String = NewDatabase("C:\Maintenance Coordinator ACC\MCWork.mdb")
            Using frm As New MCConnections.frmSetConnections, boxes As New UtilsBoxes(
                    Function(f) If(f.Text = "Create New Record" OrElse f.Text = "Duplicates Found", DialogResult.No, DialogResult.Yes))
                UtilsBoxes.Run(frm, "mnuFixWorkOrdersIndexProblems_Click", frm, EventArgs.Empty)
                Assert.Contains("Duplicates Found", boxes.Captions)
            End Using
            ' Both rows of the repeated UniqueID are kept as new rows.
            Assert.AreEqual(0L, CLng(Exec(conn, "SELECT COUNT(*) FROM WorkOrders WHERE UniqueID = 2")))
            Assert.AreEqual("ABCD", Exec(conn, "SELECT GROUP_CONCAT(WONumber, '') FROM (SELECT WONumber FROM WorkOrders ORDER BY WONumber)"))
        End Sub

        <Test>
        Public Sub ConnectionsCompactAndRepairKeepsTheData()
            Dim file As String = Path.Combine(UtilsBoxes.NewWorkFolder(), "Site.mdb")
            Dim conn As String = NewDatabase(file)
            IO.File.SetLastWriteTime(file, #1/1/2000#)
            Using frm As New MCConnections.frmSetConnections
                Using boxes As New UtilsBoxes(Function(f) If(f.Text = "Compact and Repair", DialogResult.Yes, UtilsBoxes.Choose(UtilsBoxes.Part(frm, "OpenFileDialog1"), file)))
                    UtilsBoxes.Run(frm, "btnRepair_Click", frm, EventArgs.Empty)
                    Assert.AreEqual("Compact and Repair", boxes.Captions.Last())
                End Using
            End Using
            ' The compacted copy replaced the original and was removed.
            Assert.Greater(IO.File.GetLastWriteTime(file), #1/1/2000#)
            Assert.IsFalse(IO.File.Exists(Path.Combine(Path.GetDirectoryName(file), "RepairDB.mdb")))
            Assert.AreEqual(4L, CLng(Exec(conn, "SELECT COUNT(*) FROM WorkOrders")))
        End Sub
    End Class

End Namespace
