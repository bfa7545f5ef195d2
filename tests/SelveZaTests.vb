Imports System.IO
Imports System.Threading
Imports System.Data.OleDb

Namespace Tests

    ''' <summary>
    ''' Settings file, connections dialog and rights of 008 selveZa, through clsModules as the programs call it.
    ''' </summary>
    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class SelveZaTests

        ''' <summary>
        ''' Expected main connection string on a first run. The other databases are expected at the
        ''' same string with "MCMain" replaced, for example by "MCWork" for the work database or
        ''' "BellaVel" for the one read through getSafety.
        ''' </summary>
        Private Const DefaultMain As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Maintenance Coordinator ACC\MCMain.mdb"

        ''' <summary>A fresh working folder holding the default settings file and databases (the first-run box answered).</summary>
        Friend Shared Function NewDataFolder() As clsModulesSetup
            MainDialogs.NewWorkFolder("selveza")
            ' No handler is passed, so the dialogs shown here are only recorded in Captions. The
            ' first-run box is expected to be the only caption.
            Using d As New MainDialogs(Nothing)
                Dim m As New selveZa.clsModules
                ' The empty argument is what every test passes. On a fresh folder this call is
                ' what writes the default settings file that later starts read back.
                m.GetConnections("")
                ' Captions is copied into a list while the dialog recorder is still alive, before
                ' the Using block disposes it.
                Return New clsModulesSetup With {.Modules = m, .Captions = d.Captions.ToList()}
            End Using
        End Function

        ''' <summary>
        ''' Bundles the modules object with the captions recorded during the first start, so a test
        ''' can check both.
        ''' </summary>
        Friend Class clsModulesSetup
            Public Modules As selveZa.clsModules
            Public Captions As List(Of String)
        End Class

        <Test>
        Public Sub ConnectionsAreReadAtStartWithDefaultsOnFirstRun()
            ' A second instance below reads the file this first start wrote.
            Dim first = NewDataFolder()
            Assert.AreEqual(DefaultMain, first.Modules.getMaindb)
            Assert.AreEqual({"Open Settings"}, first.Captions.ToArray())
            ' stored scrambled, read back unscrambled by the next start without a message
            Dim raw As String = File.ReadAllText("C:\Maintenance Coordinator ACC\Mcset.set")
            ' The stored text is checked against sScramble of the same string, so this holds
            ' whatever scrambling sScramble applies.
            Assert.IsTrue(raw.Contains(selveZa.sScramble(DefaultMain)))
            ' A second start in the same folder must find the file: GetConnections returns 1 and
            ' no dialog caption is recorded.
            Using d As New MainDialogs(Nothing)
                Dim m As New selveZa.clsModules
                Assert.AreEqual(1, m.GetConnections(""))
                Assert.AreEqual(DefaultMain.Replace("MCMain", "BellaVel"), m.getSafety)
                Assert.AreEqual(0, d.Captions.Count)
            End Using
        End Sub

        <Test>
        Public Sub ConnectionsEditedInTheDialogAreSavedAndReadBack()
            NewDataFolder()
            ' CreateConnection turns the bare path into a connection string, so the saved value is
            ' compared in the same form getMaindb returns.
            Dim edited As String = selveZa.CreateConnection("C:\Maintenance Coordinator ACC\Other.mdb")
            ' Starts as OK, so reading None afterwards proves the Close-then-Cancel path reset the
            ' form's result.
            Dim afterCancel As DialogResult = DialogResult.OK
            Using d As New MainDialogs(Function(f)
                                           If TypeOf f Is selveZa.frmConnections Then
                                               CType(MainDialogs.Part(f, "txtMainDB"), Control).Text = edited
                                               ' Setting Text directly raises no key event. The
                                               ' non-public key-press handler is therefore found by
                                               ' reflection and called with Nothing for both of its
                                               ' arguments.
                                               f.GetType().GetMethod("txtMainDB_KeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {Nothing, Nothing})
                                               ' Close, then Cancel in the prompt: the result goes back to None, so the form stays open
                                               CType(MainDialogs.Part(f, "btnClose"), Button).PerformClick()
                                               afterCancel = f.DialogResult
                                               CType(MainDialogs.Part(f, "btnAccept"), Button).PerformClick()
                                               Return True
                                           End If
                                           ' Answering the "Accept Changes" prompt with Cancel is
                                           ' what leaves the form open after btnClose. btnAccept
                                           ' then saves the edit.
                                           If f.Text = "Accept Changes" Then f.DialogResult = DialogResult.Cancel : Return True
                                           Return False
                                       End Function)
                ' ShowConnections with False returns 1 after the accepted edit. "Changes Made" is
                ' expected among the recorded captions.
                Assert.AreEqual(1, New selveZa.clsModules().ShowConnections(False, ""))
                Assert.Contains("Accept Changes", d.Captions)
                Assert.AreEqual(DialogResult.None, afterCancel)
                Assert.Contains("Changes Made", d.Captions)
            End Using
            Dim m As New selveZa.clsModules
            m.GetConnections("")
            ' A fresh instance reads the settings file again, so the edited main string must have
            ' been written to disk. The work database, left unedited, keeps its default.
            Assert.AreEqual(edited, m.getMaindb)
            Assert.AreEqual(DefaultMain.Replace("MCMain", "MCWork"), m.getWOdb)
        End Sub

        <Test>
        Public Sub SingleUserAcceptOfANetworkPathKeepsTheDialogOpen()
            NewDataFolder()
            ' Starts as Cancel, so None afterwards shows btnAccept refused the UNC path and reset
            ' the result instead of closing the form.
            Dim afterAccept As DialogResult = DialogResult.Cancel
            Using d As New MainDialogs(Function(f)
                                           If TypeOf f Is selveZa.frmConnections Then
                                               CType(MainDialogs.Part(f, "txtMainDB"), Control).Text = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\server\share\MCMain.mdb"
                                               CType(MainDialogs.Part(f, "btnAccept"), Button).PerformClick()
                                               afterAccept = f.DialogResult
                                               CType(MainDialogs.Part(f, "btnClose"), Button).PerformClick()
                                               Return True
                                           End If
                                           Return False
                                       End Function)
                ' With True as the first argument, the network path is rejected with "Invalid
                ' Settings", and closing the form yields a return value of 2.
                Assert.AreEqual(2, New selveZa.clsModules().ShowConnections(True, ""))
                Assert.Contains("Invalid Settings", d.Captions)
            End Using
            Assert.AreEqual(DialogResult.None, afterAccept)
        End Sub

        ''' <summary>Adds a user to the main database after the schema updates the programs apply at start.</summary>
        Friend Shared Function AddUser(ByVal conn As String, ByVal name As String, ByVal password As String, ByVal levels As String, ByVal level As Short) As Integer
            Dim u As New evlaTia.clsUpdate
            ' The work, ZalroZa and IxreRix database strings are derived by replacing "MCMain" in
            ' conn. This means conn must contain that text.
            u.ApplyUpdate(conn, conn.Replace("MCMain", "MCWork"), conn.Replace("MCMain", "ZalroZa"), False, conn.Replace("MCMain", "IxreRix"))
            Using cn As New OleDbConnection(conn)
                cn.Open()
                ' OleDb binds "?" placeholders by position, not by name. The AddWithValue calls
                ' must therefore stay in column order.
                Dim cmd As New OleDbCommand("INSERT INTO Users (UserName, UPassword, SLevels, ULevel) VALUES (?, ?, ?, ?)", cn)
                cmd.Parameters.AddWithValue("@UserName", name)
                cmd.Parameters.AddWithValue("@UPassword", password)
                cmd.Parameters.AddWithValue("@SLevels", levels)
                cmd.Parameters.AddWithValue("@ULevel", level)
                cmd.ExecuteNonQuery()
                ' The id is looked up by name. With duplicate names, ExecuteScalar returns the
                ' first matching row's UserID.
                Dim id As New OleDbCommand("SELECT UserID FROM Users WHERE UserName = ?", cn)
                id.Parameters.AddWithValue("@UserName", name)
                Return CInt(id.ExecuteScalar())
            End Using
        End Function

        <Test>
        Public Sub ModuleRightsAreReadFromTheUsersLevels()
            NewDataFolder()
            ' Inventory is module 3: its 20 rights start at character 60
            Dim levels As String = StrDup(59, "0") & "01101000000000000000" & StrDup(40, "0")
            Dim id As Integer = AddUser(DefaultMain, "CLERK", "X", levels, 2)
            Assert.AreEqual("01101000000000000000", New selveZa.clsModules().GetModuleRights(id.ToString(), selveZa.clsModules.ModuleNo.Inventory, ""))
            ' an id that is no user gets no rights
            Assert.IsFalse(New selveZa.clsModules().GetModuleRights((id + 1).ToString(), selveZa.clsModules.ModuleNo.Inventory, "").Contains("1"))
            ' nor through the module's own start: under the runner its argument line names no user
            Dim inv As Type = GetType(LanbeRex.frmMainParts).Assembly.GetType("LanbeRex.modInventory")
            ' Snapshots the module's public fields before MainStartup changes them. They are
            ' restored in Finally so later tests see the original values.
            Dim saved = inv.GetFields().ToDictionary(Function(f) f, Function(f) f.GetValue(Nothing))
            Dim conn As String = zalsaRex.modLookups.connMain
            Try
                ' connMain is cleared so the module's start runs without the shared main
                ' connection. It is put back in Finally.
                zalsaRex.modLookups.connMain = ""
                inv.GetMethod("MainStartup").Invoke(Nothing, Nothing)
                Assert.IsFalse(CStr(inv.GetField("UserModRights").GetValue(Nothing)).Contains("1"))
                Assert.IsFalse(CBool(inv.GetField("Rt_Edit").GetValue(Nothing)))
            Finally
                zalsaRex.modLookups.connMain = conn
                For Each f In saved : f.Key.SetValue(Nothing, f.Value) : Next
            End Try
        End Sub

        <Test>
        Public Sub AdministratorLevelGivesAllRights()
            NewDataFolder()
            ' Every level character is "N". The rights expected below therefore come from level 1
            ' alone, not from the levels string.
            Dim id As Integer = AddUser(DefaultMain, "BOSS", "X", StrDup(120, "N"), 1)
            Dim m As New selveZa.clsModules
            ' With level 1, all 20 rights of module 3 come back as "Y".
            Assert.AreEqual(StrDup(20, "Y"), m.GetUserRights(id.ToString(), DefaultMain, 3))
            ' isSystemAdmin is read after GetUserRights on the same instance, so it depends on
            ' that call having run first.
            Assert.IsTrue(m.isSystemAdmin)
        End Sub

    End Class
End Namespace
