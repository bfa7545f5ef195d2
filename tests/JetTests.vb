Imports System.Data.OleDb
Imports System.IO

Namespace Tests

    ''' <summary>Fresh Jet databases (SQLite files of the Jet stand-in) in a fresh working folder.</summary>
    Friend Module JetTestDb

        ''' <summary>
        ''' Makes a uniquely named folder under the temp path and makes it the process's current
        ''' directory. Relative database names given to NewDb, such as "ZalroZa.mdb", are then
        ''' created there, so tests never share files. The previous directory is not restored here;
        ''' LookupsPickers restores it itself in its TearDown.
        ''' </summary>
        Public Function NewFolder() As String
            ' The "N" format writes the GUID as 32 hex digits with no hyphens, which gives a name
            ' that is new on each call and valid as a folder name.
            Dim dir As String = Path.Combine(Path.GetTempPath(), "jet-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(dir)
            Environment.CurrentDirectory = dir
            Return dir
        End Function

        ''' <summary>Creates the database file (named as the program names it) and runs the Jet DDL on it.</summary>
        Public Function NewDb(file As String, ParamArray ddl() As String) As String
            ' Creates the file as zero bytes, or overwrites it, so a database left at the same
            ' path by an earlier test is emptied before the statements run. WriteAllBytes does not
            ' create folders, so for an absolute path such as the C:\Maintenance Coordinator ACC
            ' ones the folder must already exist.
            System.IO.File.WriteAllBytes(file, New Byte() {})
            Dim conn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";Persist Security Info=False"
            Using c As New OleDbConnection(conn)
                c.Open()
                ' Statements run in the order given on one open connection, so an INSERT or ALTER
                ' can rely on a table that an earlier statement created. The first statement that
                ' fails throws and the rest are skipped; the Using blocks still close the command
                ' and the connection.
                For Each s In ddl
                    Using cmd As New OleDbCommand(s, c)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
            ' The connection string is returned rather than the path, because Query, Exec and the
            ' updater all take a connection string.
            Return conn
        End Function

        ''' <summary>The program's databases in the folder as its start leaves them: selveZa's CreateDatabase, then
        ''' evlaTia's updates (012 MainStart). MCMain, MCWork, ZalroZa and IxreRix (which the updates read) and any
        ''' others named; answers their connection strings by name.</summary>
        Public Function ProgramDbs(dir As String, ParamArray others() As String) As Dictionary(Of String, String)
            ' Maps each database name to its connection string. The indexer assignment below
            ' overwrites an existing entry, so a name repeated in others does not throw here.
            Dim c As New Dictionary(Of String, String)
            ' The four base databases always come first because the updates below read all of
            ' them; extra names only add more databases.
            For Each name As String In {"MCMain", "MCWork", "ZalroZa", "IxreRix"}.Concat(others)
                Dim db As String = Path.Combine(dir, name & ".mdb")
                ' The database name is the assertion message, so a failed CreateDatabase reports
                ' which database it was.
                Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(db, name), name)
                ' Unlike the string NewDb builds, this one has no Persist Security Info part.
                c(name) = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
            Next
            ' The updates then run in the program's start order: first ApplyUpdate over the main,
            ' work, ZalroZa and IxreRix databases, and only after it ApplyBuyUpdates on ZalroZa.
            Dim u As New evlaTia.clsUpdate
            u.ApplyUpdate(c("MCMain"), c("MCWork"), c("ZalroZa"), False, c("IxreRix"))
            u.ApplyBuyUpdates(c("ZalroZa"))
            Return c
        End Function

        ''' <summary>
        ''' An adapter built from a connection string opens and closes its own connection during
        ''' Fill. Column types are inferred from the provider, and the tests check them through
        ''' DataType.
        ''' </summary>
        Public Function Query(conn As String, sql As String) As DataTable
            Dim dt As New DataTable()
            Using da As New OleDbDataAdapter(sql, conn)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>Runs a statement with its values as parameters.</summary>
        Public Sub Exec(conn As String, sql As String, ParamArray values() As Object)
            ' Parameters are named p0, p1 and so on from the current count, but OleDb binds them
            ' to the ? markers by position. The values must therefore come in the order of the
            ' markers. For example, Exec(conn, "INSERT ... VALUES (?, ?)", "Shelf A", 3020) binds
            ' p0 to the first marker and p1 to the second.
            Using cn As New OleDbConnection(conn), cmd As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
                Next
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Module

    ''' <summary>
    ''' Checks the schema updates of evlaTia.clsUpdate against databases built here with the older
    ''' column names.
    ''' </summary>
    <TestFixture>
    Public Class EvlaTiaTests

        ''' <summary>The schema update 012 runs at every start, on databases of the old layout.</summary>
        <Test>
        Public Sub ApplyUpdate_BringsOldDatabasesToTheNewLayout_AndRunsAgainHarmlessly()
            ' NewFolder only changes the current directory in this test. These databases sit at
            ' absolute paths, so their folder has to exist beforehand.
            JetTestDb.NewFolder()
            ' Old layout: columns named with bracketed reserved words ([Memo], [Password],
            ' [Level], [First], [Date]) that the update renames. The Users row inserted last holds
            ' values that must survive the renames.
            Dim main As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\MCMain.mdb",
                "CREATE TABLE TripLog (TripID COUNTER PRIMARY KEY, Miles DOUBLE)",
                "CREATE TABLE Employees (EmployID COUNTER PRIMARY KEY, [Memo] MEMO)",
                "CREATE TABLE Users (UserID COUNTER PRIMARY KEY, UserName TEXT(50), [Password] TEXT(50), [Level] SHORT, SLevels TEXT(20))",
                "CREATE TABLE MailAccts (AcctID COUNTER PRIMARY KEY, Server TEXT(50))",
                "CREATE TABLE MainSettings (SettingsID LONG, CompanyName TEXT(50))",
                "CREATE TABLE Equipment (EquipCnt LONG, Description TEXT(50))",
                "CREATE TABLE Inventory (PartID COUNTER PRIMARY KEY)",
                "CREATE TABLE Contacts (ContactID COUNTER PRIMARY KEY, [First] TEXT(30), [Last] TEXT(30), [Memo] MEMO)",
                "CREATE TABLE ToolInspect (InspID COUNTER PRIMARY KEY, [Date] DATETIME)",
                "INSERT INTO Users (UserName, [Password], [Level]) VALUES ('Admin', 'secret', 3)")
            Dim work As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\MCWork.mdb",
                "CREATE TABLE WorkOrders (WOID COUNTER PRIMARY KEY)",
                "CREATE TABLE TimeTracker (TimeID COUNTER PRIMARY KEY, [Date] DATETIME)",
                "INSERT INTO TimeTracker ([Date]) VALUES (#3/4/2024#)")
            ' Purchase's CostCenter, UsedOn and Project columns start as LONG, so the test can see
            ' them turned into text.
            Dim buy As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\ZalroZa.mdb",
                "CREATE TABLE Purchase (POID COUNTER PRIMARY KEY, CostCenter LONG, UsedOn LONG, Project LONG)",
                "CREATE TABLE POItems (ItemID COUNTER PRIMARY KEY)",
                "CREATE TABLE Special (SpecialID COUNTER PRIMARY KEY)",
                "CREATE TABLE POSetup (SetupID COUNTER PRIMARY KEY)")
            Dim issues As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\IxreRix.mdb",
                "CREATE TABLE Issues (IssueID COUNTER PRIMARY KEY)")

            ' Runs twice on the same files. The second pass meets the new layout and must neither
            ' throw nor undo the first, which is what makes running the update at every start
            ' harmless.
            Dim u As New evlaTia.clsUpdate
            u.ApplyUpdate(main, work, buy, False, issues)
            u.ApplyUpdate(main, work, buy, False, issues)

            ' Each ColumnExists check covers a column the update adds in one of the four
            ' databases.
            Assert.IsTrue(u.ColumnExists(work, "WorkOrders", "MeterAddCurrent"))
            Assert.IsTrue(u.ColumnExists(main, "TripLog", "Project"))
            Assert.IsTrue(u.ColumnExists(buy, "Purchase", "User8"))
            Assert.IsTrue(u.ColumnExists(issues, "Issues", "AssetRef"))
            Assert.IsTrue(u.ColumnExists(buy, "POItems", "InvoiceNo"))
            Assert.IsTrue(u.ColumnExists(main, "MailAccts", "SPAPass"))
            Assert.IsTrue(u.ColumnExists(main, "Contacts", "FirstName"))
            ' The old name must be gone, which shows that First was renamed rather than copied
            ' into a new FirstName column.
            Assert.IsFalse(u.ColumnExists(main, "Contacts", "First"))
            ' renamed columns keep their data
            Dim users As DataTable = JetTestDb.Query(main, "SELECT UPassword, ULevel, SLevels FROM Users")
            ' Row 0 is the single Admin row inserted above; its password and level read back under
            ' UPassword and ULevel.
            Assert.AreEqual("secret", users.Rows(0)("UPassword"))
            Assert.AreEqual(CShort(3), users.Rows(0)("ULevel"))
            ' The date literal must match the stored value under the new name recDate, which shows
            ' the row's date survived the rename of [Date].
            Dim times As DataTable = JetTestDb.Query(work, "SELECT recDate FROM TimeTracker WHERE recDate = #03/04/2024#")
            Assert.AreEqual(New Date(2024, 3, 4), times.Rows(0)("recDate"))
            ' Purchase's number columns come back as text; Employees gets its memo back
            Assert.AreEqual(GetType(String), JetTestDb.Query(buy, "SELECT CostCenter FROM Purchase").Columns(0).DataType)
            Assert.IsTrue(u.ColumnExists(main, "Employees", "recMemo"))
            ' MainSettings gets its primary key on SettingsID
            JetTestDb.Exec(main, "INSERT INTO MainSettings (SettingsID) VALUES (1)")
            ' The first insert succeeds. A second row with SettingsID 1 must raise OleDbException,
            ' which only happens if the update made SettingsID a key.
            Assert.Throws(Of OleDbException)(Sub() JetTestDb.Exec(main, "INSERT INTO MainSettings (SettingsID) VALUES (1)"))
        End Sub

        ''' <summary>The Purchasing update adds its columns once; later calls find PrintList and stop.</summary>
        <Test>
        Public Sub ApplyBuyUpdates_AddsThePrintColumns()
            ' The database is then created by relative name inside the fresh folder.
            JetTestDb.NewFolder()
            ' Special gets one row so that the new PrintList column has an existing row to read.
            Dim buy As String = JetTestDb.NewDb("ZalroZa.mdb",
                "CREATE TABLE Purchase (POID COUNTER PRIMARY KEY)",
                "CREATE TABLE Special (SpecialID COUNTER PRIMARY KEY, Title TEXT(50))",
                "CREATE TABLE POSetup (SetupID COUNTER PRIMARY KEY)",
                "INSERT INTO Special (Title) VALUES ('x')")
            Dim u As New evlaTia.clsUpdate
            ' Both calls must answer True: the first adds the columns, and the second finds
            ' PrintList and stops without failing.
            Assert.IsTrue(u.ApplyBuyUpdates(buy))
            Assert.IsTrue(u.ApplyBuyUpdates(buy))
            Dim special As DataTable = JetTestDb.Query(buy, "SELECT PrintList FROM Special")
            ' The existing row reads False rather than DBNull in the newly added column.
            Assert.AreEqual(False, special.Rows(0)("PrintList"))
            Assert.IsTrue(u.ColumnExists(buy, "POSetup", "Conditions"))
            Assert.IsTrue(u.ColumnExists(buy, "Purchase", "PrintConditions"))
        End Sub

    End Class

    ''' <summary>
    ''' Checks ACCSave and the reseeding of the Users counter against databases built by JetTestDb.
    ''' </summary>
    <TestFixture>
    Public Class JetTests

        ''' <summary>ACCSave (command-builder INSERT/UPDATE/DELETE with ? parameters) and a read back
        ''' with Jet date and Yes/No literals, with the Jet types the typed DataSets expect.</summary>
        <Test>
        Public Sub AccSave_WritesEditsInsertsAndDeletes_WithJetTypes()
            JetTestDb.NewFolder()
            ' Parts has one column of each Jet type in play: COUNTER, TEXT, YESNO, CURRENCY,
            ' DATETIME, MEMO and LONG.
            Dim conn As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\MCMain.mdb",
                "CREATE TABLE Parts (PartID COUNTER PRIMARY KEY, Description TEXT(50), Active YESNO, Cost CURRENCY, Added DATETIME, Notes MEMO, Qty LONG)",
                "INSERT INTO Parts (Description, Active, Cost, Added, Qty) VALUES ('Belt', Yes, 12.5, #1/2/2024#, 4)",
                "INSERT INTO Parts (Description, Active, Cost, Added, Qty) VALUES ('Filter', False, 3, #12/31/2023 10:30:00 PM#, 1)")
            Dim ds As New DataSet()
            Using c As New OleDbConnection(conn)
                Dim da As New OleDbDataAdapter("SELECT * FROM Parts ORDER BY PartID", c)
                da.Fill(ds, "Parts")
                Dim t As DataTable = ds.Tables("Parts")
                ' Fill maps YESNO to Boolean, CURRENCY to Decimal, DATETIME to Date and COUNTER to
                ' Integer. If the provider maps them otherwise, these asserts fail before any save
                ' is tried.
                Assert.AreEqual(GetType(Boolean), t.Columns("Active").DataType)
                Assert.AreEqual(GetType(Decimal), t.Columns("Cost").DataType)
                Assert.AreEqual(GetType(Date), t.Columns("Added").DataType)
                Assert.AreEqual(GetType(Integer), t.Columns("PartID").DataType)
                ' ACCSave gets one change of each kind. Row 0 is edited and row 1 deleted. A new
                ' row is added with Nothing for PartID, so the counter assigns it, and DBNull for
                ' Notes.
                t.Rows(0)("Cost") = 13.75D
                t.Rows(0)("Notes") = "checked"
                t.Rows(1).Delete()
                t.Rows.Add(Nothing, "Hose", True, 7D, New Date(2024, 5, 6), DBNull.Value, 2)
                ' ACCSave takes the DataSet, the adapter that filled it and the table name. It
                ' must answer True after writing the edit, the delete and the insert.
                Assert.IsTrue(evlaTia.modDBFunctions.ACCSave(ds, da, "Parts"))
            End Using

            ' The read back goes through Jet's own SQL, where & joins text and a Null Notes leaves
            ' the other parts unchanged. Belt has the filter's starting date and Hose a later one,
            ' and both are active, so ORDER BY Added gives Belt then Hose. The deleted Filter row
            ' would fail both conditions anyway.
            Dim back As DataTable = JetTestDb.Query(conn, "SELECT Description & ' (' & Notes & ')' AS Label, Cost FROM Parts WHERE Added >= #1/2/2024# AND Active = True ORDER BY Added")
            Assert.AreEqual(2, back.Rows.Count)
            Assert.AreEqual("Belt (checked)", back.Rows(0)("Label"))
            ' The edited cost comes back from the CURRENCY column as the Decimal 13.75.
            Assert.AreEqual(13.75D, back.Rows(0)("Cost"))
            ' Hose's Notes was DBNull, so its label is the description followed by empty
            ' parentheses.
            Assert.AreEqual("Hose ()", back.Rows(1)("Label"))
        End Sub

        ''' <summary>A row the database refuses makes ACCSave answer False; the next save answers for its own rows.</summary>
        <Test>
        Public Sub AccSave_AnswersFalseWhenARowIsRefused()
            JetTestDb.NewFolder()
            ' Code is a TEXT primary key, so the database refuses a second row with Code A.
            Dim conn As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\MCMain.mdb",
                "CREATE TABLE Codes (Code TEXT(10) PRIMARY KEY, Name TEXT(50))",
                "INSERT INTO Codes (Code, Name) VALUES ('A', 'Belt')")
            Dim ds As New DataSet()
            Using c As New OleDbConnection(conn)
                Dim da As New OleDbDataAdapter("SELECT * FROM Codes", c)
                da.Fill(ds, "Codes")
                ' This row repeats the key of the row already saved, so the insert fails inside
                ' ACCSave, and ACCSave answers False instead of throwing.
                ds.Tables("Codes").Rows.Add("A", "Filter")
                Assert.IsFalse(evlaTia.modDBFunctions.ACCSave(ds, da, "Codes"))
                ' The second save carries a new key, B. It must answer True for its own rows,
                ' whatever is left of the refused row in the table.
                ds.Tables("Codes").Rows.Add("B", "Hose")
                Assert.IsTrue(evlaTia.modDBFunctions.ACCSave(ds, da, "Codes"))
            End Using
            ' The file holds two rows, A and B; the refused Filter row never reached the database.
            Assert.AreEqual(2, JetTestDb.Query(conn, "SELECT * FROM Codes").Rows.Count)
        End Sub

        ''' <summary>012's start reseeds the Users counter (ALTER COLUMN UserID COUNTER(n)) to the
        ''' highest id + 1, so the next new user takes the number after the last one left.</summary>
        <Test>
        Public Sub ResetAuto_ReseedsTheUsersCounterAfterTheHighestId()
            JetTestDb.NewFolder()
            ' Users gets ids 1, 2 and 3, and then row 3 is deleted. COUNTER(40) sets the next id
            ' to 40, so without the reseed the next user would take 40.
            Dim conn As String = JetTestDb.NewDb("C:\Maintenance Coordinator ACC\MCMain.mdb",
                "CREATE TABLE Users (UserID COUNTER PRIMARY KEY, UserName TEXT(30))",
                "INSERT INTO Users (UserName) VALUES ('a')",
                "INSERT INTO Users (UserName) VALUES ('b')",
                "INSERT INTO Users (UserName) VALUES ('c')",
                "DELETE FROM Users WHERE UserID = 3",
                "ALTER TABLE Users ALTER COLUMN UserID COUNTER(40)")
            ' The program assembly is loaded by name and reached through reflection. SetValue and
            ' Invoke with Nothing as the target work only on Shared members. connMain is set
            ' before ResetAuto is invoked, and the result checked below comes from this test's
            ' database.
            Dim mc As Reflection.Assembly = Reflection.Assembly.Load("Maintenance Coordinator")
            mc.GetType("Maintenance_Coordinator.modGenModules").GetField("connMain").SetValue(Nothing, conn)
            mc.GetType("Maintenance_Coordinator.modMCStartup").GetMethod("ResetAuto").Invoke(Nothing, Nothing)

            Using c As New OleDbConnection(conn)
                c.Open()
                ' The parameter's name is only a label; OleDb fills the ? marker by position.
                Using cmd As New OleDbCommand("INSERT INTO Users (UserName) VALUES (?)", c)
                    cmd.Parameters.AddWithValue("@UserName", "d")
                    cmd.ExecuteNonQuery()
                End Using
                ' @@IDENTITY answers the counter value taken by the last insert on this
                ' connection. The highest id left is 2, so the reseed to 2 + 1 gives 3 instead of
                ' 40.
                Assert.AreEqual(3, New OleDbCommand("SELECT @@IDENTITY", c).ExecuteScalar())
            End Using
        End Sub

    End Class

End Namespace
