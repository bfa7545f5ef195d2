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
            Using cn As New OleDbConnection(Conn), cm As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cm.Parameters.AddWithValue("p", v)
                Next
                cn.Open()
                cm.ExecuteNonQuery()
            End Using
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using da As New OleDbDataAdapter(sql, Conn)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Private Shared Function Part(ByVal frm As Object, ByVal name As String) As Object
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
            Dim p As PropertyInfo = frm.GetType().GetProperty(name, flags)
            If p IsNot Nothing Then Return p.GetValue(frm)
            Return frm.GetType().GetField(name, flags).GetValue(frm)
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

        Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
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
            Click(reg, "rbSaveChanges")
            Assert.AreEqual("Loading bay", Query("SELECT Location FROM Incidents").Rows(0)(0))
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
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = "barCompensation")
            Application.DoEvents()
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Dim claims = group.Controls.OfType(Of BellaVel.ucCompensation)().Single()
            Assert.AreEqual("Workers Compensation Claims", group.Text)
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
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = "barTaskList")
            Application.DoEvents()
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Dim tasks = group.Controls.OfType(Of BellaVel.ucTasksList)().Single()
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
        End Sub
    End Class
End Namespace
