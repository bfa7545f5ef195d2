' Starts the maintenance application and holds its process-wide state: the demo flag, the user
' name, the rights strings, the button assignment arrays and the module id constants. MainStart
' calls GetMCSet for the connection strings, applies database updates, and reseeds the Users
' counter with ResetAuto. It then chooses between demo and full mode and shows the demo, splash or
' login form, or signs in the Windows user through DoWinUser. The remaining routines build Jet
' connection strings, write a default MainSettings row, save DataSet tables through
' OleDbCommandBuilder-generated commands, and reset demo dates kept in the registry.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Math
Imports DevExpress.XtraEditors
Imports zalnoVio.ClsWorkOrder

Module modMCStartup

    Public ActFeedback As Boolean = False

    Public ModuleNo As Object = 7000  '3000 WO / 4000 WO / 5000 Bld WO / 6000 PrevSc / 7000 MC / 8000 MC Mobile

    Public DemoMode As Boolean = True

    Public UserUID As String

    Public rt_Admin As Object = 0
    Public rt_AMenu As Object = 1
    Public rt_Users As Object = 2
    Public rt_Settings As Object = 3
    Public rt_DBSet As Object = 4
    Public rt_Import As Object = 5

    ''' <summary>
    ''' Arrays declared with an upper bound of 30 hold 31 elements, indexes 0 to 30; the demo button
    ''' routines start filling at index 1.
    ''' </summary>
    Public ButAssign(30) As Short

    Public UserName As String = "No Current User"
    Public PasswordOn As Boolean = False
    Public PassUseWin As Boolean = False
    Public WinUserName As String = ""

    Public PurchasedButtons(30) As String
    Public UserButtons(30) As String

    Public PurchasedModule(30) As Short

    Public NoButtons As Short
    Public PurchasedCnt As Short
    Public UserButCnt As Short
    Public strButtons As String

    ''' <summary>
    ''' Module ids 1 to 18 are the values the demo button routines place into ButAssign slots.
    ''' </summary>
    Public mScheduler As Short = 1
    Public mRequests As Short = 2
    Public mParts As Short = 3
    Public mAssets As Short = 4
    Public mBuy As Short = 5
    Public mVendors As Short = 6
    Public mPersonal As Short = 7
    Public mEmployees As Short = 8
    Public mTools As Short = 9
    Public mTrain As Short = 10
    Public mReports As Short = 11
    Public mProjects As Short = 12
    Public mForms As Short = 13
    Public mMIssues As Short = 14
    Public mGIssues As Short = 15
    Public mProperties As Short = 16
    Public mSafety As Short = 17
    Public mMobile As Short = 18
    Public mUpgrade As Short = 50
    Public mImport As Short = 54

    ''' <summary>
    ''' The LOAD_APPLICATION label lets a successful activation in frmDemo rerun the whole sequence,
    ''' so settings are reloaded and updates reapplied with the new activation state.
    ''' </summary>
    Public Sub MainStart()
LOAD_APPLICATION:
        ' Each pass begins in demo state; only the developer Yes path, Check_if_Demo or the Yes
        ' button clears it.
        DemoMode = True

        'GET CONNECTION STRING
        GetMCSet()

        ' Database updates are applied before anything else reads the tables, using the connection
        ' strings loaded just above.
        Dim u As New evlaTia.clsUpdate
        u.ApplyUpdate(connMain, connWork, connBuy, False, connIssues)
        u.ApplyBuyUpdates(connBuy)
        u = Nothing

        ' ResetAuto reads connMain, so it has to run after GetMCSet.
        ResetAuto()

        WinUserName = Environment.UserName

        ' 2 is the value of DialogResult.Cancel, so a run without the DevUser argument follows the
        ' same path as choosing Cancel: normal activation checks.
        Dim UseSet As Integer = 2
        ' Command() returns the command-line arguments as one string, so the argument must be
        ' exactly DevUser.
        If Command() = "DevUser" Then
            ActFile.SingleUser = True
            ActFile.Company = "Sample Apartments"
            ActFile.Address1 = "100 Example Street"
            ActFile.Address2 = "Sample City, CA 90000"
            DemoMode = False

            Dim cmsg As String = "You are running in the programming enviroment. You have the following options:" & vbCrLf & vbCrLf
            cmsg &= "Click: " & vbCrLf
            cmsg &= "YES - To run the application will full rights" & vbCrLf & vbCrLf
            cmsg &= "NO - To reset demo mode, including resetting the dates and registry settings" & vbCrLf & vbCrLf
            cmsg &= "CANCEL - Run as a normal executable, reading activation file, etc."
            ' The result is compared as an integer: Yes is 6, No is 7, Cancel is 2.
            UseSet = CInt(MessageBox.Show(cmsg, "Programming Enviroment", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information))
            ' No resets the stored demo dates and forces demo mode.
            If UseSet = 7 Then
                ResetDemoDates()
                DemoMode = True
            End If
        End If

        ' Every run starts with full rights (600 '1' flags and 20 module flags); DoWinUser or the
        ' login form may replace them afterwards.
        UserRights = StrDup(600, "1")
        If DemoMode = True Then
            strUserUid = "DemoMode"
        Else
            strUserUid = "FullRights"
        End If
        UserModuleRights = StrDup(20, "1")

        PasswordOn = IsPasswordOn()

        ' Only the Cancel or normal path asks Check_if_Demo; after No, DemoMode stays True.
        If UseSet = 2 Then DemoMode = Check_if_Demo()
        If UseSet = 6 Then
            ' Yes sets all 19 module flags to Y and skips every dialog.
            ActFile.ModKey1 = StrDup(19, "Y")
            ButtonsPurchased(True)
            DemoMode = False
        Else
            If DemoMode = True Then
                ' frmDemo reports through Tag: "Activated" restarts at LOAD_APPLICATION,
                ' "Standard" enables the first 7 flags, and any other value enables the first 18.
                frmDemo.ShowDialog()
                If frmDemo.Tag = "Activated" Then
                    GoTo LOAD_APPLICATION
                ElseIf frmDemo.Tag = "Standard" Then
                    ActFile.ModKey1 = "YYYYYYYNNNNNNNNNNNN"
                Else
                    ActFile.ModKey1 = "YYYYYYYYYYYYYYYYYYN"
                End If
                frmDemo.Dispose()
            Else
                ' In full mode, no password shows the splash screen; with passwords on, either the
                ' login form or automatic Windows sign-in is used.
                If PasswordOn = False Then
                    frmSplash.ShowDialog()
                    frmSplash.Dispose()
                Else
                    If PassUseWin = False Then   'display the login screen
                        frmLogin.ShowDialog()
                        frmLogin.Dispose()
                    Else        'automatic login using windows user id
                        DoWinUser()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Matches the Windows user name against Users.UserName; on a match it loads SLevels as the
    ''' rights string and UserID, otherwise it warns the user and falls back to frmLogin.
    ''' </summary>
    Private Sub DoWinUser()
        Dim sSql, sCnn As String
        Dim sCmd As OleDbCommand
        Dim scramuser As String

        ' Names are compared in scrambled form, so the trimmed, upper-cased Windows name is passed
        ' through DScramble before the lookup.
        scramuser = DScramble(UCase(Trim(WinUserName)))

        sSql = "SELECT * FROM Users WHERE UserName = ?"
        sCnn = connMain
        Dim dbCon As New OleDbConnection(sCnn)
        dbCon.Open()
        sCmd = New OleDbCommand(sSql, dbCon)
        ' OleDb binds ? placeholders by position, so the parameter name is only a label and the
        ' order of parameters is what counts.
        sCmd.Parameters.AddWithValue("@UserName", UCase(scramuser))
        Dim myreader As OleDbDataReader = sCmd.ExecuteReader
        With myreader
            If .HasRows = True Then
                ' Only the first matching row is read.
                .Read()
                Dim strMsg As String = "Welcome " & WinUserName & ", you are logged in to Maintenance Coordinator ACC."
                MessageBox.Show(strMsg, "Maintenance Coordinator", MessageBoxButtons.OK, MessageBoxIcon.Information)
                UserRights = CStr(.Item("SLevels"))
                strUserUid = CStr(.Item("UserID").ToString)
                ' Module rights are the first 20 characters of the rights string; Mid returns the
                ' whole string when it is shorter.
                UserModuleRights = Mid(UserRights, 1, 20)

                .Close()    'cleanup
                dbCon.Close()
            Else
                Dim strMsg As String = "The Windows user login could not be verified. Please login normally." & vbCrLf & vbCrLf & "Windows User: " & WinUserName
                MessageBox.Show(strMsg, "Login", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                .Close()    'cleanup
                dbCon.Close()
                frmLogin.ShowDialog()
                frmLogin.Dispose()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds one default row in a typed MCMainDataSet and inserts it into the MainSettings table;
    ''' returns True only when the database insert succeeds.
    ''' </summary>
    Public Function CreateMainSettings() As Boolean
        'Defaults

        Dim strAddress As String = "ABC Company" & vbCrLf & "123 South Main Street" & vbCrLf & "My City, MyState 90000" & vbCrLf & "677-776-0132"
        Dim strTerms As String = "Please include our Purchase Order Number on all invoices and other documents relating to this Purchase Order. "
        Dim strSignature As String = "Approvals:" & vbCrLf & vbCrLf & "__________   __________   __________"
        Dim pHdr As Integer = System.Drawing.Color.LightBlue.ToArgb
        Dim pRows As Integer = System.Drawing.Color.LightGray.ToArgb

        Dim success As Boolean = False
        Dim da As OleDbDataAdapter
        Dim row As DataRow
        Dim ds As MCMainDataSet = New MCMainDataSet
        Dim cb As OleDbCommandBuilder

        ' NewRow gives a row with the table's columns, but it stays outside the table until
        ' Rows.Add.
        row = ds.Tables("MainSettings").NewRow()

        row.BeginEdit()
        Try
            With row
                .Item("Company") = "ABC Maintenance Co"
                .Item("Address1") = "1234 Main Street"
                .Item("Address2") = ""
                .Item("City") = "My Township"
                .Item("Region") = "CA"
                .Item("Postal") = "000000"
                .Item("PWOn") = False
                .Item("Telephone") = "555-010-0100"
                .Item("FaxNo") = "555-010-0101"
                .Item("TaxID") = ""
                .Item("WebSite") = "www.company.example"
                .Item("Email") = "sales@company.example"
                ' Options starts as 50 '1' characters.
                .Item("Options") = "11111111111111111111111111111111111111111111111111"
                .Item("ConserveInk") = False
                .Item("ThemeColor") = ""
                .Item("UseAutoEmail") = False
                .Item("UseOutlook") = False
                .Item("AutoExportType") = 0
                .Item("AutoWOTypes") = 0
                .Item("AutoEmailTo") = "0"
                .Item("AutoIncludeSafety") = False
                .Item("AutoIncludeIssues") = False
            End With
            row.EndEdit()
            ds.Tables("MainSettings").Rows.Add(row)
        Catch ex As Exception
            ' The save below still runs after a failure here, and its outcome decides the return
            ' value.
            MessageBox.Show(ex.Message, "Create Main Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            success = False
        End Try

        Try
            Dim strConn As String = MainConnect()
            ' Selecting every column lets OleDbCommandBuilder derive an INSERT matching the table;
            ' Update then sends each added row as an INSERT.
            Dim strSQL As String = "SELECT * FROM MainSettings "
            da = New OleDbDataAdapter(strSQL, strConn)
            cb = New OleDbCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand()
            da.Update(ds, "MainSettings")
            ' AcceptChanges marks the row unchanged so the same DataSet would not insert it again.
            ds.AcceptChanges()
            success = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create PO Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            success = False
        End Try

        Return success
    End Function

    ''' <summary>
    ''' Lets the developer re-enter two dates, each stored scrambled through SaveSetting (registry
    ''' under the VB and VBA Program Settings key); a blank or cancelled InputBox leaves the stored
    ''' value unchanged.
    ''' </summary>
    Private Sub ResetDemoDates()
        Dim msg As String = "To reset the date, enter the new date in the space provided and click OK." & vbCrLf & vbCrLf & "Please use this format: 'mm/dd/yyyy'"
        Dim ActDate As Date = Now
        Dim loadDate As String = FormatDateTime(Now, DateFormat.ShortDate)
        Dim response As String = ""
        Dim tempraw As String = ""

        tempraw = GetSetting("READER", "Settings", "Key447", DScramble(loadDate))

        response = InputBox("Reset Demo Date. " & msg, "Reset Demo Date", loadDate)
        If Not Trim(response) = "" Then
            SaveSetting("READER", "Settings", "Key447", DScramble(response))
        End If

        ' The stored activation date is unscrambled to prefill the second prompt.
        tempraw = DUnScramble(GetSetting("Adobe PDF", "Settings", "Key447", CStr(ActDate)))
        response = InputBox("Reset Activation Date. " & msg, "Reset Activation Date", tempraw)
        If Not Trim(response) = "" Then
            SaveSetting("Adobe PDF", "Settings", "Key447", DScramble(response))
        End If
    End Sub

    ''' <summary>
    ''' Stores today's short date, scrambled, as the demo start and writes 8888 to a second key; the
    ''' user must restart for it to take effect.
    ''' </summary>
    Public Sub ResetDemo()
        Dim loadDate As String = FormatDateTime(Now, DateFormat.ShortDate)
        SaveSetting("READER", "Settings", "Key447", DScramble(loadDate))
        MessageBox.Show("The demo date has been reset to start as of today. Exit and Restart", "Reset Demo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        SaveSetting("PKZip", "Allow", "Zip", "8888")
    End Sub

    ''' <summary>
    ''' Sets NoButtons to 8, fills ButAssign slots 1 to 12 with module ids 1 to 7 and the value 55,
    ''' sets strButtons, gives ModKey1 seven Y flags, then calls ButtonsPurchased(True).
    ''' </summary>
    Private Sub DemoStandardButtons()
        NoButtons = 8
        ButAssign(1) = 1
        ButAssign(2) = 2
        ButAssign(3) = 55
        ButAssign(4) = 3
        ButAssign(5) = 4
        ButAssign(6) = 55
        ButAssign(7) = 5
        ButAssign(8) = 6
        ButAssign(9) = 55
        ButAssign(10) = 7
        ButAssign(11) = 55
        ButAssign(12) = 55
        strButtons = "00102000304000506000755000000000000000000"
        ActFile.ModKey1 = "YYYYYYYNNNNNNNNNNNNN"
        ButtonsPurchased(True)
    End Sub

    ''' <summary>
    ''' Slots 1 to 16 get their own index as module id; slot 17 gets 18 (mMobile), skipping 17, and
    ''' slot 18 gets 55.
    ''' </summary>
    Private Sub DemoProfessionalButtons()
        NoButtons = 18
        Dim I As Short = 0
        For I = 1 To 15
            ButAssign(I) = I
        Next
        ButAssign(16) = 16
        ButAssign(17) = 18
        ButAssign(18) = 55
        strButtons = "001020304050607080910111213141500161755"
        ActFile.ModKey1 = "YYYYYYYYYYYYYYYYYYN"
        ButtonsPurchased(True)
    End Sub

    ''' <summary>
    ''' Returns a Jet 4.0 OLE DB string for an Access file, e.g. C:\Data\MC.mdb gives
    ''' "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Data\MC.mdb".
    ''' </summary>
    Public Function BuildConnection(ByVal DBPath As String) As String

        Dim thisPC As String = My.Computer.Name

        Dim strConnect As String = ""
        strConnect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPath
        Return strConnect

    End Function

    Public Function MyDocsPath() As String
        ' Personal is the user's Documents folder.
        Return Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    End Function

#Region " Access Interface "

    ''' <summary>
    ''' Generates UPDATE, INSERT and DELETE commands from the adapter's SelectCommand; update and
    ''' delete need a primary key in the selected table, and any error is only shown, not rethrown.
    ''' </summary>
    Public Sub ACCUpdate(ByVal da As OleDbDataAdapter)
        Try
            Dim cb As OleDbCommandBuilder
            cb = New OleDbCommandBuilder(da)
            da.UpdateCommand = cb.GetUpdateCommand
            da.InsertCommand = cb.GetInsertCommand
            da.DeleteCommand = cb.GetDeleteCommand
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Build Update Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the named table from the main database into the given DataSet, then writes pending
    ''' changes back with builder-generated commands.
    ''' </summary>
    Public Function ACCSave2(ByVal ds As DataSet, ByVal tblName As String) As Boolean
        On Error GoTo EndFunc

        Dim s As String
        Dim success As Boolean
        Dim strConn As String = MainConnect()
        Dim strSQL As String = "SELECT * FROM " & tblName

        Dim da As New OleDbDataAdapter(strSQL, strConn)
        da.Fill(ds, tblName)
        success = False
        Dim cb As New OleDbCommandBuilder(da)
        da.UpdateCommand = cb.GetUpdateCommand
        da.InsertCommand = cb.GetInsertCommand
        da.DeleteCommand = cb.GetDeleteCommand
        da.Update(ds, tblName)
        ds.AcceptChanges()
        success = True

        ' Returning here on success keeps execution out of the EndFunc handler.
        Return success
EndFunc:
        success = False
        Dim strerr As String = Err.Description & vbCrLf & vbCrLf & tblName & vbCrLf & vbCrLf
        MessageBox.Show(strerr, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ' Abort and Ignore both return False; Retry makes Resume rerun the statement that raised
        ' the error.
        Dim i As Short = CShort(MessageBox.Show(strerr, "ACCSave Data", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error))
        If i = DialogResult.Abort Then
            Return success
        ElseIf i = DialogResult.Ignore Then
            Return success
        Else : Resume
        End If
    End Function

    ''' <summary>
    ''' Reseeds the Access AutoNumber on Users.UserID to one above the largest existing id; On Error
    ''' Resume Next lets startup continue silently if any step fails.
    ''' </summary>
    Public Sub ResetAuto()
        On Error Resume Next
        Dim sSql, TableName, FieldName, sCnn As String
        Dim sCmd As OleDbCommand
        TableName = "Users"
        FieldName = "UserID"

        sSql = "SELECT " & FieldName & " FROM " & TableName & " ORDER BY " & FieldName & " DESC"
        sCnn = connMain
        Dim dbCon As New OleDbConnection(sCnn)
        dbCon.Open()
        sCmd = New OleDbCommand(sSql, dbCon)
        Dim myreader As OleDbDataReader = sCmd.ExecuteReader
        ' Largest UserID 42 gives COUNTER(43); an empty table leaves 1, which becomes COUNTER(2).
        Dim LastValue As Integer = 1
        If myreader.HasRows = True Then
            myreader.Read()
            LastValue = CInt(myreader.Item(FieldName))
        End If
        ' The reader must be closed before the same connection can run the ALTER statement.
        myreader.Close()
        LastValue += 1

        ' Jet DDL: COUNTER(n) on an existing AutoNumber column sets the next value it hands out.
        Dim sSql2 As String = "ALTER TABLE " & TableName & " ALTER COLUMN " & FieldName & " COUNTER(" & LastValue & ");"
        Using dbCon
            Using dbSet As New Data.OleDb.OleDbCommand
                dbSet.Connection = dbCon
                dbSet.CommandText = sSql2
                dbSet.ExecuteNonQuery()
                Console.WriteLine("Column Reseeded")
            End Using
            dbCon.Close()
        End Using

    End Sub

#End Region


End Module
