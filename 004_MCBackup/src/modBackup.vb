''' <summary>
''' Holds the database connection strings shared by the program and copies those database files into
''' a backup folder. Backup asks before creating a missing destination folder. GetConnections then
''' picks the settings file, Mcset.set or PMset.set under C:\ plus the product folder, chosen by
''' IsPM. OpenConnections reads the first fixed-size record of that file into DBPaths; if the file
''' lacks a whole record, it writes default .mdb connection strings. AssignConnections passes each
''' field through sUnScramble into the public strings. CopyTheFile strips the Jet provider prefix,
''' overwrites the same-named file in the destination and returns a status line. When IsPM is set,
''' only the main and work databases are copied.
''' </summary>
Module modBackup
    Public Maindb As String
    Public WOdb As String
    Public POdb As String
    Public Userdb As String
    Public Issues As String
    Public Safety As String
    Public IsPM As Boolean = False
    Private DBPaths As DatabasePathsFile

    Private Sub Startup()
        If Command() = "PM Coordinator" Then
            IsPM = True
        End If
    End Sub


    Public Function IsFileOpen(ByRef sName As String) As Boolean
        Dim Fs As IO.FileStream
        Try
            Fs = IO.File.Open(sName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
            Fs.Close()
            IsFileOpen = False
        Catch ex As Exception
            IsFileOpen = True
            Exit Function
        End Try

    End Function



    Public Function GetDBPath(ByRef strConnect As String) As String
        Dim TPath As String

        TPath = ""

        If Trim(strConnect) <> "" Then
            TPath = Replace(strConnect, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=", "")
        End If

        GetDBPath = TPath
    End Function
    Public Sub AssignDatabases()
        Dim MyModule As selveZa.clsModules
        MyModule = New selveZa.clsModules
        If MyModule.GetConnections("") = 1 Then
            Maindb = MyModule.getMaindb
            WOdb = MyModule.getWOdb
            POdb = MyModule.getPOdb
            Userdb = MyModule.getUserdb
            Issues = MyModule.getIssues
            Safety = MyModule.getSafety
        End If
    End Sub
    Private Sub AssignConnections()
        Maindb = sUnScramble(Trim(DBPaths.MainDB))
        WOdb = sUnScramble(Trim(DBPaths.WorkDB))

        If IsPM = False Then
            POdb = sUnScramble(Trim(DBPaths.BuyDB))
            Userdb = sUnScramble(Trim(DBPaths.UserDB))
            Issues = sUnScramble(Trim(DBPaths.IssueDB))
            Safety = sUnScramble(Trim(DBPaths.SafeDB))
        End If
    End Sub
    Public Function CopyTheFile(SrceFile As String, DesPath As String) As String
        Dim myFile As String = ""
        Dim MyPath As String
        Dim Result As String = ""
        Dim NewPath As String
        Dim OriFile As IO.FileInfo

        Result = ""
        MyPath = GetDBPath(SrceFile)
        OriFile = New IO.FileInfo(MyPath)
        myFile = OriFile.Name

        NewPath = IO.Path.Combine(DesPath, myFile)
        Try
            IO.File.Copy(MyPath, NewPath, True)
            Result = myFile & " successfully Backed up. " & vbNewLine & vbNewLine
        Catch ex As Exception
            Result = myFile & " Failed: " & ex.Message & vbNewLine & vbNewLine
        End Try

        CopyTheFile = Result
    End Function


    Public Sub Backup(DesPath As String)
        Dim Result As String
        If IO.Directory.Exists(DesPath) = False Then
            If MessageBox.Show("The Backup Directory does not exists! Do you want to create it?" & vbNewLine & vbNewLine & DesPath, "Backup Error", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then Exit Sub
            IO.Directory.CreateDirectory(DesPath)
        End If

        If GetConnections() <> 1 Then Exit Sub

        Result = ""
        Result = Result & CopyTheFile(Maindb, DesPath)
        Result = Result & CopyTheFile(WOdb, DesPath)

        If IsPM = False Then
            Result = Result & CopyTheFile(POdb, DesPath)
            Result = Result & CopyTheFile(Userdb, DesPath)
            Result = Result & CopyTheFile(Issues, DesPath)
            Result = Result & CopyTheFile(Safety, DesPath)
        End If
        If Trim(Result) <> "" Then
            MessageBox.Show(Result, "Backup Status", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Done")
        End If
    End Sub

    Public Function GetConnections(Optional ByVal SettingsFile As String = "") As Int16
        GetConnections = 2

        SettingsFile = DefaultSettingsFilePath(SettingsFile)
        If OpenConnections(SettingsFile) = True Then
            AssignConnections()
            GetConnections = 1
        End If
    End Function

    Private Function OpenConnections(Optional ByRef SettingsFile As String = "") As Boolean
        Dim SetFile As String
        Dim Ct1 As Integer
        Dim RecSize As Integer
        Dim NumRec As Integer
        Dim ErrMsg As String
        Dim SetFv As Integer

        OpenConnections = False

        SettingsFile = DefaultSettingsFilePath(SettingsFile)

        SetFile = Trim(SettingsFile)

        RecSize = Len(DBPaths)
        SetFv = FreeFile()
        Try
            FileOpen(SetFv, SetFile, OpenMode.Random, OpenAccess.Default, OpenShare.Default, RecSize)
            Ct1 = LOF(SetFv)
            NumRec = Fix(Ct1 / RecSize)

            If NumRec > 0 Then 'GET EXISTING DATABASES PATHS
                FileGet(SetFv, DBPaths, 1)
                AssignConnections()
            Else ' SAVE CURRENT LOCATIONS
                DBPaths.MainDB = sScramble(CreateConnection(GetAppDataPath() & "\MCMain.mdb"))
                DBPaths.WorkDB = sScramble(CreateConnection(GetAppDataPath() & "\MCWork.mdb"))
                If IsPM = False Then
                    DBPaths.BuyDB = sScramble(CreateConnection(GetAppDataPath() & "\ZalroZa.mdb"))
                    DBPaths.UserDB = sScramble(CreateConnection(GetAppDataPath() & "\Personal.mdb"))
                    DBPaths.IssueDB = sScramble(CreateConnection(GetAppDataPath() & "\IxreRix.mdb"))
                    DBPaths.SafeDB = sScramble(CreateConnection(GetAppDataPath() & "\BellaVel.mdb"))
                End If
                FilePut(SetFv, DBPaths, 1)
                AssignConnections()
                ErrMsg = "There was a problem opening the settings file." & vbNewLine & vbNewLine & "Default settings were applied."
                ErrMsg = ErrMsg & vbNewLine & vbNewLine & "NOTE: This is normal when running the application for the first time."
                MessageBox.Show(ErrMsg, "Open Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            FileClose(SetFv)
        Catch ex As Exception
            FileClose(SetFv)
            MessageBox.Show(ErrorToString(), "Open Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        OpenConnections = True
    End Function



    Public Function GetAppDataPath() As String
        Dim AppDta As String
        If IsPM = False Then
            AppDta = GetRootDrive() & "\" & "Maintenance Coordinator ACC"
        Else
            AppDta = GetRootDrive() & "\" & "PM Coordinator ACC"
        End If

        If IO.Directory.Exists(AppDta) = False Then IO.Directory.CreateDirectory(AppDta)
        Return AppDta
    End Function
    Public Function GetRootDrive() As String
        ' ie c:
        Return "C:"
    End Function
    Public Function DefaultSettingsFilePath(Optional ByVal SettingsFile As String = "") As String
        DefaultSettingsFilePath = SettingsFile
        If Trim(SettingsFile) = "" Then
            If IsPM = False Then
                DefaultSettingsFilePath = GetAppDataPath() & "\" & "Mcset.set"
            Else
                DefaultSettingsFilePath = GetAppDataPath() & "\" & "PMset.set"
            End If
        End If
    End Function


End Module
