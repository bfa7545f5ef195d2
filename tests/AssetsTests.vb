Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports JaltaVan

Namespace Tests

    ''' <summary>
    ''' The Assets program (013, JaltaVan.exe): its main screen on fresh MCMain/MCWork databases (with
    ''' the start-up updates) in a temp working folder, worked by a timer through its own handlers.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA), Timeout(90000)>
    Public Class AssetsScreen

        Private ReadOnly Asm As Assembly = GetType(frmMainAssets).Assembly
        Private WorkDir As String
        Private OldDir As String
        Private Conn As String
        Private WorkConn As String
        Private Troubles As New List(Of String)

        <SetUp>
        Public Sub MakeDatabase()
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "assets-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            Dim c As New Dictionary(Of String, String)
            For Each name As String In {"MCMain", "MCWork", "ZalroZa", "IxreRix"}
                Dim db As String = Path.Combine(WorkDir, name & ".mdb")
                Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(db, name), name)
                c(name) = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
            Next
            Conn = c("MCMain")
            WorkConn = c("MCWork")
            Dim u As New evlaTia.clsUpdate
            u.ApplyUpdate(Conn, c("MCWork"), c("ZalroZa"), False, c("IxreRix"))
            ' As JaltaVan.exe after GetMCSet: the connections its settings take over at load.
            zalsaRex.modLookups.connMain = Conn
            zalsaRex.modLookups.connWork = c("MCWork")
            Dim st As Configuration.ApplicationSettingsBase = Asm.GetType("JaltaVan.My.MySettings").GetProperty("Default").GetValue(Nothing)
            st("MCMainConnectionString") = Conn
            st("MCMainConnectionString1") = Conn
            st("MCWorkConnectionString") = c("MCWork")
            st("MCWorkConnectionString1") = c("MCWork")
            Troubles.Clear()
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            Environment.CurrentDirectory = OldDir
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using da As New OleDbDataAdapter(sql, Conn)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Private Sub Exec(ByVal sql As String, ParamArray values() As Object)
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue("@p", v)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Shared Function Part(ByVal frm As Object, ByVal name As String) As Object
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
            Dim p As PropertyInfo = frm.GetType().GetProperty(name, flags)
            If p IsNot Nothing Then Return p.GetValue(frm)
            Return frm.GetType().GetField(name, flags).GetValue(frm)
        End Function

        ''' <summary>
        ''' Opens the main screen (the default instance the program's other forms read) modally and runs
        ''' the action on it once shown; every other modal window that shows is answered by the
        ''' handler given for its type name, or noted and cancelled.
        ''' </summary>
        Private Sub Run(ByVal act As Action(Of frmMainAssets), ParamArray answers() As KeyValuePair(Of String, Action(Of Form)))
            Dim forms As Object = Asm.GetType("JaltaVan.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            Dim main As frmMainAssets = Part(forms, "frmMainAssets")
            Dim done As Boolean = False
            Dim pending As New List(Of KeyValuePair(Of String, Action(Of Form)))(answers)
            Dim t As New Timer With {.Interval = 200}
            Dim ticks As Integer = 0
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f Is main OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                                       Dim n As String = f.GetType().Name
                                       If f.Tag Is "answered" Then Continue For
                                       If pending.Count > 0 AndAlso pending(0).Key = n Then
                                           Dim a = pending(0).Value
                                           pending.RemoveAt(0)
                                           f.Tag = "answered"
                                           f.BeginInvoke(New MethodInvoker(Sub() a(f)))
                                       Else
                                           Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                           Troubles.Add(n & ": " & f.Text & If(fi Is Nothing, "", " " & CStr(fi.GetValue(f))))
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   Next
                                   If Not done AndAlso main.Visible Then
                                       done = True
                                       main.BeginInvoke(New MethodInvoker(Sub()
                                                                              Try
                                                                                  act(main)
                                                                              Catch ex As Exception
                                                                                  Troubles.Add(ex.ToString())
                                                                              End Try
                                                                              main.Close()
                                                                          End Sub))
                                   End If
                                   If ticks > 150 AndAlso main.Visible Then Troubles.Add("timeout") : main.DialogResult = DialogResult.Cancel
                               End Sub
            t.Start()
            main.ShowDialog()
            t.Stop()
            t.Dispose()
            forms.GetType().GetProperty("frmMainAssets").SetValue(forms, Nothing)
        End Sub

        <Test>
        Public Sub AssetsStartAndLoad()
            Exec("INSERT INTO Equipment (Description, Reference, InService) VALUES (?, ?, True)", "Air compressor", "AIRC")
            Dim count As Integer = -1
            Dim desc As String = ""
            Run(Sub(f)
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    count = bs.Count
                    desc = CStr(DirectCast(bs.Current, DataRowView)("Description"))
                End Sub)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual(1, count)
            Assert.AreEqual("Air compressor", desc)
            ' The default work-order settings row the load writes on a fresh work database.
            Using da As New OleDbDataAdapter("SELECT * FROM WOSettings", WorkConn)
                Dim dt As New DataTable
                da.Fill(dt)
                Assert.AreEqual(1, dt.Rows.Count)
            End Using
        End Sub

        Private Shared Function Answer(ByVal formType As String, ByVal result As DialogResult) As KeyValuePair(Of String, Action(Of Form))
            Return New KeyValuePair(Of String, Action(Of Form))(formType, Sub(f) f.DialogResult = result)
        End Function

        Private Shared Sub Press(ByVal f As Form, ByVal item As String)
            DirectCast(Part(f, item), DevExpress.XtraBars.BarItem).PerformClick()
        End Sub

        <Test>
        Public Sub AssetsAddEditSaveDelete()
            Dim added As DataTable = Nothing, edited As DataTable = Nothing
            Run(Sub(f)
                    Press(f, "rbAddRecord")
                    added = Query("SELECT EquipID, Description, InService FROM Equipment")
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    DirectCast(bs.Current, DataRowView)("Description") = "Forklift"
                    Press(f, "rbSaveChanges")
                    edited = Query("SELECT Description FROM Equipment")
                    Press(f, "rbDBDelete")
                    Press(f, "rbSaveChanges")
                End Sub, Answer("MessageBoxForm", DialogResult.Yes), Answer("MessageBoxForm", DialogResult.Yes))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual(1, added.Rows.Count)
            Assert.AreEqual("New Asset", added.Rows(0)("Description"))
            Assert.AreEqual("Forklift", edited.Rows(0)("Description"))
            Assert.AreEqual(0, Query("SELECT * FROM Equipment").Rows.Count)
        End Sub
        ''' <summary>Calls the form's own click handler, as its button does.</summary>
        Private Shared Sub Handle(ByVal f As Form, ByVal handler As String)
            f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
        End Sub

        Private Shared Function Says(ByVal f As Form) As String
            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Return f.Text & If(fi Is Nothing, "", " " & CStr(fi.GetValue(f)))
        End Function

        <Test>
        Public Sub AssetsReferenceAutoNumberAndCheck()
            Exec("INSERT INTO Equipment (Description, Reference) VALUES (?, ?)", "Pump", "PUMP00001")
            Exec("INSERT INTO Equipment (Description, Reference) VALUES (?, ?)", "Pump", "")
            Dim auto As String = "", said As String = ""
            Run(Sub(f)
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    bs.Position = bs.Find("Reference", "")
                    Handle(f, "btnAutoReference_Click")
                    auto = DirectCast(Part(f, "txtReference"), Control).Text
                    DirectCast(Part(f, "txtReference"), Control).Text = "PUMP00001"
                    Handle(f, "btnCheckReference_Click")
                End Sub, New KeyValuePair(Of String, Action(Of Form))("MessageBoxForm", Sub(b)
                                                                                          said = Says(b)
                                                                                          b.DialogResult = DialogResult.OK
                                                                                      End Sub))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual("PUMP00002", auto)
            StringAssert.Contains("NOT unique", said)
        End Sub
        <Test>
        Public Sub AssetsFilterSelected()
            Exec("INSERT INTO Equipment (Description, Selected) VALUES (?, True)", "Boiler")
            Exec("INSERT INTO Equipment (Description, Selected) VALUES (?, False)", "Chiller")
            Dim shown As New List(Of String)
            Run(Sub(f)
                    Press(f, "rbFilterSelected")
                    For Each r As DataRowView In DirectCast(Part(f, "bsAssets"), BindingSource)
                        shown.Add(CStr(r("Description")))
                    Next
                End Sub)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual({"Boiler"}, shown.ToArray())
        End Sub
        <Test>
        Public Sub AssetsTripLogAddAndSave()
            Exec("INSERT INTO Equipment (Description, IsVehicle, MeterValue) VALUES (?, True, 1200)", "Van")
            Run(Sub(f) Press(f, "rbTripLog"),
                New KeyValuePair(Of String, Action(Of Form))("frmTripTracker", Sub(t)
                                                                                   Handle(t, "btnAddNew_Click")
                                                                                   Handle(t, "btnSaveChanges_Click")
                                                                                   t.Close()
                                                                               End Sub))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Dim trips As DataTable = Query("SELECT TripLog.Designation, TripLog.OdometerStart FROM TripLog INNER JOIN Equipment ON TripLog.AssetUID = Equipment.EquipID")
            Assert.AreEqual(1, trips.Rows.Count)
            Assert.AreEqual("New Trip", trips.Rows(0)("Designation"))
            Assert.AreEqual(1200.0, CDbl(trips.Rows(0)("OdometerStart")))
        End Sub
        <Test>
        Public Sub AssetsCopyAndPaste()
            Exec("INSERT INTO Equipment (Description, Manufacturer, Location) VALUES (?, ?, ?)", "Lathe", "Acme", "Shop")
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Mill")
            Dim pasted As DataRowView = Nothing
            Run(Sub(f)
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    bs.Position = bs.Find("Description", "Lathe")
                    Press(f, "rbCopyAsset")
                    bs.Position = bs.Find("Description", "Mill")
                    pasted = DirectCast(bs.Current, DataRowView)
                    Press(f, "rbPasteAsset")
                End Sub, Answer("MessageBoxForm", DialogResult.Yes))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual("Acme", pasted("Manufacturer"))
            Assert.AreEqual("Shop", pasted("Location"))
        End Sub
        <Test>
        Public Sub AssetsMeterCollectionReport()
            Exec("INSERT INTO Equipment (Description, UseMeter, MeterValue) VALUES (?, True, 480)", "Generator")
            Exec("INSERT INTO Equipment (Description, UseMeter) VALUES (?, False)", "Bench")
            Dim text As String = ""
            Run(Sub(f) Press(f, "rbMeterCollection"),
                New KeyValuePair(Of String, Action(Of Form))("frmPrintPreview", Sub(p)
                                                                                    DirectCast(Part(p, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export("meters.txt")
                                                                                    text = File.ReadAllText("meters.txt")
                                                                                    p.Close()
                                                                                End Sub))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            StringAssert.Contains("Generator", text)
            StringAssert.DoesNotContain("Bench", text)
        End Sub
    End Class
End Namespace
