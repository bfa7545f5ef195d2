' Loads the database connection settings that the rest of the program reads from shared module
' fields, keeps a count of connected users, and decides access to numbered modules. GetMCSet fills
' the conn* strings, DemoMode and UserUID from selveZa.clsModules, but only while connMain is
' still blank. GetDBPaths reads the first fixed-length DatabasePathsFile record of MCSet.set under
' RunPath(); when the file has no complete record, it writes default connection strings there.
' AddMinusUser reads the Authorized count of one MainSettings row through MainDataReader, then
' writes the changed count back through an adapter on MainConnect(). The three module checks test
' the character at position ModuleNo of ActFile.ModKey1.
Option Explicit On

Imports System.IO
Module modGenModules
    Public DBPaths As DatabasePathsFile
    ''' <summary>
    ''' Every string field is fixed-width, so Len(DBPaths) is constant and one structure fills
    ''' exactly one Random-mode record; changing a width or adding a field changes the record length
    ''' and how existing MCSet.set files are read.
    ''' </summary>
    Structure DatabasePathsFile
        <VBFixedString(300)> Public MainDB As String
        <VBFixedString(300)> Public WorkDB As String
        <VBFixedString(300)> Public BuyDB As String
        <VBFixedString(300)> Public UserDB As String
        <VBFixedString(300)> Public ProDB As String
        <VBFixedString(300)> Public Future1 As String
        <VBFixedString(300)> Public Future2 As String

        <VBFixedString(30)> Public UserUID As String
        Public IsDemo As Boolean
        Public RemoteWO As Boolean
        Public Future3 As Boolean
        Public Future4 As Boolean
    End Structure
    ''' <summary>
    ''' A blank connMain means the settings have not been loaded yet; GetMCSet relies on this.
    ''' </summary>
    Public connMain As String = "", connWork As String = "", connBuy As String = "", connUser As String = "", connIssues As String = "", connSafety As String = ""
    Public UserUID As String = ""

    Public Sub GetMCSet()
        Dim strPath As String
        ' Loading happens once per process, as long as it yields a non-blank main connection;
        ' otherwise every later call tries again.
        If Trim(connMain) = "" Then
            Dim MCData As selveZa.clsModules = New selveZa.clsModules
            strPath = MCData.GetAppDataPath & "\MCSet.set"
            ' The fields change only when GetConnections returns 1; any other result leaves them
            ' blank.
            If MCData.GetConnections("") = 1 Then
                connMain = Trim(MCData.getMaindb)
                connWork = Trim(MCData.getWOdb)
                connBuy = Trim(MCData.getPOdb)
                connUser = Trim(MCData.getUserdb)
                connIssues = Trim(MCData.GetIssues)
                connSafety = Trim(MCData.GetSafety)
                DemoMode = MCData.getDemoMode
                UserUID = MCData.getUserUID
            End If
            MCData = Nothing
        End If
    End Sub
    ''' <summary>
    ''' The folder of the executables, without a trailing separator.
    ''' </summary>
    Public Function AppPath() As String ' Path to executables
        AppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function
    Public Sub GetDBPaths()
        Dim fnum As Integer, DataFile As String, strl As Integer
        Dim dbSize As Integer, NumRecs As Integer = 0

        DataFile = RunPath() & "\MCSet.set"
        ' The byte length of the whole structure is used as the record length, so record 1 is
        ' exactly one DatabasePathsFile.
        strl = Len(DBPaths)
        fnum = FreeFile()
        Try
            FileOpen(fnum, DataFile, OpenMode.Random, , , strl)
            dbSize = CInt(LOF(fnum))
            ' Counts only complete records: a file 1.5 records long gives 1, and an empty or
            ' just-created file gives 0.
            NumRecs = CInt(Fix(dbSize / strl))
            If NumRecs > 0 Then
                FileGet(fnum, DBPaths, 1)
            Else
                ' With no stored record, default connection strings are built and saved as record
                ' 1 so the next run reads them back; the other fields are written as DBPaths
                ' currently holds them.
                DBPaths.MainDB = modMCStartup.BuildConnection("C:\Maintenance Coordinator ACC\MCMain.mdb")

                DBPaths.WorkDB = modMCStartup.BuildConnection("C:\Maintenance Coordinator ACC\MCWork.mdb")

                DBPaths.BuyDB = modMCStartup.BuildConnection("C:\Maintenance Coordinator ACC\ZalroZa.mdb")

                DBPaths.UserDB = modMCStartup.BuildConnection("C:\Maintenance Coordinator ACC\Personal.mdb")

                DBPaths.ProDB = modMCStartup.BuildConnection("C:\Maintenance Coordinator ACC\ObmeRel.mdb")
                FilePut(fnum, DBPaths, 1)
            End If
            FileClose(fnum)
        Catch ex As Exception
            ' On any error the record may be partly read or unwritten; the error is shown and the
            ' file is closed.
            MessageBox.Show(ErrorToString(), "Open Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FileClose(fnum)
        End Try
    End Sub
    Public Sub LaunchApp(ByVal App_Path As String)
        Try
            ' A failure to start, such as a missing file, is shown together with the path that was
            ' tried.
            Process.Start(App_Path, "5496None")
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & App_Path, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Function AddMinusUser(ByVal AddUser As Boolean, Optional ByVal ResetZero As Boolean = False) As Integer
        AddMinusUser = 0
        Dim myConnection As String
        Dim MainAdapt As System.Data.OleDb.OleDbDataAdapter
        Dim daRow As DataRow
        Dim MainDS As MCMainDataSet
        Dim MainSql, RecUID As String
        Dim cb As OleDb.OleDbCommandBuilder
        Dim MainReader As OleDb.OleDbDataReader
        ' This fixed key picks the single settings row, both in the query and in Rows.Find below.
        Dim CompUID As Guid = New Guid("5AAAAAAA-CCCC-CCCC-DDDD-1EEEEEEEEEEE")
        MainSql = "SELECT * FROM MainSettings WHERE SettingsID = '" & CompUID.ToString & "' ORDER BY Company"
        Dim Auths As Integer = 0
        ' If MainDataReader returns Nothing, HasRows throws inside the Try, so the catch returns 0
        ' without closing anything.
        MainReader = MainDataReader(MainSql)
        Try
            If MainReader.HasRows = True Then
                MainReader.Read()
                If IsDBNull(MainReader.Item("Authorized")) = False Then
                    Auths = CInt(MainReader.Item("Authorized"))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "New User Login", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If MainReader IsNot Nothing Then MainReader.Close()
            Return 0
        End Try
        MainReader.Close()
        ' Worked example: Authorized 3 with AddUser False gives 2; Authorized 0 with AddUser False
        ' gives -1, which is clamped to 0; ResetZero forces 0 in every case.
        If AddUser = True Then
            Auths += 1
        Else
            Auths -= 1
        End If
        If Auths < 1 Then
            Auths = 0
        End If
        If ResetZero = True Then Auths = 0
        myConnection = MainConnect()

        MainAdapt = New System.Data.OleDb.OleDbDataAdapter(MainSql, myConnection) ' Main indicator
        MainDS = New MCMainDataSet
        Try
            MainAdapt.Fill(MainDS, "MainSettings")
            RecUID = CompUID.ToString
            ' Rows.Find searches by the table's primary key in MCMainDataSet; a missing row leaves
            ' daRow Nothing, and the resulting exception is shown as a save error.
            daRow = MainDS.Tables("MainSettings").Rows.Find(RecUID)
            daRow.BeginEdit()
            daRow.Item("Authorized") = Auths
            daRow.EndEdit()
            ' The builder derives the UPDATE statement from MainSql, which needs the key column in
            ' that SELECT.
            cb = New OleDb.OleDbCommandBuilder(MainAdapt)
            MainAdapt.UpdateCommand = cb.GetUpdateCommand
            MainAdapt.Update(MainDS, "MainSettings")
            MainDS.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Connected Users", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        ' The adjusted count is returned even if the save above failed.
        AddMinusUser = Auths
    End Function
    ''' <summary>
    ''' Mid is 1-based; a position past the key's end gives "", which denies access. Example:
    ''' ModKey1 "YNY" with ModuleNo 2 reads "N", so the user sees the denial message and gets False.
    ''' </summary>
    Public Function CheckModulePurchased(ByVal ModuleNo As Short) As Boolean
        CheckModulePurchased = True
        Dim kstr As String = Trim(ActFile.ModKey1)
        If Mid(kstr, ModuleNo, 1) <> "Y" Then
            MessageBox.Show("Sorry but the selected module was not purchased. Access is denied.", "Run Module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CheckModulePurchased = False
        End If
    End Function
    ''' <summary>
    ''' Silent check: true only for a purchased module where HasRights passes at level 0 or, failing
    ''' that, at level 1.
    ''' </summary>
    Public Function CheckCanShow(ByVal ModuleNo As Short) As Boolean
        CheckCanShow = False
        If Check_if_Purchased(ModuleNo) = True Then
            If modDemoSecurity.HasRights(ModuleNo, 0, modDemoSecurity.UserRights) = True Then
                CheckCanShow = True
            Else
                CheckCanShow = modDemoSecurity.HasRights(ModuleNo, 1, modDemoSecurity.UserRights)
            End If
        End If
        If ModuleNo = modMCStartup.mMobile Then
        End If
    End Function
    ''' <summary>
    ''' Same test as CheckModulePurchased, but without showing a message.
    ''' </summary>
    Public Function Check_if_Purchased(ByVal ModuleNo As Short) As Boolean
        Check_if_Purchased = False
        Dim kstr As String = Trim(ActFile.ModKey1)
        If Mid(kstr, ModuleNo, 1) = "Y" Then
            Check_if_Purchased = True
        End If
    End Function
End Module
