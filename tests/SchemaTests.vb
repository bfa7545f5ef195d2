Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The database schemas shipped with the main program (Schema\*.sql), created where the code
    ''' first needs them: on first start by selveZa's default settings, and by the "New … database" call.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class SchemaTests

        Private OldDir As String
        Private WorkDir As String

        <SetUp>
        Public Sub EnterWorkFolder()
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "schema-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            Environment.CurrentDirectory = OldDir
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>Runs action while a timer closes the message boxes it shows.</summary>
        Private Shared Function ClosingMessages(Of T)(ByVal action As Func(Of T)) As T
            Dim tmr As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         f.Close()
                                     Next
                                 End Sub
            tmr.Start()
            Try
                Return action()
            Finally
                tmr.Dispose()
            End Try
        End Function

        ''' <summary>
        ''' First start: no settings file, so selveZa writes the default paths and creates the six
        ''' databases; the start-up updates of evlaTia then apply, and the lookups library's typed
        ''' adapters fill with every column of their tables.
        ''' </summary>
        <Test>
        Public Sub FirstStart_CreatesEveryDatabase_ThatTheUpdatesAndAdaptersUse()
            Dim m As New selveZa.clsModules
            Assert.AreEqual(1S, ClosingMessages(Function() m.GetConnections()))
            For Each name As String In {"MCMain", "MCWork", "ZalroZa", "Personal", "IxreRix", "BellaVel"}
                Assert.IsTrue(File.Exists(m.GetAppDataPath() & "\" & name & ".mdb"), name)
            Next

            Dim u As New evlaTia.clsUpdate
            u.ApplyUpdate(m.getMaindb, m.getWOdb, m.getPOdb, False, m.getIssues)
            u.ApplyBuyUpdates(m.getPOdb)
            Assert.IsTrue(u.ColumnExists(m.getWOdb, "WorkOrders", "MeterAddCurrent"))
            Assert.IsTrue(u.ColumnExists(m.getWOdb, "TimeTracker", "recDate"))
            Assert.IsTrue(u.ColumnExists(m.getMaindb, "Users", "UPassword"))
            Assert.IsFalse(u.ColumnExists(m.getMaindb, "Users", "Password"))
            Assert.IsTrue(u.ColumnExists(m.getMaindb, "Contacts", "FirstName"))
            Assert.IsTrue(u.ColumnExists(m.getMaindb, "Employees", "recMemo"))
            Assert.IsTrue(u.ColumnExists(m.getPOdb, "Purchase", "OldID"))
            Assert.IsTrue(u.ColumnExists(m.getPOdb, "Special", "PrintList"))
            Assert.IsTrue(u.ColumnExists(m.getIssues, "Issues", "AssetRef"))

            Using cn As New OleDbConnection(m.getMaindb)
                cn.Open()
                For Each ta As Object In {New zalsaRex.MCMainDataSetTableAdapters.EmployeesTableAdapter(),
                                          New zalsaRex.MCMainDataSetTableAdapters.InventoryTableAdapter(),
                                          New zalsaRex.MCMainDataSetTableAdapters.EquipmentTableAdapter(),
                                          New zalsaRex.MCMainDataSetTableAdapters.Parts_CompareTableAdapter()}
                    ta.GetType().GetProperty("Connection", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(ta, cn)
                    Dim fill As MethodInfo = ta.GetType().GetMethod("Fill")
                    Dim dt As DataTable = CType(Activator.CreateInstance(fill.GetParameters()(0).ParameterType), DataTable)
                    Dim cols As String = String.Join(", ", dt.Columns.Cast(Of DataColumn)().Select(Function(c) "[" & c.ColumnName & "]"))
                    Using cmd As New OleDbCommand("SELECT " & cols & " FROM [" & dt.TableName & "]", cn)
                        cmd.ExecuteReader().Close()
                    End Using
                    Assert.AreEqual(0, fill.Invoke(ta, {dt}), dt.TableName)
                Next
            End Using
        End Sub

        ''' <summary>The "New … database" call creates the file with its tables and leaves an existing file alone.</summary>
        <Test>
        Public Sub NewDatabase_CreatesTheFile_AndLeavesAnExistingOne()
            Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase("NewPurchasing.mdb", "ZalroZa"))
            Dim conn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=NewPurchasing.mdb"
            Using cn As New OleDbConnection(conn)
                cn.Open()
                Using cmd As New OleDbCommand("INSERT INTO Purchase (PONum, PODate, Status, CostTotal) VALUES (?, ?, ?, ?)", cn)
                    cmd.Parameters.AddWithValue("@PONum", "PO-1")
                    cmd.Parameters.AddWithValue("@PODate", New Date(2024, 5, 6))
                    cmd.Parameters.AddWithValue("@Status", 1S)
                    cmd.Parameters.AddWithValue("@CostTotal", 12.5D)
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            Assert.IsFalse(selveZa.modCreateDatabase.CreateDatabase("NewPurchasing.mdb", "ZalroZa"))
            Dim dt As New DataTable()
            Using da As New OleDbDataAdapter("SELECT UniqueID, PONum, PODate FROM Purchase", conn)
                da.Fill(dt)
            End Using
            Assert.AreEqual(1, dt.Rows.Count)
            Assert.AreEqual(1, dt.Rows(0)("UniqueID"))
            Assert.AreEqual(New Date(2024, 5, 6), dt.Rows(0)("PODate"))
        End Sub

    End Class

End Namespace
