Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Safety module (019 BellaVel): its main window and screens on fresh BellaVel, MCMain and
    ''' MCWork databases in a temp working folder, worked through their own ribbon items and
    ''' buttons. Dialogs are answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class SafetyModule

        Private WorkDir As String
        Private OldDir As String
        Private Conn As String

        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "safety-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(Path.Combine(WorkDir, "BellaVel.mdb"), "BellaVel"))
            Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(Path.Combine(WorkDir, "MCMain.mdb"), "MCMain"))
            Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(Path.Combine(WorkDir, "MCWork.mdb"), "MCWork"))
            Conn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(WorkDir, "BellaVel.mdb")
            BellaVel.modGeneralFunctions.connSafety = Conn
            BellaVel.modGeneralFunctions.connMain = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(WorkDir, "MCMain.mdb")
            BellaVel.modGeneralFunctions.connWork = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(WorkDir, "MCWork.mdb")
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, Location, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES (?, ?, ?, ?, 0, 0, 0, 0, 0, 0)",
                 "INC-1", "Ann Smith", New Date(2026, 3, 2), "Yard")
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            Environment.CurrentDirectory = OldDir
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        Private Shared Sub Click(ByVal frm As Object, ByVal name As String)
            Dim p As Object = Part(frm, name)
            If TypeOf p Is Button Then
                GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(p, {EventArgs.Empty})
            Else
                DirectCast(p, DevExpress.XtraBars.BarItem).PerformClick()
            End If
        End Sub

        Private Shared Function Source(ByVal frm As Object, ByVal name As String) As BindingSource
            Return DirectCast(Part(frm, name), BindingSource)
        End Function

        ''' <summary>Brings the tab page that holds a field to the front, as a user does before typing.</summary>
        Private Shared Sub ShowPageOf(ByVal box As Control)
            Dim c As Control = box
            While c IsNot Nothing AndAlso Not TypeOf c Is DevExpress.XtraTab.XtraTabPage
                c = c.Parent
            End While
            If c Is Nothing Then Return
            DirectCast(c.Parent, DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(c, DevExpress.XtraTab.XtraTabPage)
            Application.DoEvents()
        End Sub

        ''' <summary>Types into a bound field and leaves it, which writes the text to its row.</summary>
        Private Shared Sub TypeInto(ByVal box As Control, ByVal text As String)
            ShowPageOf(box)
            box.Text = text
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        End Sub

        ''' <summary>
        ''' Answers windows in turn: each step waits for a visible modal window whose type name is
        ''' its key and acts on it. Any other modal window is noted and closed; a step missing for
        ''' nine seconds is noted and the run ends.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            Private WithEvents Tick As New Timer With {.Interval = 150}
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            Private NextStep As Integer
            Private Busy As Boolean
            Private Waited As Integer
            Public ReadOnly Troubles As New List(Of String)

            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                Waited += 1
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim name As String = f.GetType().Name
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                Troubles.Add(ex.ToString())
                                                                f.DialogResult = DialogResult.Cancel
                                                            Finally
                                                                Busy = False
                                                            End Try
                                                        End Sub))
                        Return
                    ElseIf Steps.Skip(NextStep).Any(Function(st) st.Key = name) Then
                        ' A window a later step answers, waiting behind the one now due.
                        Continue For
                    Else
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        ''' <summary>The main window as the program starts it, showing the incident register.</summary>
        Private Shared Function OpenMain() As BellaVel.frmBellaVel
            ' The default instance, which the program starts and its screens call back.
            Dim forms = GetType(BellaVel.frmBellaVel).Assembly.GetType("BellaVel.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
            Dim frm = DirectCast(Part(forms, "frmBellaVel"), BellaVel.frmBellaVel)
            frm.Show()
            Application.DoEvents()
            Return frm
        End Function

        Private Shared Function Register(ByVal frm As BellaVel.frmBellaVel) As BellaVel.ucIncidents
            Return DirectCast(Part(frm, "ucIncidents"), BellaVel.ucIncidents)
        End Function

        ''' <summary>Opens a group of the navigation bar and returns the screen it shows.</summary>
        Private Shared Function ShowGroup(Of T As Control)(ByVal frm As BellaVel.frmBellaVel, ByVal group As String) As T
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = group)
            Application.DoEvents()
            Return DirectCast(Part(frm, "GroupControl1"), Control).Controls.OfType(Of T)().Single()
        End Function

        ''' <summary>The type name of the window InputBox shows under Mono.</summary>
        Private Const InputBox As String = "Form"

        ''' <summary>Clicks a button later, so that a window it opens can be answered by the next step.</summary>
        Private Shared Sub ClickLater(ByVal f As Form, ByVal name As String)
            f.BeginInvoke(New MethodInvoker(Sub() Click(f, name)))
        End Sub

        ''' <summary>Types into the grid cell being edited and leaves it.</summary>
        Private Shared Sub TypeInCell(ByVal grid As DataGridView, ByVal text As String)
            grid.EditingControl.Text = text
            grid.NotifyCurrentCellDirty(True)
            grid.EndEdit()
        End Sub

        ''' <summary>Reads the print preview's document as text and closes the preview.</summary>
        Private Shared Function PreviewText(ByVal f As Form) As String
            Dim doc = DirectCast(Part(f, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument)
            Dim file = Path.Combine(Environment.CurrentDirectory, "preview.txt")
            doc.Export(file)
            f.Close()
            Return IO.File.ReadAllText(file)
        End Function

        <Test>
        Public Sub SafetyStartShowsIncidentRegister()
            Dim frm = OpenMain()
            Dim reg = Register(frm)
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Assert.AreEqual("Incident Reports", group.Text)
            Assert.IsTrue(group.Controls.Contains(reg))
            Assert.AreEqual(1, Source(reg, "bsIncidents").Count)
            Assert.AreEqual("INC-1", DirectCast(Source(reg, "bsIncidents").Current, DataRowView)("Reference"))
        End Sub

        <Test>
        Public Sub SafetyIncidentEditIsSaved()
            Dim reg = Register(OpenMain())
            TypeInto(DirectCast(Part(reg, "txtLocation"), Control), "Loading bay")
            ' A long text goes through the text editor.
            Using drv As New Driver
                drv.On("frmRichEditor", Sub(f)
                                            DirectCast(Part(f, "RichEdit"), Control).Text = "Slipped on oil"
                                            f.DialogResult = DialogResult.OK
                                        End Sub)
                ShowPageOf(DirectCast(Part(reg, "btnEditDetails"), Control))
                Click(reg, "btnEditDetails")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Click(reg, "rbSaveChanges")
            Dim row = Query("SELECT Location, Description FROM Incidents").Rows(0)
            Assert.AreEqual("Loading bay", row("Location"))
            Assert.AreEqual("Slipped on oil", row("Description"))
        End Sub
        <Test>
        Public Sub SafetyIncidentAddedThroughWizard()
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmIncidentWiz", Sub(f)
                                             ' Through every page of the wizard, as a user steps through it.
                                             For page As Integer = 1 To DirectCast(Part(f, "TabControl"), DevExpress.XtraTab.XtraTabControl).TabPages.Count
                                                 Click(f, "btnNext")
                                                 Application.DoEvents()
                                             Next
                                             TypeInto(DirectCast(Part(f, "txtEmployeeName"), Control), "Bob Jones")
                                             Click(f, "btnAccept")
                                         End Sub)
                Click(reg, "rbAddNew")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim rows = Query("SELECT Reference, EmployName, IncDate FROM Incidents ORDER BY IncidentID")
            Assert.AreEqual(2, rows.Rows.Count)
            Assert.AreEqual("Bob Jones", rows.Rows(1)("EmployName"))
            Assert.IsNotEmpty(rows.Rows(1)("Reference").ToString())
            Assert.AreEqual(Today, CDate(rows.Rows(1)("IncDate")).Date, "the wizard dates a new incident today")
            Assert.AreEqual(rows.Rows(1)("Reference"), DirectCast(Source(reg, "bsIncidents").Current, DataRowView)("Reference"), "the new incident is current")
        End Sub

        <Test>
        Public Sub SafetyIncidentDeleteTakesItsReports()
            Exec("INSERT INTO Witness (IncidentID, WitnessName) VALUES (1, 'Cy')")
            Exec("INSERT INTO Associate (IncidentID, Cause) VALUES (1, 'Wet floor')")
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(reg, "rbDBDelete")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM Incidents").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM Witness").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM Associate").Rows.Count)
        End Sub
        <Test>
        Public Sub SafetyIncidentPreviewShowsTheReport()
            Dim reg = Register(OpenMain())
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmPrintPreview", Sub(f)
                                              Dim doc = DirectCast(Part(f, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument)
                                              Dim file = Path.Combine(Environment.CurrentDirectory, "incident.txt")
                                              doc.Export(file)
                                              text = IO.File.ReadAllText(file)
                                              f.Close()
                                          End Sub)
                Click(reg, "rbPrintPreview")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Ann Smith", text)
            StringAssert.Contains("Yard", text)
        End Sub

        <Test>
        Public Sub SafetyIncidentFilterWizardLimitsTheRegister()
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES ('INC-2', 'Di', #2026-03-05#, 1, 0, 0, 0, 0, 0)")
            Dim reg = Register(OpenMain())
            reg.RefreshData()
            Using drv As New Driver
                drv.On("frmIncReport", Sub(f)
                                           DirectCast(Part(f, "cboIncidentTypes"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 2
                                           DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                           Click(f, "btnAccept")
                                       End Sub)
                Click(reg, "rbFilterWizard")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim bs = Source(reg, "bsIncidents")
            Assert.AreEqual(1, bs.Count)
            Assert.AreEqual("INC-2", DirectCast(bs(0), DataRowView)("Reference"))
        End Sub
        <Test>
        Public Sub SafetyAssociateReportIsAddedToTheIncident()
            Dim frm = OpenMain()
            Click(Register(frm), "rbEmployeeReport")
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Dim rep = group.Controls.OfType(Of BellaVel.ucAssociate)().Single()
            Assert.AreEqual("Associate Report", group.Text)
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(rep, "rbAddRecord")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            TypeInto(DirectCast(Part(rep, "txtCause"), Control), "Wet floor")
            Click(rep, "rbDBSaveChanges")
            Dim rows = Query("SELECT IncidentID, Cause FROM Associate")
            Assert.AreEqual(1, rows.Rows.Count)
            Assert.AreEqual(1, CInt(rows.Rows(0)("IncidentID")))
            Assert.AreEqual("Wet floor", rows.Rows(0)("Cause"))
        End Sub
        <Test>
        Public Sub SafetyClaimIsOpenedFromTheIncident()
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmClaimEdit", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(reg, "rbWorkersComp")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim rows = Query("SELECT IncidentID, Name, IncReference FROM Compensation")
            Assert.AreEqual(1, rows.Rows.Count)
            Assert.AreEqual("Ann Smith", rows.Rows(0)("Name"))
            Assert.AreEqual("INC-1", rows.Rows(0)("IncReference"))
        End Sub

        <Test>
        Public Sub SafetyClaimsListShowsTheClaims()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            Dim frm = OpenMain()
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(frm, "barCompensation")
            Assert.AreEqual("Workers Compensation Claims", DirectCast(Part(frm, "GroupControl1"), Control).Text)
            Assert.AreEqual(1, Source(claims, "bsCompensation").Count)
        End Sub
        <Test>
        Public Sub SafetyInspectionsListShowsOpenInspections()
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'None')", Today.AddDays(-10))
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-0', 'Ladders', ?, 2, False, 'None')", Today.AddDays(-40))
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            Using drv As New Driver
                nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = "barInspections")
                Application.DoEvents()
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Assert.AreEqual("Safety Inspections", group.Text)
            Dim list = group.Controls.OfType(Of BellaVel.ucInspections)().Single()
            Dim bs = Source(list, "bsInspections")
            Assert.AreEqual(1, bs.Count, "completed inspections are filtered out")
            Assert.AreEqual("INS-1", DirectCast(bs(0), DataRowView)("Reference"))
        End Sub
        <Test>
        Public Sub SafetyTaskIsAddedThroughTheTaskEditor()
            Dim tasks = ShowGroup(Of BellaVel.ucTasksList)(OpenMain(), "barTaskList")
            Using drv As New Driver
                drv.On("frmTaskEdit", Sub(f)
                                          TypeInto(DirectCast(Part(f, "txtSubject"), Control), "Replace guard rail")
                                          Click(f, "btnOK")
                                      End Sub)
                Click(tasks, "rbAddNew")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim rows = Query("SELECT Subject, Completed FROM SafetyTasks")
            Assert.AreEqual(1, rows.Rows.Count)
            Assert.AreEqual("Replace guard rail", rows.Rows(0)("Subject"))
            Assert.AreEqual(1, Source(tasks, "bsSafetyTasks").Count)
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(tasks, "rbPreview")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Replace guard rail", text, "the task is printed")
            StringAssert.Contains("Normal", text, "a new task has normal priority")
        End Sub

        <Test>
        Public Sub SafetyWitnessReportIsAddedToTheIncident()
            Dim frm = OpenMain()
            Click(Register(frm), "rbWitnessReports")
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Dim rep = group.Controls.OfType(Of BellaVel.ucWitness)().Single()
            Assert.AreEqual("Witness Report", group.Text)
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(rep, "rbAddNew")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            TypeInto(DirectCast(Part(rep, "txtWitnessName"), Control), "Cy Young")
            Click(rep, "rbSaveChanges")
            Dim rows = Query("SELECT IncidentID, WitnessName FROM Witness")
            Assert.AreEqual(1, rows.Rows.Count)
            Assert.AreEqual(1, CInt(rows.Rows(0)("IncidentID")))
            Assert.AreEqual("Cy Young", rows.Rows(0)("WitnessName"))
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(rep, "rbPrintPreview")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Cy Young", text, "the witness report is printed")
        End Sub

        <Test>
        Public Sub SafetyInsuranceCarrierIsAddedAndPickedForTheClaim()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(OpenMain(), "barCompensation")
            Using drv As New Driver
                drv.On("frmOrganizations", Sub(f)
                                               Dim nav = DirectCast(Part(f, "dataOrganizations"), DevExpress.XtraEditors.DataNavigator)
                                               nav.PerformClick(nav.Buttons.Append)
                                               TypeInto(DirectCast(Part(f, "txtOrganization"), Control), "Acme Insurance")
                                               nav.PerformClick(nav.Buttons.EndEdit)
                                               Click(f, "btnOK")
                                           End Sub)
                Dim box = DirectCast(Part(claims, "txtInsCarrier"), DevExpress.XtraEditors.ButtonEdit)
                box.PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Click(claims, "rbSaveChanges")
            Dim orgs = Query("SELECT UniqueID, Organization, OrganizationType FROM Organizations")
            Assert.AreEqual(1, orgs.Rows.Count)
            Assert.AreEqual("Acme Insurance", orgs.Rows(0)("Organization"))
            Assert.AreEqual(0, CInt(orgs.Rows(0)("OrganizationType")), "an insurance carrier")
            Dim claim = Query("SELECT InsCarrier, CarrierID FROM Compensation").Rows(0)
            Assert.AreEqual("Acme Insurance", claim("InsCarrier"))
            Assert.AreEqual(CInt(orgs.Rows(0)("UniqueID")), CInt(claim("CarrierID")))
        End Sub

        <Test>
        Public Sub SafetyQuickAssignEntryIsAddedAndPickedForTheInjuries()
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmIssueAssign", Sub(f) ClickLater(f, "btnAddNew"))
                drv.On(InputBox, Sub(f) Answer(f, "Sprained wrist"))
                drv.On("frmIssueAssign", Sub(f) ClickLater(f, "btnOK"))
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Dim box = DirectCast(Part(reg, "txtInjuries"), DevExpress.XtraEditors.ButtonEdit)
                box.PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Click(reg, "rbSaveChanges")
            Dim items = Query("SELECT ItemType, QItem FROM QuickAssign")
            Assert.AreEqual(1, items.Rows.Count)
            Assert.AreEqual(1502, CInt(items.Rows(0)("ItemType")), "the injuries list")
            Assert.AreEqual("Sprained wrist", items.Rows(0)("QItem"))
            Assert.AreEqual("Sprained wrist", Query("SELECT Injuries FROM Incidents").Rows(0)(0))
        End Sub

        <Test>
        Public Sub SafetyRecurringInspectionsAreGenerated()
            Dim list = ShowGroup(Of BellaVel.ucInspections)(OpenMain(), "barInspections")
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'Weekly')", Today.AddDays(-21))
            Dim shown As Integer = -1
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmInspectGenerate", Sub(f) ClickLater(f, "btnGenerate"))
                drv.On("frmDateRange", Sub(f)
                                           DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today
                                           DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(14)
                                           Click(f, "btnOK")
                                       End Sub)
                drv.On("frmInspectGenerate", Sub(f)
                                                 shown = Source(f, "bsInspections").Count
                                                 ClickLater(f, "btnPreviewSelected")
                                             End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                drv.On("frmInspectGenerate", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(list, "rbGenerate")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Weekly from three weeks back: a copy for each week up to the chosen start.
            Dim rows = Query("SELECT Reference, StartDate, Generated, Status, Description FROM Inspections ORDER BY StartDate")
            Assert.AreEqual(4, rows.Rows.Count)
            For i As Integer = 0 To 3
                Assert.AreEqual(Today.AddDays(7 * i - 21), CDate(rows.Rows(i)("StartDate")).Date)
                Assert.AreEqual(i < 3, CBool(rows.Rows(i)("Generated")), "each one but the last has its copy")
                Assert.AreEqual("Fire exits", rows.Rows(i)("Description"))
            Next
            Assert.AreEqual(4, rows.Rows.Cast(Of DataRow)().Select(Function(r) r("Reference").ToString()).Distinct().Count(), "each copy has its own reference")
            Assert.AreEqual(1, shown, "the window lists the inspections of the chosen dates")
            StringAssert.Contains("Fire exits", text, "a copy without a checklist is previewed")
        End Sub

        <Test>
        Public Sub SafetyChecklistIsBuiltAndDeleted()
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'None')", Today)
            Dim list = ShowGroup(Of BellaVel.ucInspections)(OpenMain(), "barInspections")
            Using drv As New Driver
                drv.On("frmInspectList", Sub(f)
                                             Dim nav = DirectCast(Part(f, "dataControl"), DevExpress.XtraEditors.DataNavigator)
                                             f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Append)))
                                         End Sub)
                drv.On(InputBox, Sub(f) Answer(f, "Fire safety"))
                drv.On("frmInspectList", Sub(f) ClickLater(f, "btnOK"))
                drv.On("frmInspectItems", Sub(f)
                                              Click(f, "btnAddGroup")
                                              TypeInCell(DirectCast(Part(f, "gridGroups"), DataGridView), "Exits")
                                              Click(f, "btnAddItem")
                                              TypeInCell(DirectCast(Part(f, "gridItems"), DataGridView), "Exit signs lit")
                                              Click(f, "btnSave")
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(list, "rbEditInspection")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual("Fire safety", Query("SELECT Description FROM InspectList").Rows(0)(0))
            Dim saved = Query("SELECT InspectGroups.ListID, InspectGroups.Description AS GroupName, InspectItems.Description AS Item FROM InspectGroups INNER JOIN InspectItems ON InspectItems.GroupID = InspectGroups.GroupID")
            Assert.AreEqual(1, saved.Rows.Count)
            Assert.AreEqual("Exits", saved.Rows(0)("GroupName"))
            Assert.AreEqual("Exit signs lit", saved.Rows(0)("Item"))
            ' The checklist is chosen for the inspection.
            Using drv As New Driver
                drv.On("frmInspectList", Sub(f) ClickLater(f, "btnOK"))
                ShowPageOf(DirectCast(Part(list, "btnSelectInspections"), Control))
                Click(list, "btnSelectInspections")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Click(list, "rbSaveChanges")
            Dim chosen = Query("SELECT ListID, ListName FROM Inspections").Rows(0)
            Assert.AreEqual("Fire safety", chosen("ListName"))
            Assert.AreEqual(saved.Rows(0)("ListID"), chosen("ListID"))
            ' Deleting the checklist takes its groups and their items.
            Using drv As New Driver
                drv.On("frmInspectList", Sub(f)
                                             Dim nav = DirectCast(Part(f, "dataControl"), DevExpress.XtraEditors.DataNavigator)
                                             f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Remove)))
                                         End Sub)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("frmInspectList", Sub(f) ClickLater(f, "btnCancel"))
                Click(list, "rbEditInspection")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM InspectList").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM InspectGroups").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM InspectItems").Rows.Count)
        End Sub

        <Test>
        Public Sub SafetyInspectionReportAndFilterWizardSelectByStatus()
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'None')", Today)
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-0', 'Ladders', ?, 2, False, 'None')", Today)
            Dim list = ShowGroup(Of BellaVel.ucInspections)(OpenMain(), "barInspections")
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmInspectRpt", Sub(f)
                                            DirectCast(Part(f, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                            DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                            Click(f, "btnAccept")
                                        End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(list, "rbInspectReport")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Fire exits", text)
            StringAssert.DoesNotContain("Ladders", text, "only the ready inspections")
            Using drv As New Driver
                drv.On("frmInspectRpt", Sub(f)
                                            DirectCast(Part(f, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 3
                                            DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                            Click(f, "btnAccept")
                                        End Sub)
                Click(list, "rbFilterWizard")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim bs = Source(list, "bsInspections")
            Assert.AreEqual(1, bs.Count, "the completed inspections")
            Assert.AreEqual("INS-0", DirectCast(bs(0), DataRowView)("Reference"))
        End Sub

        <Test>
        Public Sub SafetyReportWizardChartsIncidentsByType()
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES ('INC-2', 'Di', ?, 6, 0, 0, 0, 0, 0)", Today)
            Dim reg = Register(OpenMain())
            Dim points As New List(Of DevExpress.XtraCharts.SeriesPoint)
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmIncReport", Sub(f)
                                           DirectCast(Part(f, "cboSorts"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                           DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                           Click(f, "btnAccept")
                                       End Sub)
                drv.On("frmChart", Sub(f)
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       Click(f, "rbClose")
                                   End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(reg, "rbReportWizard")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(7, points.Count, "every incident type")
            Assert.AreEqual(1.0, points.Single(Function(p) p.Argument = "First Aid").Value)
            Assert.AreEqual(1.0, points.Single(Function(p) p.Argument = "Other").Value)
            StringAssert.Contains("Incidents by Types", text)
            StringAssert.Contains("Other", text)
        End Sub

        <Test>
        Public Sub SafetyFieldsReportGroupsIncidentsByLocation()
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, Location, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES ('INC-2', 'Di', ?, 'Yard', 1, 0, 0, 0, 0, 0)", Today)
            Dim reg = Register(OpenMain())
            Dim points As New List(Of DevExpress.XtraCharts.SeriesPoint)
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmFieldsReport", Sub(f)
                                              DirectCast(Part(f, "listFields"), ListBox).SelectedIndex = 1
                                              DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                              Click(f, "btnAccept")
                                          End Sub)
                drv.On("frmChart", Sub(f)
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       Click(f, "rbClose")
                                   End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(reg, "rbRptIncidentFields")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(1, points.Count, "both incidents were in the yard")
            Assert.AreEqual("Yard", points(0).Argument)
            Assert.AreEqual(2.0, points(0).Value)
            StringAssert.Contains("Incidents by Locations", text)
        End Sub

        <Test>
        Public Sub SafetyClaimReportsListOpenClaimsAndChartCosts()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed, DateOpen) VALUES (1, 'Ann Smith', 'WC-7', False, ?)", Today)
            Exec("INSERT INTO CompCosts (ClaimID, RecDate, recMemo, Amount) VALUES (1, ?, 'X-ray', 120)", Today)
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(OpenMain(), "barCompensation")
            Dim points As New List(Of DevExpress.XtraCharts.SeriesPoint)
            Using drv As New Driver
                drv.On("frmDateRange", Sub(f)
                                           DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(-1)
                                           DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(1)
                                           Click(f, "btnOK")
                                       End Sub)
                drv.On("frmChart", Sub(f)
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       Click(f, "rbClose")
                                   End Sub)
                drv.On("frmPrintPreview", Sub(f) f.Close())
                Click(claims, "rbRptClaimCosts")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(120.0, points.Sum(Function(p) p.Value))
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmDateRange", Sub(f)
                                           DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(-1)
                                           DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(1)
                                           Click(f, "btnOK")
                                       End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(claims, "rbRptOpenClaims")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("WC-7", text, "the claim opened in the dates")
        End Sub
    End Class
End Namespace
