' Runs the main tile menu. On load it applies the saved skin, shows the database file name and
' user, builds a tile for each purchased module plus an Exit tile, and draws two charts from the
' work-order database reached through connWork. Tile clicks and the module menu items both go
' through RunModule, which maps a module number to a program beside this one and starts it through
' StartModule. Other items start utilities, open modal forms and dispose them, create empty
' databases or open help files. Each chart redraw replaces its group's contents.
#Region "Option Statements, Directives, and NameSpace Includes..."
Option Explicit On

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports zalnoVio
Imports renteZo
Imports selveZa.modGenModules

#End Region

Partial Public Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Counts work orders with status below 9 whose StartDate falls before a date 30 days from now,
    ''' sorts them into four buckets and hands them to CreateChart. With no matching rows
    ''' CreateChart is not called, so the pie already in the group stays.
    ''' </summary>
    Private Sub DoChart()
        Dim iDefRow As Integer
        Dim iPending As Integer
        Dim iLate As Integer
        Dim iInProg As Integer
        Dim iStartDate As DateTime
        Dim iDate As String
        Dim iSQL As String
        Dim iConnstring As String
        Dim myCmd As OleDbCommand
        Dim objConn As OleDbConnection
        Dim myReader As OleDbDataReader

        ' The cutoff takes in every order starting before it, past starts included. For example,
        ' on the 1st of a 31-day month the cutoff is the 31st.
        iStartDate = DateAdd(DateInterval.Day, 30, Now)
        ' Access reads the date between # signs month first, and the invariant culture keeps the
        ' slashes and digits fixed whatever the user's regional settings.
        iDate = iStartDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        iSQL = "SELECT * FROM WorkOrders WHERE StartDate < #" & iDate & "# AND Status < 9 ORDER BY StartDate"

        iConnstring = connWork
        objConn = New OleDbConnection(iConnstring)

        Try
            objConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Generate PM Work Orders (Open)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        myCmd = New OleDbCommand(iSQL, objConn)
        myReader = myCmd.ExecuteReader()

        If myReader.HasRows Then
            Do While myReader.Read()
                If Not myReader("Status") = 9 Then
                    ' The order of these tests matters. Status 0 or below counts as Defined and 1
                    ' to 6 as In Progress. Only the remaining statuses are checked against EndDate
                    ' for overdue; the rest, and those with no EndDate, are Pending.
                    If myReader("Status") < 1 Then
                        iDefRow = iDefRow + 1       'This is a Defined Charge, Count it
                    ElseIf myReader("Status") > 0 And myReader("Status") < 7 Then
                        iInProg = iInProg + 1       'This is an In Progress WO count it
                    ElseIf Not IsDBNull(myReader("EndDate")) AndAlso myReader("EndDate") < Now() Then
                        iLate = iLate + 1           'This is a WO that is overdue
                    Else
                        'This is a Pending Work Order
                        iPending = iPending + 1
                    End If
                End If
            Loop
            ' This runs only after the loop has filled all four counters. Counters that matched
            ' nothing stay 0 and are still passed.
            CreateChart(iDefRow, iPending, iLate, iInProg)
        End If
        myReader.Close()
        objConn.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds both charts from current data, and each one replaces the chart already in its
    ''' group.
    ''' </summary>
    Private Sub mnuRefreshCharts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRefreshCharts.ItemClick
        DoChart()
        CreateBar()
    End Sub

    Private Sub DockManager1_Docking(sender As Object, e As DevExpress.XtraBars.Docking.DockingEventArgs) Handles DockManager1.Docking
        ' Docking a panel on the right side is refused by cancelling the docking, and every other
        ' side goes through.
        If e.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right Then
            CType(e, DevExpress.XtraBars.Docking.DockPanelCancelEventArgs).Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Prints each work order whose StartDate equals today, with no per-order dialog, only after
    ''' the user answers Yes. With no matching rows only an information message is shown.
    ''' </summary>
    Private Sub btnPrintWOs_Click(sender As Object, e As EventArgs) Handles btnPrintWOs.Click
        Dim iPrintMessage As String
        Dim iAnswer As Boolean
        Dim iDate As String
        Dim iSQL As String
        Dim iConnstring As String
        Dim myCmd As OleDbCommand
        Dim myReader As OleDbDataReader
        Dim objWO As printWO
        Dim objConn As OleDbConnection

        iPrintMessage = "Do you want to send the work orders scheduled for today directly to the default printer?"

        ' The query compares the date for equality, so a match needs a StartDate equal to today's
        ' date with no time part.
        iDate = Now.ToString("MM/dd/yy", Globalization.CultureInfo.InvariantCulture)

        iSQL = "SELECT * FROM WorkOrders WHERE StartDate = #" & iDate & "# ORDER BY StartDate"

        iConnstring = connWork
        objConn = New OleDbConnection(iConnstring)

        Try
            objConn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print WOs", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        myCmd = New OleDbCommand(iSQL, objConn)
        myReader = myCmd.ExecuteReader()

        objWO = New printWO

        If myReader.HasRows Then
            ' Only Yes prints; No and Cancel both fall through to closing the reader and
            ' connection.
            iAnswer = MessageBox.Show(iPrintMessage, "Print Work Orders", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
            If iAnswer Then
                Me.Cursor = Cursors.WaitCursor
                Do While myReader.Read()
                    ' Each order is identified to printWO by its UniqueID, and the same connection
                    ' strings and pNoDialog action are used for every row.
                    objWO.PrintWorkOrder(connMain, connWork, CInt(myReader("UniqueID")), printWO.pntAction.pNoDialog, "", False)
                Loop
                Me.Cursor = Cursors.Default
            End If
        Else
            MessageBox.Show("There are no work orders scheduled for today.", "Print Work Orders", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        myReader.Close()
        objConn.Close()
        objWO = Nothing
    End Sub

    ''' <summary>
    ''' Shows in the status label the file name taken from connMain, followed by the user name. Any
    ''' runtime error jumps to ExitRoutine and leaves the label as it was.
    ''' </summary>
    Private Sub GetDBName()
        On Error GoTo ExitRoutine
        Dim iStart As Integer
        Dim iEnd As Integer
        Dim iLen As Integer
        Dim iName As String
        Dim iCaption As String

        iStart = 0
        ' UCase makes the search case-insensitive. InStr is 1-based and returns 0 when ".MDB" is
        ' absent, so iEnd > 4 also rules out a missing extension.
        iEnd = InStr(UCase(connMain), ".MDB")

        If Not Trim(connMain) = "" And iEnd > 4 Then
            ' Scanning backward from the extension finds the last backslash before it. Without
            ' one, or when the test above fails, iStart stays 0 and the name is cut from the start
            ' of connMain.
            For i As Integer = iEnd To 1 Step -1
                If Mid(connMain, i, 1) = "\" Then
                    iStart = i
                    Exit For
                End If
            Next
        End If

        ' For "C:\Data\MCMain.mdb", iEnd is 15 and iStart is 8, so Mid takes 10 characters from
        ' position 9, giving "MCMain.mdb".
        iName = Mid(connMain, iStart + 1, iEnd - iStart + 3)

        iCaption = iName & " | " & UserName

        lblDBName.Caption = iCaption

ExitRoutine:

    End Sub

    Private Sub mnuCompactRepair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCompactRepair.ItemClick
        If MessageBox.Show("This option shuts down the main program and launches the database utility. Do you want to continue?", "Databases Utility", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim iUseProgram As String = IO.Path.Combine(RunPath(), "MCConnections.exe")
            StartModule(iUseProgram, "")
            ' The form is disposed after StartModule returns, even when the launch failed and was
            ' reported.
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Starts the patch checker with no confirmation and disposes this form.
    ''' </summary>
    Private Sub mnuInstallPatches_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuInstallPatches.ItemClick
        Dim iUseProgram As String = IO.Path.Combine(RunPath(), "PatchChecker.exe")

        LaunchApp(iUseProgram)
        Me.Dispose()
    End Sub

    Private Sub mnuDatabaseBackup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDatabaseBackup.ItemClick
        If MessageBox.Show("This option shuts down the main program and launches the database Backup utility. Do you want to continue?", "Databases Backup", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim iUseProgram As String = IO.Path.Combine(RunPath(), "MCBackup.exe")
            ' The backup utility receives the program title as its argument, unlike the
            ' connections utility, which gets none.
            StartModule(iUseProgram, "Maintenance Coordinator")
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Starts a program with its arguments; a missing program or a failed start is reported.
    ''' </summary>
    Private Sub StartModule(ByVal ProgramPath As String, ByVal Arguments As String)
        Try
            Process.Start(ProgramPath, Arguments)
        Catch ex As Exception
            ' The path is added after the error text so the user can see which file was tried.
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & ProgramPath, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the program of module ModNo beside this one with the user's id, when the module is
    ''' purchased (in the demo, the modules of the chosen demo). 55 is the Exit tile.
    ''' </summary>
    Private Sub RunModule(ByVal ModNo As Short)
        Dim strProgram As String = ""
        ' strKey goes in front of the user id in the launch argument. Only the maintenance-issues
        ' case replaces it; general issues starts the same program with the default key, so the
        ' key is the only argument that differs between the two.
        Dim strKey As String = "05496|"
        Select Case ModNo
            ' 55, the Exit tile's tag, closes the form before any purchase check. Numbers with no
            ' case reach Case Else and do nothing.
            Case 55 : Me.Close() : Exit Sub
            Case mScheduler : strProgram = "Scheduler.exe"
            Case mRequests : strProgram = "WorkRequests.exe"
            Case mParts : strProgram = "LanbeRex.exe"
            Case mAssets : strProgram = "JaltaVan.exe"
            Case mBuy : strProgram = "ElleRia.exe"
            Case mVendors : strProgram = "Contacts.exe"
            Case mPersonal : strProgram = "Personal.exe"
            Case mEmployees : strProgram = "Employees.exe"
            Case mTools : strProgram = "ToolsDatabase.exe"
            Case mTrain : strProgram = "Procedures.exe"
            Case mReports : strProgram = "Reports.exe"
            Case mProjects : strProgram = "ProjectPlanner.exe"
            Case mForms : strProgram = "Forms.exe"
            Case mMIssues : strProgram = "IxreRix.exe" : strKey = "62554|"
            Case mGIssues : strProgram = "IxreRix.exe"
            Case mProperties : strProgram = "BelmeTec.exe"
            Case mSafety : strProgram = "BellaVel.exe"
            Case mMobile : strProgram = "Mobile.exe"
            Case Else : Exit Sub
        End Select
        ' The purchase check runs after a program is chosen. A module that is not purchased starts
        ' nothing and never shows frmRunModule.
        If CheckModulePurchased(ModNo) = False Then Exit Sub
        ' frmRunModule is shown and loaded for the module before its program is started.
        frmRunModule.Show()
        frmRunModule.LoadandConnect(ModNo)
        StartModule(IO.Path.Combine(RunPath(), strProgram), strKey & strUserUid)
    End Sub

    Private Sub mnuModule_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuScheduler.ItemClick, mnuWorkRequest.ItemClick, mnuInventory.ItemClick, mnuAssets.ItemClick, mnuPurchasing.ItemClick, mnuVendors.ItemClick, mnuPersonal.ItemClick, mnuEmployees.ItemClick, mnuToolDB.ItemClick, mnuProcedures.ItemClick, mnuReports.ItemClick, mnuProjects.ItemClick, mnuForms.ItemClick, mnuMaintenIssues.ItemClick, mnuGeneralIssues.ItemClick, mnuProperties.ItemClick, mnuSafetyMgr.ItemClick, mnuMobile.ItemClick
        Dim Items As Object() = {mnuScheduler, mnuWorkRequest, mnuInventory, mnuAssets, mnuPurchasing, mnuVendors, mnuPersonal, mnuEmployees, mnuToolDB, mnuProcedures, mnuReports, mnuProjects, mnuForms, mnuMaintenIssues, mnuGeneralIssues, mnuProperties, mnuSafetyMgr, mnuMobile}
        ' The items stand in module order, so item n starts module n + 1.
        RunModule(CShort(Array.IndexOf(Items, e.Item) + 1))
    End Sub

    Private Sub TileControl1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl1.ItemClick
        ' Tag holds the module number set in LoadTiles, or 55 for the Exit tile.
        RunModule(CShort(e.Item.Tag))
    End Sub

    ''' <summary>
    ''' One tile per purchased module (ModKey1), in module order, then the Exit tile.
    ''' </summary>
    Private Sub LoadTiles()
        ' ButtonsPurchased must run first, because it fills PurchasedCnt and the PurchasedModule
        ' entries read below.
        ButtonsPurchased()
        ' Clearing first keeps tiles from doubling if this runs again.
        TileGroup2.Items.Clear()
        For i As Integer = 1 To PurchasedCnt
            ' The module number serves as image index, tag and name suffix; module 3, for example,
            ' gives tile3 with image 3 and tag 3.
            TileGroup2.Items.Add(New DevExpress.XtraEditors.TileItem With {.Text = GetButtonCaption(PurchasedModule(i)), .ImageIndex = PurchasedModule(i), .Tag = PurchasedModule(i), .Name = "tile" & PurchasedModule(i)})
        Next
        ' The Exit tile always comes last and carries tag 55, which RunModule treats as closing
        ' the form.
        TileGroup2.Items.Add(New DevExpress.XtraEditors.TileItem With {.Text = "Exit", .ImageIndex = 0, .Tag = 55, .Name = "tileExit"})
    End Sub

    Private Sub frmTileMenu1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The skin currently set is the default, so it stays unchanged when no skin has been
        ' saved.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", DefaultLookAndFeel1.LookAndFeel.SkinName)
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinPopupMenu(mnuSkins)
        lblLicensedTo.Caption = "Licensed to: " & LicensedTo
        ' The label, tiles and charts are set up in this order; the charts come last because they
        ' are the only steps that open the work-order database.
        GetDBName()
        LoadTiles()
        DoChart()
        CreateBar()
    End Sub

    Private Sub frmTileMenu1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including those from the Exit tile, mnuExitProgram and
        ' mnuLogin.
        SaveLookFeel()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The same registry switches frmMainSettings saves decide whether the automatic run is allowed.
        If GetSetting("Maintenance Coordinator", "Auto Email", "Allow", "0") = "1" Or GetSetting("Maintenance Coordinator", "Auto Print", "Allow", "0") = "1" Then
            DoAutoEmail()
        End If
    End Sub

    ''' <summary>
    ''' Draws the open work-order counts of DoChart as a pie in the Open Work Orders group.
    ''' </summary>
    Private Sub CreateChart(ByVal iDefined As Integer, ByVal iPending As Integer, ByVal iLate As Integer, ByVal iInProgress As Integer)
        ' A new chart is built on each call and the group is cleared first, so a refresh replaces
        ' the old pie instead of stacking controls. The points keep the order Defined, Pending,
        ' Late, In Progress, and zero counts are still added.
        Dim Chart As New DevExpress.XtraCharts.ChartControl With {.Dock = DockStyle.Fill}
        Dim Counts As New DevExpress.XtraCharts.Series("Open Work Orders", DevExpress.XtraCharts.ViewType.Pie)
        Counts.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Defined", iDefined))
        Counts.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Pending", iPending))
        Counts.Points.Add(New DevExpress.XtraCharts.SeriesPoint("Late", iLate))
        Counts.Points.Add(New DevExpress.XtraCharts.SeriesPoint("In Progress", iInProgress))
        Chart.Series.Add(Counts)
        grpOpenWOs.Controls.Clear()
        grpOpenWOs.Controls.Add(Chart)
    End Sub

    ''' <summary>
    ''' Draws the open work orders starting in each of the next seven days as bars in the Upcoming
    ''' Work Orders group.
    ''' </summary>
    Private Sub CreateBar()
        Dim Upcoming As New DevExpress.XtraCharts.Series("Upcoming Work Orders", DevExpress.XtraCharts.ViewType.Bar)
        Dim objConn As New OleDbConnection(connWork)
        Try
            objConn.Open()
            ' Each of the seven days from today is counted over the half-open range from its
            ' midnight to the next midnight, so a StartDate with a time part still falls in its
            ' day.
            For iDay As Integer = 0 To 6
                Dim myCmd As New OleDbCommand("SELECT COUNT(*) FROM WorkOrders WHERE StartDate >= ? AND StartDate < ? AND Status < 9", objConn)
                ' OleDb binds ? parameters by position, so @From must be added before @To; the
                ' names are not used for matching.
                myCmd.Parameters.AddWithValue("@From", Today.AddDays(iDay))
                myCmd.Parameters.AddWithValue("@To", Today.AddDays(iDay + 1))
                ' The bar is labelled with the short weekday name, and the COUNT result is
                ' converted to Double for the point.
                Upcoming.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Format(Today.AddDays(iDay), "ddd"), CDbl(myCmd.ExecuteScalar())))
            Next
            objConn.Close()
        Catch ex As Exception
            objConn.Close()
            MessageBox.Show(ex.Message, "Upcoming Work Orders", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim Chart As New DevExpress.XtraCharts.ChartControl With {.Dock = DockStyle.Fill}
        Chart.Series.Add(Upcoming)
        grpUpComing.Controls.Clear()
        grpUpComing.Controls.Add(Chart)
    End Sub

    ''' <summary>
    ''' Opens the connections dialog of selveZa; in the demo (or with a single-user licence) only
    ''' local paths are accepted, as in the main settings.
    ''' </summary>
    Private Sub mnuDBPaths_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDBPaths.ItemClick, mnuOpenDatabaseSetup.ItemClick
        Dim Modules As New selveZa.clsModules
        Dim blnSecure As Boolean = True
        ' In demo mode blnSecure stays True. Otherwise it follows the activation file's
        ' single-user flag.
        If DemoMode = False Then blnSecure = ActFile.SingleUser
        Modules.ShowConnections(blnSecure, Modules.DefaultSettingsFilePath(""))
    End Sub

    ''' <summary>
    ''' Creates an empty database of the chosen kind at a path the user picks.
    ''' </summary>
    Private Sub NewDatabase(ByVal SchemaName As String)
        With SaveDialog
            .Title = "New Database"
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FileName = SchemaName & ".mdb"
        End With
        ' Cancelling the save dialog creates nothing.
        If SaveDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' An existing file is never passed to CreateDatabase, so nothing is overwritten.
        If IO.File.Exists(SaveDialog.FileName) Then
            MessageBox.Show("The database already exists.", "New Database", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf selveZa.CreateDatabase(SaveDialog.FileName, SchemaName) Then
            MessageBox.Show("The database was created." & vbNewLine & vbNewLine & SaveDialog.FileName, "New Database", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub mnuNewDatabase_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuNewMainDB.ItemClick, mnuNewWOdb.ItemClick, mnuNewPOdb.ItemClick, mnuNewPersonaldb.ItemClick, mnuNewIssuesDB.ItemClick, mnuNewSafetyDB.ItemClick
        Dim Items As Object() = {mnuNewMainDB, mnuNewWOdb, mnuNewPOdb, mnuNewPersonaldb, mnuNewIssuesDB, mnuNewSafetyDB}
        ' Names matches Items by position; for example, mnuNewPOdb at index 2 gives schema
        ' "ZalroZa" and the default file name ZalroZa.mdb.
        Dim Names As String() = {"MCMain", "MCWork", "ZalroZa", "Personal", "IxreRix", "BellaVel"}
        NewDatabase(Names(Array.IndexOf(Items, e.Item)))
    End Sub

    Private Sub mnuLogin_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuLogin.ItemClick
        ' Starts the main program again for a new login, then closes this menu.
        StartModule(IO.Path.Combine(RunPath(), "Maintenance Coordinator.exe"), "")
        Me.Close()
    End Sub

    Private Sub mnuExitProgram_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuExitProgram.ItemClick
        Me.Close()
    End Sub

    Private Sub mnuMainSettings_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMainSettings.ItemClick
        ' Disposing the default instance after the modal dialog closes means the next click gets a
        ' freshly loaded form.
        frmMainSettings.ShowDialog()
        frmMainSettings.Dispose()
    End Sub

    Private Sub mnuUserAccounts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuUserAccounts.ItemClick
        frmToggleProtection.ShowDialog()
        frmToggleProtection.Dispose()
    End Sub

    Private Sub mnuChangePassword_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuChangePassword.ItemClick
        frmChangePassword.ShowDialog()
        frmChangePassword.Dispose()
    End Sub

    Private Sub mnuAboutMC_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAboutMC.ItemClick
        frmAbout.ShowDialog()
        frmAbout.Dispose()
    End Sub

    Private Sub mnuMailSupportRequest_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMailSupportRequest.ItemClick
        frmEmailSupport.ShowDialog()
        frmEmailSupport.Dispose()
    End Sub

    Private Sub mnuActivate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuActivate.ItemClick, menuActivate.ItemClick
        ' The restart notice appears only when the install returns True, and frmDemo is disposed
        ' either way.
        If frmDemo.InstallActivationFile() Then
            MessageBox.Show("The activation file was installed. Restart the program to apply it.", "Software Activation", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        frmDemo.Dispose()
    End Sub

    Private Sub mnuEnterKey_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuEnterKey.ItemClick
        CheckNeedsKey()
    End Sub

    Private Sub mnuImportModule_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuImportModule.ItemClick
        StartModule(IO.Path.Combine(RunPath(), "ZenlaNor.exe"), "05496|" & strUserUid)
    End Sub

    Private Sub mnuUpgradeAccess_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuUpgradeAccess.ItemClick
        StartModule(IO.Path.Combine(RunPath(), "SelmeTix.exe"), "05496|" & strUserUid)
    End Sub

    Private Sub mnuHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuHelp.ItemClick
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Maintenance Coordinator.pdf"))
    End Sub

    Private Sub mnuUpgradeHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuUpgradeHelp.ItemClick
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Upgrade Instructions.pdf"))
    End Sub

    Private Sub mnuBrowseHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBrowseHelp.ItemClick
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex is 1-based, so 2 preselects the PDF filter.
            .FilterIndex = 2
        End With

        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenDialog.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The web items open the maker's web site, the one frmAbout names.
    ''' </summary>
    Private Sub mnuWebSite_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuHowtoVideos.ItemClick, mnuCheckUpdates.ItemClick, mnuActandPurchase.ItemClick
        ' All three web menu items open the same address.
        LaunchApp("http://www.cytebex.com")
    End Sub
End Class
