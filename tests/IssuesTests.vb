Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports IxreRix

Namespace Tests

    ''' <summary>
    ''' The issues program (016) as IxreRix.exe opens it for Maintenance Issues ("62554|"): its main
    ''' screen on fresh databases (with the start-up updates) in a temp working folder.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class IssuesScreen

        Private WorkDir As String
        Private OldDir As String
        Private Conn As New Dictionary(Of String, String)
        Private Shared ReadOnly Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static

        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "issues-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            For Each name As String In {"MCMain", "MCWork", "ZalroZa", "IxreRix"}
                Dim db As String = Path.Combine(WorkDir, name & ".mdb")
                Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(db, name), name)
                Conn(name) = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
            Next
            Dim u As New evlaTia.clsUpdate
            u.ApplyUpdate(Conn("MCMain"), Conn("MCWork"), Conn("ZalroZa"), False, Conn("IxreRix"))
            ' As IxreRix.exe after GetMCSet: the settings' databases.
            zalsaRex.modLookups.connMain = Conn("MCMain")
            zalsaRex.modLookups.connWork = Conn("MCWork")
            zalsaRex.modLookups.connIssues = Conn("IxreRix")
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            zalsaRex.modLookups.connMain = ""
            zalsaRex.modLookups.connWork = ""
            zalsaRex.modLookups.connIssues = ""
            Environment.CurrentDirectory = OldDir
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using da As New OleDbDataAdapter(sql, Conn("IxreRix"))
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Private Sub Exec(ByVal sql As String, ParamArray values() As Object)
            ExecOn("IxreRix", sql, values)
        End Sub

        Private Sub ExecOn(ByVal db As String, ByVal sql As String, ParamArray values() As Object)
            Using cn As New OleDbConnection(Conn(db))
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue("@p", v)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Shared Function Part(ByVal o As Object, ByVal name As String) As Object
            Dim p As PropertyInfo = o.GetType().GetProperty(name, Flags)
            If p IsNot Nothing Then Return p.GetValue(o)
            Return o.GetType().GetField(name, Flags).GetValue(o)
        End Function

        Private Shared Sub CallOn(ByVal o As Object, ByVal name As String, ParamArray args() As Object)
            o.GetType().GetMethod(name, Flags).Invoke(o, args)
        End Sub

        ''' <summary>
        ''' Opens the main screen modally; once shown, the action runs on it, any other window it
        ''' opens is noted and closed, and then the screen closes. Returns what went wrong.
        ''' </summary>
        Private Shared Function Run(ByVal act As Action(Of Form), Optional ByVal answers As Dictionary(Of String, Action(Of Form)) = Nothing) As String
            Dim trouble As String = ""
            Dim done As Boolean = False
            Dim answered As New List(Of Form)
            Using f As New frmMainIssues
                Dim t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       For Each o As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If o IsNot f AndAlso o.Visible AndAlso o.Modal AndAlso Not answered.Contains(o) Then
                                               Dim key As String = If(answers Is Nothing, Nothing, {o.Text, o.GetType().Name}.FirstOrDefault(Function(k) answers.ContainsKey(k)))
                                               If key IsNot Nothing Then
                                                   Dim answer As Action(Of Form) = answers(key)
                                                   answers.Remove(key)
                                                   Dim box As Form = o
                                                   answered.Add(box)
                                                   box.BeginInvoke(New MethodInvoker(Sub()
                                                                                         Try
                                                                                             answer(box)
                                                                                         Catch ex As Exception
                                                                                             trouble &= ex.ToString()
                                                                                             box.DialogResult = DialogResult.Cancel
                                                                                         End Try
                                                                                     End Sub))
                                                   Continue For
                                               End If
                                               Dim said As FieldInfo = o.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                               trouble &= o.GetType().Name & ": " & o.Text & " " & If(said Is Nothing, "", CStr(said.GetValue(o)) & " ")
                                               o.DialogResult = DialogResult.Cancel
                                           End If
                                       Next
                                       If Not f.Visible Then Return
                                       If Not done Then
                                           done = True
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   act(f)
                                                                               Catch ex As Exception
                                                                                   trouble &= ex.ToString()
                                                                               End Try
                                                                               f.DialogResult = DialogResult.Cancel
                                                                           End Sub))
                                       End If
                                   End Sub
                t.Start()
                f.ShowDialog()
                t.Stop()
            End Using
            Return trouble
        End Function

        <Test>
        Public Sub IssuesStartAndBrowse()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status) VALUES (0, 'R-1', 'Leaking valve', 'Needs Attention')")
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status) VALUES (1, 'G-1', 'Broken door', 'Needs Attention')")
            Dim shown As Integer = -1
            Dim issue As String = ""
            Dim trouble As String = Run(Sub(f)
                                            Dim bs As BindingSource = Part(f, "bsIssues")
                                            shown = bs.Count
                                            issue = CStr(DirectCast(bs.Current, DataRowView)("Issue"))
                                        End Sub)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(1, shown, "only the maintenance issues are listed")
            Assert.AreEqual("Leaking valve", issue)
        End Sub

        <Test>
        Public Sub IssuesAddEditAndSave()
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "dataActions", "AddNew")
                                            Dim bs As BindingSource = Part(f, "bsIssues")
                                            Assert.AreEqual("Needs Attention", DirectCast(Part(f, "cboStatus"), Control).Text)
                                            DirectCast(bs.Current, DataRowView)("Issue") = "Pump noise"
                                            CallOn(f, "dataActions", "EndEdit")
                                        End Sub, New Dictionary(Of String, Action(Of Form)) From {{"New Issue", Sub(o) o.DialogResult = DialogResult.No}})
            Assert.AreEqual("", trouble)
            Dim dt As DataTable = Query("SELECT * FROM Issues")
            Assert.AreEqual(1, dt.Rows.Count)
            Assert.AreEqual("Pump noise", dt.Rows(0)("Issue"))
            Assert.AreEqual("Needs Attention", dt.Rows(0)("Status"))
            Assert.AreEqual(Format(Now, "yyMM") & "-1", dt.Rows(0)("Reference"), "the first issue's reference")
        End Sub

        <Test>
        Public Sub IssuesWizardSavesAndCancelLeavesNone()
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"New Issue", Sub(o) o.DialogResult = DialogResult.Yes},
                {"frmIssueWizard", Sub(w)
                                       DirectCast(DirectCast(Part(w, "bsIssues"), BindingSource).Current, DataRowView)("Issue") = "Conveyor jam"
                                       DirectCast(Part(w, "btnAccept"), Button).PerformClick()
                                   End Sub}}
            Dim shown As String = ""
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "dataActions", "AddNew")
                                            shown = DirectCast(DirectCast(Part(f, "bsIssues"), BindingSource).Current, DataRowView)("Issue").ToString
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(1, Query("SELECT * FROM Issues WHERE Issue = 'Conveyor jam'").Rows.Count)
            Assert.AreEqual("Conveyor jam", shown)
            answers = New Dictionary(Of String, Action(Of Form)) From {
                {"New Issue", Sub(o) o.DialogResult = DialogResult.Yes},
                {"frmIssueWizard", Sub(w) DirectCast(Part(w, "btnCancel"), Button).PerformClick()}}
            trouble = Run(Sub(f) CallOn(f, "dataActions", "AddNew"), answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(1, Query("SELECT * FROM Issues").Rows.Count, "a cancelled wizard keeps no issue")
        End Sub

        <Test>
        Public Sub IssuesFilterByLine()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line) VALUES (0, 'R-1', 'Leaking valve', 'Line A')")
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line) VALUES (0, 'R-2', 'Belt slip', 'Line B')")
            Dim shown As New List(Of String)
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueWizSort", Sub(w)
                                        DirectCast(Part(w, "txtLine"), DevExpress.XtraEditors.TextEdit).Text = "Line B"
                                        DirectCast(Part(w, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                        DirectCast(Part(w, "btnAccept"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                    End Sub}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "FilterWizard")
                                            For Each r As DataRowView In DirectCast(Part(f, "bsIssues"), BindingSource)
                                                shown.Add(CStr(r("Issue")))
                                            Next
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual("Belt slip", String.Join(",", shown))
        End Sub

        <Test>
        Public Sub IssuesPrintOneIssueToFile()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssetName, IssueDetails) VALUES (0, 'R-7', 'Leaking valve', 'Boiler 2', 'Drips under the flange')")
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Dim file As String = Path.Combine(WorkDir, "issue.pdf")
            Dim rpts As Type = GetType(frmMainIssues).Assembly.GetType("IxreRix.modIssueRpts")
            rpts.GetMethod("PrintIssue").Invoke(Nothing, New Object() {id, False, False, file})
            Assert.IsTrue(IO.File.Exists(file))
            Dim text As String = IO.File.ReadAllText(file)
            StringAssert.Contains("R-7", text)
            StringAssert.Contains("Drips under the flange", text)
        End Sub

        <Test>
        Public Sub IssuesWorkAssignmentSheetToFile()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssignedTo, Crew) VALUES (0, 'R-8', 'Belt slip', 'Sam Hill', 'Night')")
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Dim file As String = Path.Combine(WorkDir, "assignment.pdf")
            Dim rpts As Type = GetType(frmMainIssues).Assembly.GetType("IxreRix.modIssueRpts")
            rpts.GetMethod("PrintWorkAssigment").Invoke(Nothing, New Object() {id, file})
            Assert.IsTrue(IO.File.Exists(file))
            StringAssert.Contains("Sam Hill", IO.File.ReadAllText(file))
        End Sub

        <Test>
        Public Sub IssuesProductionCountsAndSettings()
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmProdCounts", Sub(w)
                                      Dim dt As DataTable = DirectCast(Part(w, "gridCounts"), DataGridView).DataSource
                                      dt.Rows.Add(New Date(2026, 3, 2), "Line A", 1250)
                                      DirectCast(Part(w, "btnSave"), Button).PerformClick()
                                  End Sub},
                {"frmIssueSettings", Sub(w)
                                         DirectCast(Part(w, "txtNextNo"), TextBox).Text = "50"
                                         DirectCast(Part(w, "btnSave"), Button).PerformClick()
                                     End Sub}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "rbProductionCounts_ItemClick", Nothing, Nothing)
                                            CallOn(f, "rbModuleSettings_ItemClick", Nothing, Nothing)
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "both dialogs shown")
            Assert.AreEqual(1250.0, CDbl(Query("SELECT CountValue FROM Counts WHERE Line = 'Line A'").Rows(0)(0)))
            Assert.AreEqual(50, CInt(Query("SELECT NextNo FROM IssueSettings").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub IssuesPartsUsedAndSavedToAssetHistory()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssetID, AssetName, SavedHistory) VALUES (0, 'R-9', 'Worn bearing', 7, 'Pump 7', False)")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueParts", Sub(w)
                                      Dim dt As DataTable = DirectCast(Part(w, "gridParts"), DataGridView).DataSource
                                      Dim r As DataRow = dt.NewRow()
                                      r("QtyUsed") = 2
                                      r("Description") = "Bearing 6204"
                                      dt.Rows.Add(r)
                                      DirectCast(Part(w, "btnSave"), Button).PerformClick()
                                  End Sub},
                {"Save to Asset History", Sub(o) o.DialogResult = DialogResult.Yes},
                {"Save History", Sub(o) o.DialogResult = DialogResult.OK}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "btnIssueParts_Click", Nothing, Nothing)
                                            CallOn(f, "btnSaveHistory_Click", Nothing, Nothing)
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "every dialog shown")
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Assert.AreEqual(id, CInt(Query("SELECT IssueID FROM IssueParts WHERE Description = 'Bearing 6204'").Rows(0)(0)))
            Dim log As New DataTable
            Using da As New OleDbDataAdapter("SELECT * FROM EquipLog", Conn("MCMain"))
                da.Fill(log)
            End Using
            Assert.AreEqual(1, log.Rows.Count)
            Assert.AreEqual("Issue", log.Rows(0)("LogType"))
            StringAssert.Contains("Bearing 6204", CStr(log.Rows(0)("Details")))
        End Sub

        <Test>
        Public Sub IssuesLineListKeepsNewLine()
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueAssign", Sub(w)
                                       Dim dt As DataTable = DirectCast(Part(w, "gridItems"), DataGridView).DataSource
                                       Dim r As DataRow = dt.NewRow()
                                       r("QItem") = "Line C"
                                       dt.Rows.Add(r)
                                       DirectCast(Part(w, "gridItems"), DataGridView).CurrentCell = DirectCast(Part(w, "gridItems"), DataGridView).Rows(0).Cells("QItem")
                                       DirectCast(Part(w, "btnAccept"), Button).PerformClick()
                                   End Sub}}
            Dim trouble As String = Run(Sub(f) CallOn(f, "rbEditLines_ItemClick", Nothing, Nothing), answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the line list shown")
            Assert.AreEqual(1404, CInt(Query("SELECT ItemType FROM IssueAssign WHERE QItem = 'Line C'").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub IssuesStatusReport()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, IssueDate, IsCompleted) VALUES (0, 'R-11', 'Cracked guard', ?, False)", Date.Today.AddDays(-1))
            Dim file As String = Path.Combine(WorkDir, "status.txt")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmRptIssueStatus", Sub(w)
                                          DirectCast(Part(w, "dateStart"), Object).EditValue = Date.Today.AddDays(-7)
                                          DirectCast(Part(w, "dateEnd"), Object).EditValue = Date.Today.AddDays(1)
                                          DirectCast(Part(w, "btnOK"), Object).PerformClick()
                                      End Sub},
                {"frmPrintPreview", Sub(w)
                                        DirectCast(Part(w, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export(file)
                                        w.DialogResult = DialogResult.Cancel
                                    End Sub}}
            Dim trouble As String = Run(Sub(f) CallOn(f, "rbRptStatus_ItemClick", Nothing, Nothing), answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the report shown")
            Dim text As String = IO.File.ReadAllText(file)
            StringAssert.Contains("Maintenance Issues Status Report", text)
            StringAssert.Contains("R-11", text)
        End Sub

        <Test>
        Public Sub IssuesMailIssueToLocalSink()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue) VALUES (0, 'R-12', 'Oil leak')")
            Using sink As New SmtpSink(60)
                ExecOn("MCMain", "INSERT INTO MainSettings (Company, UseOutlook) VALUES (?, ?)", "Test Co", False)
                ExecOn("MCMain", "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType, SPAUser, SPAPass) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                       "Plant Office", "office@plant.example", "127.0.0.1", sink.Port, False, "None", "", "")
                Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                    {"frmMailWriter", Sub(w)
                                          DirectCast(Part(w, "txtMailTo"), Control).Text = "crew@plant.example"
                                          CallOn(w, "btnSend_Click", Nothing, EventArgs.Empty)
                                      End Sub},
                    {"Send Message", Sub(o) o.DialogResult = DialogResult.OK}}
                Dim trouble As String = Run(Sub(f) CallOn(f, "rbMailIssue_ItemClick", Nothing, Nothing), answers)
                Assert.AreEqual("", trouble)
                Assert.AreEqual(1, sink.Messages.Count)
                StringAssert.Contains("Subject: Issue: R-12.", sink.Messages(0).Data)
                StringAssert.Contains("Oil leak", SmtpSink.Decoded(sink.Messages(0)))
            End Using
        End Sub

    End Class

End Namespace
