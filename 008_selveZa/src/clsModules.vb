''' <summary>
''' Holds the database connection settings and the user rights lookups for the application's
''' modules. A settings file of fixed-length random-access records is read into the shared DBPaths
''' record by OpenConnections, written back by SaveSettings, and decoded into the public get* fields
''' by AssignConnections. Most public methods first resolve the settings path through
''' DefaultSettingsFilePath and then call OpenConnections, so each one reads the file fresh. When
''' the file has no full record, defaults are written and six Access databases are created under the
''' application data folder. Rights are read from a Users table as 20-character slices of a longer
''' rights string, and PartsMovement appends a row to a Parts_Move table.
''' </summary>
Public Class clsModules
    ''' <summary>
    ''' Values are used as slice positions in a user's rights string: GetModuleRights and
    ''' GetAllModuleRights start reading at ModNo * 20, except value 0, which starts at character 1.
    ''' </summary>
    Public Enum ModuleNo
        mMainMemu = 0
        mSchedule = 1
        mRequests = 2
        Inventory = 3
        Assets = 4
        Purchasing = 5
        Contacts = 6
        mPersonal = 7
        Employees = 8
        mTools = 9
        mProcedures = 10
        mReports = 11
        mProjects = 12
        mForms = 13
        mMIssues = 14
        mGIssues = 15
        Properties = 16
        Safety = 17
        mMobile = 18
    End Enum

    ''' <summary>
    ''' Several names share one value (adText, adVarWChar and adLongVarWChar are all 202; adBigInt
    ''' and adInteger are both 20), so converting a value back to its name yields only one of them.
    ''' </summary>
    Public Enum colType
        adBigInt = 20
        adSmallInt = 2
        adBoolean = 11
        adMemo = 201
        adBinary = 128
        adText = 202
        adDouble = 5
        adDate = 7
        adSingle = 4
        adMoney = 6
        adVarWChar = 202
        adLongVarWChar = 202
        adInteger = 20
        adLongVarBinary = &HCD
    End Enum

    ''' <summary>
    ''' Decoded connection strings filled by AssignConnections from DBPaths; they stay unset until
    ''' GetConnections, ShowConnections or OpenConnections has run.
    ''' </summary>
    Public getMaindb As String
    Public getWOdb As String
    Public getPOdb As String
    Public getUserdb As String
    Public getIssues As String
    Public getSafety As String
    Public getDemoMode As Boolean
    ''' <summary>
    ''' Also set by UserUID, which returns the stored ID and then clears it in the settings file.
    ''' </summary>
    Public getUserUID As String
    ''' <summary>
    ''' Set only when the user confirms the selection dialog in SelectConnections.
    ''' </summary>
    Public getCNString As String


    ''' <summary>
    ''' GetUserRights only ever sets these to True, so once raised they stay True on this instance
    ''' for later lookups.
    ''' </summary>
    Public isSystemAdmin As Boolean = False
    Public isModuleAdmin As Boolean = False


    ''' <summary>
    ''' A blank or whitespace path falls back to Mcset.set in the application data folder; any other
    ''' value is returned as given, untrimmed.
    ''' </summary>
    Public Function DefaultSettingsFilePath(Optional ByVal SettingsFile As String = "") As String
        DefaultSettingsFilePath = SettingsFile
        If Trim(SettingsFile) = "" Then
            DefaultSettingsFilePath = GetAppDataPath() & "\Mcset.set"
        End If
    End Function

    Public Function GetAppDataPath() As String
        GetAppDataPath = GetRootDrive() & "\Maintenance Coordinator ACC"
        ' Creating the folder here means every caller that builds a default path gets a folder
        ' that exists before the settings file or databases are opened in it.
        If IO.Directory.Exists(GetAppDataPath) = False Then
            Call IO.Directory.CreateDirectory(GetAppDataPath)
        End If
    End Function

    Public Function GetRootDrive() As String
        Return "C:"
    End Function

    ''' <summary>
    ''' Returns 1 when SaveDBConnections reports success and 2 otherwise, the same 1/2 convention
    ''' that GetConnections, ShowConnections and SelectConnections use.
    ''' </summary>
    Public Function SaveConnections(ByVal strMaindb As String, ByVal strWOdb As String, _
                                    ByVal strPOdb As String, ByVal strUserdb As String, _
                                    ByVal strIssues As String, ByVal strSafedb As String, ByVal bDemoMode As Boolean, _
                                    Optional ByVal SettingsFile As String = "") As Short
        SaveConnections = 2
        SettingsFile = DefaultSettingsFilePath(SettingsFile)

        If SaveDBConnections(strMaindb, strWOdb, strPOdb, strUserdb, strIssues, strSafedb, True, SettingsFile) Then
            SaveConnections = 1
        End If
    End Function

    Public Function GetConnections(Optional ByVal SettingsFile As String = "") As Short
        GetConnections = 2
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        ' The public get* fields are refreshed only when the settings file could be read or
        ' created; on failure they keep their earlier values.
        If OpenConnections(SettingsFile) Then
            AssignConnections()
            GetConnections = 1
        End If
    End Function

    Public Function ShowConnections(ByVal SingleUserOnly As Boolean, Optional ByVal SettingsFile As String = "") As Short
        ShowConnections = 2
        ' SingleUser is set before the dialog opens, so the connections form can read it while it
        ' is shown.
        SingleUser = SingleUserOnly
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        If OpenConnections(SettingsFile) Then
            Dim frmCon As New frmConnections
            ' Settings are written back only when the dialog returns OK; cancelling leaves the
            ' file as it was and returns 2.
            If frmCon.ShowDialog = Windows.Forms.DialogResult.OK Then
                AssignConnections()
                If SaveSettings(SettingsFile) Then
                    ShowConnections = 1
                End If
            End If
            frmCon.Dispose()
        End If
    End Function

    Public Function GetModuleRights(ByVal strGuld As String, ByVal ModNo As ModuleNo, Optional ByVal SettingsFile As String = "") As String
        ' Thirty zeros is the result for a blank ID, a failed connection or query, no matching
        ' user or a null SLevels.
        GetModuleRights = "000000000000000000000000000000"
        SettingsFile = DefaultSettingsFilePath(SettingsFile)

        If Trim(strGuld) = "" Then
            Exit Function
        End If

        Dim lPos As Short = 0
        ' Main menu reads characters 1 to 20; any other module starts at ModNo * 20, e.g.
        ' Inventory (3) reads characters 60 to 79 and Schedule (1) reads 20 to 39.
        If ModNo = ModuleNo.mMainMemu Then
            lPos = 1
        Else
            lPos = ModNo * 20
        End If

        Dim strSQL2 As String = "SELECT * FROM Users WHERE UserID = ? ORDER BY UserID"

        ' Loads DBPaths so the main database connection string below comes from the current
        ' settings file.
        Call OpenConnections(SettingsFile)

        Dim strMCon As String = sUnScramble(Trim(DBPaths.MainDB))
        Dim cnTest As New OleDb.OleDbConnection(strMCon)
        Dim rdr As OleDb.OleDbDataReader

        Try
            cnTest.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        Try
            Dim cmd As New System.Data.OleDb.OleDbCommand(strSQL2, cnTest)
            ' The OleDb provider binds ? placeholders by position, so the parameter name is only a
            ' label.
            cmd.Parameters.AddWithValue("@UserID", strGuld)
            'set the data reader to the data in the database
            rdr = cmd.ExecuteReader()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        'start reading from reader
        If rdr.HasRows Then
            'we should only have one row
            'since GUID is primary key
            rdr.Read()
            'make sure we have a user rights
            If Not IsDBNull(rdr("SLevels")) Then
                'Retrieve values in this row
                Dim strStore As String = Trim(rdr("SLevels"))
                ' Mid returns fewer than 20 characters, or an empty string, when SLevels is
                ' shorter than lPos + 19, so callers may get a short result.
                GetModuleRights = Mid(rdr("SLevels"), lPos, 20)
            End If

            ' A 1 in the slice's first position marks a full administrator for that module and
            ' widens the result to thirty ones; a null SLevels leaves thirty zeros, whose first
            ' character is 0, so nothing is widened.
            If Mid(GetModuleRights, 1, 1) = "1" Then
                'get all rights for system administrator
                GetModuleRights = "111111111111111111111111111111"
            End If
        End If

        'Close the reader
        rdr.Close()

        cnTest.Close()

    End Function

    Public Function IsDemo(Optional ByVal SettingsFile As String = "") As Boolean
        IsDemo = True
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        ' If the settings file cannot be read, DBPaths keeps whatever it last held and that flag
        ' is returned.
        Call OpenConnections(SettingsFile)
        IsDemo = DBPaths.IsDemo
    End Function

    Public Function SaveDemoMode(ByVal IsDemo As Boolean, Optional ByVal SettingsFile As String = "") As Boolean
        SaveDemoMode = True
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        Call OpenConnections(SettingsFile)
        DBPaths.IsDemo = IsDemo
        SaveDemoMode = SaveSettings(SettingsFile)
    End Function

    ''' <summary>
    ''' Acts as a one-time read: the stored ID is returned and the file field is blanked and saved,
    ''' so a second call returns an empty string unless SaveUserUID stored a new one in between.
    ''' </summary>
    Public Function UserUID(Optional ByVal SettingsFile As String = "") As String
        UserUID = ""
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        Call OpenConnections(SettingsFile)
        getUserUID = Trim(DBPaths.UserUID)
        UserUID = getUserUID
        DBPaths.UserUID = ""
        Call SaveSettings(SettingsFile)
    End Function

    ''' <summary>
    ''' Only UserUID changes in DBPaths; the other stored settings are rewritten as they were
    ''' loaded.
    ''' </summary>
    Public Function SaveUserUID(ByVal UserGuld As String, Optional ByVal SettingsFile As String = "") As Boolean
        SaveUserUID = False
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        Call OpenConnections(SettingsFile)
        DBPaths.UserUID = UserGuld
        SaveUserUID = SaveSettings(SettingsFile)
    End Function

    Public Function SelectConnections(Optional ByVal SettingsFile As String = "") As Short
        SelectConnections = 2
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        If OpenConnections(SettingsFile) Then
            Dim sa As New frmSelConnection
            If sa.ShowDialog = Windows.Forms.DialogResult.OK Then
                getCNString = sa.DB_ConnectionString
                SelectConnections = 1
            End If
            sa.Dispose()
        End If
    End Function

    Public Function IsPasswordOn(Optional ByVal SettingsFile As String = "") As Boolean
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        Call OpenConnections(SettingsFile)
        IsPasswordOn = False 'default
        Dim DataGuid As Guid = New Guid("5AAAAAAA-CCCC-CCCC-DDDD-1EEEEEEEEEEE")
        Const strSQL As String = "SELECT * FROM MainSettings"
        Dim MainSettingRDR As OleDb.OleDbDataReader

        ' In demo mode the method exits early and returns the default False.
        If IsDemo() Then
            'demo database does not have settings table
            Exit Function
        End If

        MainSettingRDR = daltatoDataReader(strSQL, sUnScramble(Trim(DBPaths.MainDB)))

        If MainSettingRDR.HasRows Then
            MainSettingRDR.Read()
            ' Only the first row of MainSettings is read; with no rows the result stays False.
            IsPasswordOn = MainSettingRDR.Item("PWOn")
            MainSettingRDR.Close()
        End If
    End Function

    ''' <summary>
    ''' Returns False only when opening, reading or writing the file throws; an empty or new file
    ''' counts as success once the defaults are written.
    ''' </summary>
    Private Function OpenConnections(Optional ByRef SettingsFile As String = "") As Boolean
        Dim NumRecords, FileNumber As Integer
        Dim strSettingsFile As String
        Dim DBPathsNewSize As Integer
        OpenConnections = False 'default
        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        strSettingsFile = Trim(SettingsFile)
        ' The record length equals the byte size of DBPaths, so each record in the file holds
        ' exactly one full settings structure.
        Dim DBFileLength As Integer = Len(DBPaths)
        FileNumber = FreeFile()

        Try
            ' Random mode creates the file when it does not exist, which leaves it zero bytes long
            ' and sends control into the defaults branch.
            FileOpen(FileNumber, strSettingsFile, OpenMode.Random, , , DBFileLength)
            NumRecords = LOF(FileNumber)
            ' LOF gives bytes, so this is the count of whole records; e.g. a 1200-byte file with
            ' 500-byte records gives 2, and any file shorter than one record gives 0.
            DBPathsNewSize = Fix(NumRecords / DBFileLength)


            If DBPathsNewSize > 0 Then
                FileGet(FileNumber, DBPaths, 1)
                AssignConnections()
            Else
                ' Each default points at an Access file in the application data folder and is
                ' stored scrambled, matching the unscrambling that AssignConnections does when
                ' reading.
                DBPaths.MainDB = sScramble(CreateConnection(GetAppDataPath() & "\MCMain.mdb"))
                DBPaths.WorkDB = sScramble(CreateConnection(GetAppDataPath() & "\MCWork.mdb"))
                DBPaths.BuyDB = sScramble(CreateConnection(GetAppDataPath() & "\ZalroZa.mdb"))
                DBPaths.UserDB = sScramble(CreateConnection(GetAppDataPath() & "\Personal.mdb"))
                DBPaths.IssueDB = sScramble(CreateConnection(GetAppDataPath() & "\IxreRix.mdb"))
                DBPaths.SafeDB = sScramble(CreateConnection(GetAppDataPath() & "\BellaVel.mdb"))
                ' The defaults are written as record 1 before the databases are created, so the
                ' next call finds a full record and takes the read branch.
                FilePut(FileNumber, DBPaths, 1)
                For Each dbName As String In New String() {"MCMain", "MCWork", "ZalroZa", "Personal", "IxreRix", "BellaVel"}
                    CreateDatabase(GetAppDataPath() & "\" & dbName & ".mdb", dbName)
                Next

                AssignConnections()

                Dim strOpenErr As String
                strOpenErr = "There was a problem opening the settings file." & ControlChars.NewLine & ControlChars.NewLine _
                & "Default settings were applied."
                strOpenErr &= ControlChars.NewLine & ControlChars.NewLine _
                & "NOTE: This is normal when running the application for the first time."
                MessageBox.Show(strOpenErr, _
                                "Open Settings", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End If
            FileClose(FileNumber)

        Catch ex As Exception
            ' The file is closed on failure too, so the file number is released for FreeFile.
            FileClose(FileNumber)
            MessageBox.Show(ErrorToString(), "Open Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        OpenConnections = True
    End Function

    ''' <summary>
    ''' Writes DBPaths over record 1 and replaces the whole stored structure; callers load it with
    ''' OpenConnections first and change single fields in between.
    ''' </summary>
    Private Function SaveSettings(ByRef SettingsFile As String) As Boolean
        Dim FileNumber, DBFileLength As Integer
        SaveSettings = False

        If Trim(SettingsFile) = "" Then
            MessageBox.Show("The settings file path is empty.", "Save Connections", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        Dim strSettingsFile As String = Trim(SettingsFile)
        DBFileLength = Len(DBPaths)
        FileNumber = FreeFile()

        Try
            FileOpen(FileNumber, strSettingsFile, OpenMode.Random, , , DBFileLength)
            FilePut(FileNumber, DBPaths, 1)
            FileClose(FileNumber)
        Catch ex As Exception
            FileClose(FileNumber)
            MessageBox.Show(ErrorToString(), "Save Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        SaveSettings = True
    End Function

    ''' <summary>
    ''' Fields are trimmed before unscrambling, so padding in the fixed-length DBPaths fields is not
    ''' carried into the connection strings.
    ''' </summary>
    Private Sub AssignConnections()
        getMaindb = sUnScramble(Trim(DBPaths.MainDB))
        getWOdb = sUnScramble(Trim(DBPaths.WorkDB))
        getPOdb = sUnScramble(Trim(DBPaths.BuyDB))
        getUserdb = sUnScramble(Trim(DBPaths.UserDB))
        getIssues = sUnScramble(Trim(DBPaths.IssueDB))
        getSafety = sUnScramble(Trim(DBPaths.SafeDB))
        getDemoMode = DBPaths.IsDemo
        getUserUID = Trim(DBPaths.UserUID)
    End Sub

    ''' <summary>
    ''' Uses a Y/N rights format, unlike the 0/1 format of GetModuleRights, and returns twenty N
    ''' when the connection fails or no user matches.
    ''' </summary>
    Public Function GetUserRights(ByVal strUserGuid As String, ByVal strConnect As String, ByVal ModNo As Short) As String

        GetUserRights = StrDup(20, "N")

        Dim strSQL As String = "SELECT * FROM Users WHERE UserID = ? ORDER BY UserName"
        Dim cnTest As New OleDb.OleDbConnection(strConnect)
        Dim cmd As OleDb.OleDbCommand
        Dim rdr As OleDb.OleDbDataReader

        Try
            cnTest.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnTest)
        cmd.Parameters.AddWithValue("@UserID", strUserGuid)
        'set the data reader to the data in the database
        rdr = cmd.ExecuteReader()

        'start reading from reader
        If rdr.HasRows Then
            'we should only have one row
            'since GUID is primary key
            rdr.Read()
            ' ULevel 1 grants every right and both admin flags without looking at SLevels.
            If rdr("ULevel") = 1 Then
                GetUserRights = StrDup(20, "Y")
                isSystemAdmin = True
                isModuleAdmin = True
                rdr.Close()
                cnTest.Close()
            Else
                ' Uses the same 20-character slicing as GetModuleRights, e.g. module 2 yields
                ' characters 40 to 59 of SLevels.
                Dim strSLevels As String = GetAllModuleRights(rdr("SLevels"), ModNo)
                ' A Y in the first position of the module slice makes the user that module's
                ' administrator and widens the result to all Y.
                If Mid(strSLevels, 1, 1) = "Y" Then
                    GetUserRights = StrDup(20, "Y")
                    isModuleAdmin = True
                    rdr.Close()
                    cnTest.Close()
                Else
                    GetUserRights = strSLevels
                    rdr.Close()
                    cnTest.Close()
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' A ModuleNo below 0 gives a start position below 1, which Mid rejects with an exception.
    ''' </summary>
    Public Function GetAllModuleRights(ByVal FullRights As String, ByVal ModuleNo As Short) As String
        Dim lPos As Integer

        If ModuleNo = 0 Then
            lPos = 1
        Else
            lPos = ModuleNo * 20
        End If

        ' When FullRights is shorter than lPos + 19 the result is short or empty, e.g. a
        ' 40-character string with ModuleNo 2 returns only character 40.
        GetAllModuleRights = Mid(FullRights, lPos, 20)


    End Function

    Public Function PartsMovement(ByVal strConn As String, ByVal Part_ID As Integer, ByVal ActType As String, ByVal ActQty As Integer, _
                                  Optional ByVal UserName As String = "", Optional ByVal Account As String = "", _
                                  Optional ByVal DocID As String = "") As Boolean
        ' Every failing statement is skipped and execution continues, so the return value comes
        ' from PostMainChanges, and earlier errors leave no other trace.
        On Error Resume Next
        Dim cmdMove As OleDb.OleDbCommand
        Dim cnMove As OleDb.OleDbConnection
        Dim daMove As OleDb.OleDbDataAdapter
        Dim drMove As DataRow
        Dim dsMove As DataSet

        PartsMovement = False
        ' Only negative part IDs are rejected; 0 goes through.
        If Part_ID < 0 Then
            Exit Function
        End If

        PartsMovement = False
        cnMove = New OleDb.OleDbConnection(strConn)
        cmdMove = New OleDb.OleDbCommand("SELECT * FROM Parts_Move", cnMove)
        daMove = New OleDb.OleDbDataAdapter(cmdMove)
        dsMove = New DataSet
        ' The whole table is loaded so the DataSet has the Parts_Move schema for NewRow; only the
        ' added row is new.
        daMove.Fill(dsMove, "Parts_Move")
        drMove = dsMove.Tables("Parts_Move").NewRow
        drMove.BeginEdit()
        With drMove
            .Item("PartCnt") = Part_ID
            .Item("Qty") = ActQty
            ' Val gives 0 for a blank DocID. A non-blank DocID is replaced below by a Guid; if it
            ' is not in Guid form the constructor fails and, under On Error Resume Next, the Val
            ' result stays.
            .Item("DocumentID") = Val(DocID)
            .Item("ActivityType") = ActType
            .Item("UserName") = UserName
            ' Stores the current date as short-date text, so the time of the movement is dropped.
            .Item("ActDate") = FormatDateTime(Now, DateFormat.ShortDate)
            If Trim(DocID) <> "" Then
                .Item("DocumentID") = New Guid(DocID)
            End If
            .Item("Account") = Account
            .Item("UserName") = UserName
        End With
        daMove.ContinueUpdateOnError = True
        drMove.EndEdit()
        dsMove.Tables("Parts_Move").Rows.Add(drMove)
        ' The DataSet holds the loaded rows plus the one added row, and the result of posting it
        ' is the method's result.
        PartsMovement = PostMainChanges(strConn, "Parts_Move", dsMove)
    End Function

End Class
