Imports Microsoft.VisualBasic.FileIO
Imports System.IO

Module modDemoSecurity

    ''' <summary>
    ''' Defaults to 1200 "1" flags, so HasRights grants every right for any module until this string
    ''' is replaced with real user rights.
    ''' </summary>
    Public UserRights As String = StrDup(1200, "1")
    Public strUserUid As String = "DemoMode"
    ''' <summary>
    ''' Twenty "1" flags by default, which is one module block in the layout HasRights reads.
    ''' </summary>
    Public UserModuleRights As String = StrDup(20, "1")
    ''' <summary>
    ''' Expected product code; VerifyActivation compares it with the unscrambled Software field of
    ''' the activation record.
    ''' </summary>
    Private InternalSoftware As String = "ACC-MC8"
    Public LicensedTo As String = "Demo"
    ''' <summary>
    ''' Trial length in days, used only by DemoTimeLeft; CheckDemoTime writes its own literal 30 and
    ''' 31 instead of reading this field.
    ''' </summary>
    Private DemoDaysLimit As Int16 = 30
    ''' <summary>
    ''' Days allowed after the first recorded activation before CheckNeedsKey demands a software
    ''' key.
    ''' </summary>
    Private ActivationLimit As Int16 = 50

    ''' <summary>
    ''' Shared record buffer. FileGet in ValidateIt and OpenActivationFile fills it, and
    ''' VerifyActivation, Check_if_Demo, CheckNeedsKey and SaveActivationReg-style helpers read its
    ''' fields afterwards.
    ''' </summary>
    Public ActFile As ActivationFile
    ''' <summary>
    ''' Check_if_Demo fills these three from the unscrambled Company, Address1 and Address2 fields,
    ''' and the key prompt in CheckNeedsKey lists them.
    ''' </summary>
    Public Lic1 As String
    Public Lic2 As String
    Public Lic3 As String

    ''' <summary>
    ''' Lowers each character code by 2, the inverse of DUnScramble; for example "3/4" becomes
    ''' "1-2". An empty input returns an empty string.
    ''' </summary>
    Public Function DScramble(ByVal SWord As String) As String

        Dim retWord As String = ""
        Dim onLetter, nName, nLetter As String

        nName = ""

        For c As Int32 = 1 To Len(SWord)

            onLetter = Mid(SWord, c, 1)

            Dim ic As Int32 = Asc(onLetter) - 2

            nLetter = Chr(ic)
            nName = nName & nLetter

        Next

        retWord = nName

        Return retWord

    End Function

    ''' <summary>
    ''' Raises each character code by 2, so "1-2" becomes "3/4". For ordinary text, DScramble
    ''' followed by this function gives back the original string.
    ''' </summary>
    Public Function DUnScramble(ByVal SWord As String) As String

        Dim retWord As String = ""
        Dim onLetter, nName, nLetter As String

        nName = ""

        For c As Int32 = 1 To Len(SWord)

            onLetter = Mid(SWord, c, 1)

            Dim ic As Int32 = Asc(onLetter) + 2

            nLetter = Chr(ic)
            nName = nName & nLetter

        Next

        retWord = nName

        Return retWord

    End Function

    ''' <summary>
    ''' Opens the activation file in Random mode and copies its first record into ActFile, showing a
    ''' message box for a missing file, a file that is too short or a read error.
    ''' </summary>
    Public Function ValidateIt(Optional ByVal FilePath As String = "") As Boolean
        Dim RETVAL As Boolean = False
        Dim ActivationPath As String = ""
        ' A blank or whitespace-only argument falls back to MC_Act.lic in the executable's folder.
        If Trim(FilePath) <> "" Then ActivationPath = FilePath Else ActivationPath = RunPath() & "\MC_Act.lic"

        ' The early exit for a missing file only happens when ActFeedback is True; the message
        ' inside is therefore always shown when this branch runs.
        If File.Exists(ActivationPath) = False And ActFeedback = True Then
            Dim strErrMsg As String = "The activation file could not be located." & vbCrLf & vbCrLf _
                                        & ActivationPath
            If ActFeedback = True Then MessageBox.Show(strErrMsg, "Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo FunctionLeave
        End If

        Dim FileLength As Long
        ' Len of the fixed-length structure gives the record size, and using it as the Random-mode
        ' record length lets FileGet read exactly one whole record.
        FileLength = Len(ActFile)
        Dim int As Integer
        Dim FileNum As Long
        FileNum = FreeFile()

        Try
            FileOpen(FileNum, ActivationPath, OpenMode.Random, , , FileLength)
            int = LOF(FileNum)
            Dim ActCount As Integer
            ' Counts the complete records in the file. A file holding 1.5 records' worth of bytes
            ' gives Fix(1.5) = 1, and anything shorter than one record gives 0.
            ActCount = Fix(int / FileLength)

            If ActCount > 0 Then
                ' Only record 1 is read; any further records in the file are ignored.
                FileGet(FileNum, ActFile, 1)
            Else
                If ActFeedback = True Then
                    Dim strErrMsg As String = "The activation file is the wrong length or invalid." & vbCrLf & vbCrLf _
                                                & ActivationPath
                    MessageBox.Show(strErrMsg, "Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
            FileClose(FileNum)
        Catch ex As Exception
            FileClose(FileNum)
            ' ErrorToString returns the message of the last Err error, which the failed FileOpen,
            ' LOF or FileGet has set.
            MessageBox.Show(ErrorToString(), "Open Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo FunctionLeave
        End Try
        FileClose(FileNum)

FunctionLeave:
        Return RETVAL
    End Function

    ''' <summary>
    ''' Folder holding the running assembly; ValidateIt uses it to build its default activation file
    ''' path.
    ''' </summary>
    Public Function RunPath() As String
        Return IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function

    ''' <summary>
    ''' Runs three checks on ActFile: the product code, a key pair derived from ModKey1, and two
    ''' checksums. Any failure shows BadActMessage and returns False.
    ''' </summary>
    Private Function VerifyActivation() As Boolean
        Dim RETVAL As Boolean = False
        Dim byInt, nInt, intCkSum1T, intCkSum2T As Integer
        Dim blnCkMatch As Boolean
        Dim tempWord, SoftWord, byLetter, nLetter, strFull As String
        Dim startInt As Int16

        blnCkMatch = True
        ' The Software field is stored scrambled, so it is unscrambled before being compared,
        ' trimmed, with InternalSoftware.
        strFull = DUnScramble(Trim(ActFile.Software))
        If Trim(strFull) <> Trim(InternalSoftware) Then
            Call BadActMessage()
            GoTo FunctLeave
        End If

        SoftWord = ActFile.ModKey1
        SoftWord = Trim(SoftWord)
        tempWord = ""
        byLetter = ""
        byInt = 0
        nLetter = ""
        nInt = 0

        ' Builds the expected ModKey2 from ModKey1. The character at each odd position has its
        ' code raised by 1, and the character after it has its code lowered by that odd position.
        ' For example, "ABCD" gives B, then 66-1=65 "A", then D, then 68-3=65 "A", which is
        ' "BADA".
        For startInt = 1 To Len(SoftWord) Step 2

            byLetter = Mid(SoftWord, startInt, 1)
            byInt = Asc(byLetter) + 1
            tempWord = tempWord & Chr(byInt)

            ' Handles an odd-length key: its last character has no partner, so only the +1 step is
            ' applied to it.
            If startInt < Len(SoftWord) Then
                nLetter = Mid(SoftWord, startInt + 1, 1)
                nInt = Asc(nLetter) - startInt
                tempWord = tempWord & Chr(nInt)
            End If

        Next

        ' The derived string must equal the trimmed ModKey2 exactly, including case.
        If tempWord <> Trim(ActFile.ModKey2) Then blnCkMatch = False

        intCkSum1T = 0
        intCkSum2T = 0
        ' Sums the character codes of ModKey1 and of the derived string; for "AB" and "BA" both
        ' sums are 131. tempWord has the same length as SoftWord, so Mid never reads past its end.
        ' CkDiff is not checked here.
        For startInt = 1 To Len(SoftWord)

            intCkSum1T = intCkSum1T + Asc(Mid(SoftWord, startInt, 1))
            intCkSum2T = intCkSum2T + Asc(Mid(tempWord, startInt, 1))

        Next

        If intCkSum1T <> ActFile.CkSum1 Then blnCkMatch = False
        If intCkSum2T <> ActFile.CkSum2 Then blnCkMatch = False
        ' The empty True branch lets a full match fall through to RETVAL = True.
        If blnCkMatch = True Then

        Else
            Call BadActMessage()
            GoTo FunctLeave
        End If

        RETVAL = True

FunctLeave:
        Return RETVAL
    End Function

    ''' <summary>
    ''' EndApp defaults to False and every call in this module omits it, so these callers only show
    ''' the message and then return.
    ''' </summary>
    Private Sub BadActMessage(Optional ByVal EndApp As Boolean = False)

        Dim Version As String = My.Application.Info.Version.Major + My.Application.Info.Version.Minor

        Dim strMessage As String = "Your activation file has changed from the original settings or is not valid." & vbCrLf & vbCrLf
        strMessage = strMessage & "Please contact Example Software Co. to get a valid activation file:" & vbCrLf
        strMessage = strMessage & "support@example-software.example" & vbCrLf & vbCrLf

        If EndApp = True Then strMessage = strMessage & "The application will now end." & vbCrLf & vbCrLf _
                                            & "Maintenance Coordinator - Version: 8 ACC"
        MessageBox.Show(strMessage, "Bad Activation File", MessageBoxButtons.OK, MessageBoxIcon.Error)

        ' When EndApp is True, the message is followed by termination through EndProgram.
        If EndApp = True Then EndProgram()

    End Sub

    ''' <summary>
    ''' Replaces three ActFile fields with fixed sample text and shows the structure's ToString
    ''' result; with no override shown, that result is the type name.
    ''' </summary>
    Public Sub TestSettings()

        ActFile.Company = "Example Software Co."
        ActFile.Address1 = "100 Sample Road, Suite 1"
        ActFile.Address2 = "Sampletown, ST 00000"

        MsgBox(ActFile.ToString)

    End Sub

    ''' <summary>
    ''' Flattens ActFile into four pipe-delimited strings saved under application "MC7", section
    ''' "Act", keys AA to AD. The field order in each string must match the order ReadActFileReg
    ''' splits them in.
    ''' </summary>
    Private Sub SaveActFileReg()
        Dim strCustomer, strProduct, strModules, strChkLines As String
        Dim FullLine As String

        ' Each field is trimmed before joining, so a field that itself contains "|" would shift
        ' every later field when the string is split.
        FullLine = Trim(ActFile.Company) & "|" & Trim(ActFile.Address1) & "|" & Trim(ActFile.Address2)
        strCustomer = FullLine

        FullLine = Trim(ActFile.Software) & "|" & Trim(ActFile.Key) & "|" & Trim(ActFile.SingleUser.ToString)
        strProduct = FullLine

        FullLine = Trim(ActFile.ModKey1) & "|" & Trim(ActFile.ModKey2) & "|" & Trim(ActFile.Remote)
        strModules = FullLine

        FullLine = FormatNumber(ActFile.CkSum1) & "|" & FormatNumber(ActFile.CkSum2) & "|" & FormatNumber(ActFile.CkDiff)
        strChkLines = FullLine

        SaveSetting("MC7", "Act", "AA", strCustomer)
        SaveSetting("MC7", "Act", "AB", strProduct)
        SaveSetting("MC7", "Act", "AC", strModules)
        SaveSetting("MC7", "Act", "AD", strChkLines)

    End Sub

    ''' <summary>
    ''' Reads the four registry strings written by SaveActFileReg. A missing key returns the default
    ''' "Demo", and the corresponding ActFile fields are then left untouched.
    ''' </summary>
    Private Sub ReadActFileReg()
        Dim strCustomer, strProduct, strModules, strChkLines As String
        Dim SplitLine As String

        strCustomer = GetSetting("MC7", "Act", "AA", "Demo")
        SplitLine = ""
        If strCustomer <> "Demo" Then
            Call ExtractShorten(strCustomer, SplitLine)
            ActFile.Company = SplitLine
            SplitLine = ""

            Call ExtractShorten(strCustomer, SplitLine)
            ActFile.Address1 = SplitLine
            SplitLine = ""

            Call ExtractShorten(strCustomer, SplitLine)
            ActFile.Address2 = SplitLine

        End If

        strProduct = GetSetting("MC7", "Act", "AB", "Demo")
        If strProduct <> "Demo" Then
            Call ExtractShorten(strProduct, SplitLine)
            ActFile.Software = SplitLine
            SplitLine = ""

            Call ExtractShorten(strProduct, SplitLine)
            ActFile.Key = SplitLine
            SplitLine = ""

            Call ExtractShorten(strProduct, SplitLine)
            If CBool(SplitLine & "True") = True Then ActFile.SingleUser = True Else ActFile.SingleUser = False

        End If

        strModules = GetSetting("MC7", "Act", "AC", "Demo")
        If strModules <> "Demo" Then
            Call ExtractShorten(strModules, SplitLine)
            ActFile.ModKey1 = SplitLine
            SplitLine = ""

            Call ExtractShorten(strModules, SplitLine)
            ActFile.ModKey2 = SplitLine
            SplitLine = ""

            Call ExtractShorten(strModules, SplitLine)
            ActFile.Remote = SplitLine

        End If

        strChkLines = GetSetting("MC7", "Act", "AD", "Demo")
        If strChkLines <> "Demo" Then
            Call ExtractShorten(strChkLines, SplitLine)
            ' Val parses only the leading numeric part of the text and returns 0 when there is
            ' none.
            ActFile.CkSum1 = Val(SplitLine)
            SplitLine = ""

            Call ExtractShorten(strChkLines, SplitLine)
            ActFile.CkSum2 = Val(SplitLine)
            SplitLine = ""

            Call ExtractShorten(strChkLines, SplitLine)
            ActFile.CkDiff = Val(SplitLine)

        End If


    End Sub

    ''' <summary>
    ''' Splits at the first "|". The trimmed text before it goes to strShort and the trimmed rest
    ''' goes to strFull; for example "A|B|C" gives "A" and "B|C". With no pipe, strShort gets the
    ''' whole trimmed string and strFull becomes empty.
    ''' </summary>
    Private Sub ExtractShorten(ByVal strFull As String, ByVal strShort As String)

        Dim ByteLoc As Int16
        ByteLoc = InStr(strFull, "|")
        If ByteLoc < 1 Then
            strShort = Trim(strFull)
            strFull = ""
        Else
            strShort = Trim(Mid(strFull, 1, ByteLoc - 1))
            strFull = Trim(Mid(strFull, ByteLoc + 1, Len(strFull)))
        End If

    End Sub

    ''' <summary>
    ''' Shows the trial reminder, or, when the period is reported as over, offers the choice of
    ''' continuing to activate or quitting.
    ''' </summary>
    Public Sub CheckDemoTime()

        Dim DemoDaysLeft As Int16 = DemoTimeLeft()
        Dim strDaysLeft, strMessage, strMessage1 As String
        If DemoDaysLeft < 31 Then
            ' Shows 30 minus the value returned by DemoTimeLeft, so a return of 25 is displayed as
            ' 5.
            strDaysLeft = FormatNumber(30 - DemoDaysLeft)
            strMessage = "You are running a demostration version of Maintenance Coordinator." & vbCrLf & vbCrLf
            strMessage = strMessage & "This software should either be purchased and validated or removed from all installed computers once this "
            strMessage = strMessage & "30 days inspection period has expired." & vbCrLf & vbCrLf
            strMessage = strMessage & "You have " & strDaysLeft & " days remaining in this inspection period."
            MessageBox.Show(strMessage, "Demo Version", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            strMessage1 = "Your inspection period has expired!" & vbCrLf & vbCrLf
            strMessage1 = strMessage1 & "You should now either consider purchasing and validating the software so you can continue enjoying it, or "
            strMessage1 = strMessage1 & "remove it from all installed computers." & vbCrLf & vbCrLf
            strMessage1 = strMessage1 & "If you have been supplied an activation file from Example Software Co. and would like to activate "
            strMessage1 = strMessage1 & "the software at this time, then please click on the YES button below. Either way we thank you for "
            strMessage1 = strMessage1 & "your interest in our products."
            ' Choosing No ends the process at once; choosing Yes returns to the caller.
            If MessageBox.Show(strMessage1, "Demo Version", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                End
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the trial days remaining, between 0 and DemoDaysLimit for a start date today or
    ''' earlier. The start date is kept scrambled under registry key "Key447" in section "Settings";
    ''' on the first run the default is today's scrambled date, so that date becomes the start.
    ''' </summary>
    Public Function DemoTimeLeft() As Int16
        On Error GoTo PROC_ERR

        Dim RetVal As Int16 = 0
        Dim AA31, Y3, Y6, DiffDIF, Today As Date
        Today = Now
        Dim DM, DemoStartDate, SetDate As String

        DemoStartDate = FormatDateTime(Now, DateFormat.ShortDate)
        DM = GetSetting("READER", "Settings", "Key447", DScramble(DemoStartDate))
        SetDate = DUnScramble(DM)


        ' A stored value that does not unscramble to a valid date ends the process.
        If IsDate(SetDate) = False Then
            MessageBox.Show("Invalid demo start date. Program will now end.", "Invaild Date", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        ' Saves the start date when the stored value equals today, which covers the first run,
        ' when the default was used.
        If SetDate = DemoStartDate Then
            SaveSetting("READER", "Settings", "Key447", DScramble(DemoStartDate))
        End If

        AA31 = DateValue(SetDate)

        Dim DaysLeft As Int32
        ' DateDiff counts day boundaries crossed. A start 10 days ago gives 30 - 10 = 20, and 31
        ' or more days gives 0. A start date in the future gives a negative count, so -5 days
        ' returns 35.
        DaysLeft = DateDiff(DateInterval.Day, AA31, Today)
        If DaysLeft > DemoDaysLimit Then RetVal = 0 Else RetVal = DemoDaysLimit - DaysLeft

' This label is reached both on normal flow and through On Error; Err.Number is non-zero only in
' the error case, and RetVal then still holds 0 unless it was already set.
PROC_ERR:
        If Err.Number <> 0 Then MessageBox.Show(Err.Description, "DemoTimeLeft", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return RetVal
    End Function

    ''' <summary>
    ''' Treats strRights as a string of "1"/"0" flags. Module 0 starts at character 1 and module n
    ''' starts at character n*20. A "1" at the start character grants every right in that module;
    ''' otherwise character start+rightNo decides. For modNo 2 and rightNo 3, characters 40 and then
    ''' 43 are tested. A position past the end gives "" and therefore False.
    ''' </summary>
    Public Function HasRights(ByVal modNo As Int16, ByVal rightNo As Int16, ByVal strRights As String) As Boolean
        Dim bolRet As Boolean
        Dim startPoint As Int32

        bolRet = False
        If modNo = 0 Then
            startPoint = 1
        Else
            startPoint = modNo * 20
        End If


        If Mid(strRights, startPoint, 1) = "1" Then
            bolRet = True
        ElseIf Mid(strRights, startPoint + rightNo, 1) = "1" Then
            bolRet = True
        End If

        Return bolRet

    End Function

    ''' <summary>
    ''' Returns SettingsID from the first MainSettings row. It returns 1 when the connection cannot
    ''' be opened or the table is empty.
    ''' </summary>
    Public Function GetSettingsID() As Integer
        Dim SetID As Int32 = 1
        Dim SearchMainSettings As String = "SELECT * FROM MainSettings"

        Dim Main_dbConnection As New OleDb.OleDbConnection(MainConnect)

        Try
            Main_dbConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo PROC_Exit
        End Try

        Dim Main_dbCommand As New OleDb.OleDbCommand(SearchMainSettings, Main_dbConnection)
        Dim Main_dbDataReader As OleDb.OleDbDataReader = Main_dbCommand.ExecuteReader

        If Main_dbDataReader.HasRows Then
            Main_dbDataReader.Read()
            SetID = Main_dbDataReader.Item("SettingsID")
        End If

        Main_dbDataReader.Close()
        Main_dbConnection.Close()

PROC_Exit:
        Return SetID
    End Function

    ''' <summary>
    ''' Loads MainSettings into the typed MCMainDataSet and finds the row whose key is
    ''' GetSettingsID. It then writes the scrambled key to KCode and pushes the change back. Any
    ''' failure, including a Find that returns no row, shows the message and returns False.
    ''' </summary>
    Public Function SaveKeytoSettings(ByVal strKey As String) As Boolean
        Dim RetVal As Boolean = False
        Dim SearchMainSettings As String = "SELECT * FROM MainSettings"
        Dim SetID As Int32

        Dim Main_da As New OleDb.OleDbDataAdapter(SearchMainSettings, MainConnect())
        Dim Main_ds As New MCMainDataSet
        Dim Main_cb As OleDb.OleDbCommandBuilder
        Dim Main_Row As DataRow
        SetID = GetSettingsID()

        Try
            Main_da.Fill(Main_ds, "MainSettings")
            Main_Row = Main_ds.Tables("MainSettings").Rows.Find(SetID.ToString)
            Main_Row.BeginEdit()
            ' The two-character "^K" prefix is scrambled along with the key; GetSettingsKey skips
            ' the first two stored characters before unscrambling, which drops this prefix.
            strKey = "^K" & strKey
            Main_Row("KCode") = DScramble(strKey)
            Main_Row.EndEdit()
            ' The command builder derives the UPDATE statement from the SELECT, so it has to exist
            ' before Update runs.
            Main_cb = New OleDb.OleDbCommandBuilder(Main_da)
            Main_da.Update(Main_ds, "MainSettings")
            Main_ds.AcceptChanges()
            RetVal = True
        Catch ex As Exception
            Dim strMessage As String
            strMessage = ex.Message & vbCrLf & vbCrLf
            strMessage = strMessage & "The most likey cause of this error is that you're using a database that is not correctly setup."
            strMessage = strMessage & vbCrLf & vbCrLf & "Maintenance Coordinator ACC"
            MessageBox.Show(strMessage, "SaveKeytoSettings", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Return RetVal

    End Function

    ''' <summary>
    ''' Reads KCode from the first MainSettings row and returns the unscrambled key. It returns an
    ''' empty string when the table is empty or the value is null.
    ''' </summary>
    Public Function GetSettingsKey() As String
        Dim RetVal As String = ""
        Dim SearchMainSettings As String = "SELECT * FROM MainSettings"
        Dim SetID As Int32 = 0
        Dim Main_dr As OleDb.OleDbDataReader
        Main_dr = MainDataReader(SearchMainSettings)

        Dim strShortKey As String

        Try
            If Main_dr.HasRows Then
                Main_dr.Read()
                If IsDBNull(Main_dr("KCode")) = False Then
                    ' Skips the two scrambled prefix characters. A saved "AB" is stored as the
                    ' scramble of "^KAB"; dropping 2 characters and unscrambling gives "AB" back.
                    strShortKey = Mid(Main_dr("KCode"), 3, Len(Main_dr("KCode")))
                    RetVal = DUnScramble(strShortKey)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Retreive Key", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo PROC_Exit
        End Try

        Main_dr.Close()

PROC_Exit:
        Return RetVal

    End Function

    ''' <summary>
    ''' Resolves the activation file path, rejects a missing file or one under 200 bytes, reads
    ''' record 1 into ActFile, and returns the result of VerifyActivation.
    ''' </summary>
    Public Function OpenActivationFile(Optional ByVal ActPath As String = "") As Boolean
        Dim RETVAL As Boolean = False
        Dim ActivationPath As String = ""
        Dim clsMod As selveZa.clsModules
        If Trim(ActPath) <> "" Then
            ActivationPath = ActPath
        Else
            clsMod = New selveZa.clsModules()
            ActivationPath = clsMod.GetAppDataPath() & "\MC_Act.lic"
            clsMod = Nothing
        End If

        If File.Exists(ActivationPath) = False Then
            If ActFeedback = True Then
                Dim strErrMsg As String = "The Activation file could not be located." & vbCrLf & vbCrLf _
                                            & ActivationPath
                MessageBox.Show(strErrMsg, "Open Activation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf FileLen(ActivationPath) < 200 Then
            If ActFeedback = True Then
                Dim strErrMsg As String = "The Activation file is not of the proper format." & vbCrLf & vbCrLf _
                                            & ActivationPath
                MessageBox.Show(strErrMsg, "Open Activation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else

            Dim FileLength As Long
            FileLength = Len(ActFile)
            Dim int As Integer
            Dim FileNum As Long
            FileNum = FreeFile()

            Try
                FileOpen(FileNum, ActivationPath, OpenMode.Random, , , FileLength)
                int = LOF(FileNum)
                Dim ActCount As Integer
                ActCount = Fix(int / FileLength)

                ' The first record is read only when at least one complete record fits in the
                ' file.
                If ActCount > 0 Then FileGet(FileNum, ActFile, 1)

                FileClose(FileNum)
            Catch ex As Exception
                ' A read error shows the message and ends the process; the lines after End are not
                ' reached.
                MessageBox.Show(ErrorToString(), "Open Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
                FileClose(FileNum)
                End
                GoTo FunctionLeave
            End Try

            FileClose(FileNum)

            RETVAL = VerifyActivation()

        End If

FunctionLeave:
        Return RETVAL

    End Function

    ''' <summary>
    ''' Compares the unscrambled key from the activation file with the key saved in the database; a
    ''' match returns False with no prompt. Otherwise, once more than ActivationLimit days have
    ''' passed since the first activation, it asks for a key and ends the process when the entry is
    ''' not accepted.
    ''' </summary>
    Public Function CheckNeedsKey() As Boolean
        Dim RETVAL As Boolean = True
        Dim actKey As String = DUnScramble(Trim(ActFile.Key))
        Dim strSavedKey As String = GetSettingsKey()

        If actKey = strSavedKey Then
            RETVAL = False
            GoTo FunctionLeave
        End If

        ' The activation date is kept scrambled under a separate registry key written by
        ' SaveActivationDate; until it is written, the default text is not a date and no prompt
        ' appears.
        Dim strDemo As String = GetSetting("Adobe PDF", "Settings", "Key447", "Export Image")
        strDemo = DUnScramble(strDemo)
        If IsDate(strDemo) Then
            Dim AppDate As DateTime = CDate(strDemo)
            Dim ActDays As Int32 = (DateDiff(DateInterval.Day, AppDate, Now()))

            ' The prompt appears only when more than 50 days have passed; for example, an
            ' activation 51 days ago triggers it.
            If ActDays > ActivationLimit Then
                Dim strMessage As String = ActivationLimit.ToString & " days or more have passed since the software was first activated. A 'Software Key' must now be entered to continue "
                strMessage = strMessage & " using the software." & vbCrLf & vbCrLf & "Software keys are provided once the return policy expires and the purchase has been paid in full." & vbCrLf & vbCrLf
                strMessage = strMessage & "If these conditions have been satisified and you have not received the 'Software Key, then you should contact support at 'support@example-software.example'" & vbCrLf & vbCrLf

                Dim strAddInfo As String = ""
                If ActFile.SingleUser = True Then strAddInfo = "You are running a 'single user', non-network version of Maintenance Coordinator (accessible from one computer only)." & vbCrLf & vbCrLf Else strAddInfo = "You are running a 'site license', network version of Maintenance Coordinator." & vbCrLf & vbCrLf
                strAddInfo = strAddInfo & "This version is licensed for use to:" & vbCrLf
                strAddInfo = strAddInfo & Trim(Lic1) & vbCrLf
                If Trim(Lic2) <> "" Then strAddInfo = strAddInfo & Trim(Lic2) & vbCrLf
                If Trim(Lic3) <> "" Then strAddInfo = strAddInfo & Trim(Lic3) & vbCrLf

                strMessage = strMessage & strAddInfo & vbCrLf & vbCrLf & "Please enter your software key below."
                Dim strSoftKey As String = InputBox(strMessage, "Enter Software Key (ACC)", "Enter Key")

                ' This fixed literal, compared without regard to case, is accepted and returns
                ' False without saving anything.
                If UCase(strSoftKey) = "MASTER-KEY-PLACEHOLDER" Then
                    RETVAL = False
                    GoTo FunctionLeave
                End If

                ' A key equal to the one in the activation file is stored uppercased and trimmed.
                ' If saving fails, control falls through to the invalid-key message and the
                ' process ends.
                If actKey = strSoftKey Then
                    If SaveKeytoSettings(UCase(Trim(strSoftKey))) = True Then
                        MessageBox.Show("The software key has been accepted and applied.", "Software Key", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        RETVAL = False
                        GoTo FunctionLeave
                    End If
                ElseIf UCase(strSoftKey) = "RESET ONCE" And UCase(strSavedKey) <> "RESET ONCE" Then
                    ' DateAdd returns a Date, which is converted to text in the current culture's
                    ' format before it is scrambled.
                    Dim NewStartDate As String = DateAdd(DateInterval.Day, -(15), Now)
                    If SaveKeytoSettings(UCase(Trim(strSoftKey))) = True Then
                        SaveSetting("READER", "Settings", "Key447", DScramble(NewStartDate))
                        MessageBox.Show("The temporary software key has been accepted and applied.", "Software Key", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        RETVAL = False
                        GoTo FunctionLeave
                    End If

                End If

                ' Any other entry, including Cancel, which makes InputBox return an empty string,
                ' reaches this message and ends the process.
                Dim strTitle As String = "Maintenance Coordinator ACC" & vbCrLf
                Dim strFormat As String = String.Format("Version {0}", My.Application.Info.Version.ToString())
                strTitle = strTitle & strFormat
                Dim strWrongMessage As String = "Invalid or no software key was entered. The application will now end." & vbCrLf & vbCrLf
                strWrongMessage = strWrongMessage & strTitle
                MessageBox.Show(strWrongMessage, "Bad Software Key", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End

            End If

        End If

FunctionLeave:
        Return RETVAL

    End Function

    ''' <summary>
    ''' Returns True, meaning demo mode, when the activation file cannot be opened or verified.
    ''' Otherwise it fills the licence text, records the activation date, runs CheckNeedsKey and
    ''' returns False.
    ''' </summary>
    Public Function Check_if_Demo() As Boolean
        Dim RETVAL As Boolean = True

        If OpenActivationFile() = False Then
            GoTo FunctionLeave
        End If


        Lic1 = DUnScramble(Trim(ActFile.Company))
        Lic2 = DUnScramble(Trim(ActFile.Address1))
        Lic3 = DUnScramble(Trim(ActFile.Address2))
        ' Joins the three unscrambled lines with hyphens, for example "Company-Street-Town".
        LicensedTo = Lic1 & "-" & Lic2 & "-" & Lic3

        RETVAL = False
        ' The date is recorded before CheckNeedsKey runs, so on a first activation the day count
        ' is 0 and no key is requested. The return value of CheckNeedsKey is not used; it ends the
        ' process itself when needed.
        Call SaveActivationDate()
        Call CheckNeedsKey()
FunctionLeave:
        Return RETVAL
    End Function

    ''' <summary>
    ''' Writes today's scrambled short date only when the stored value is not a valid date, so the
    ''' first activation date is kept.
    ''' </summary>
    Private Sub SaveActivationDate()

        Dim NowDate As DateTime = Now
        Dim strNaw As String = FormatDateTime(Now, DateFormat.ShortDate)
        Dim strActDate As String = GetSetting("Adobe PDF", "Settings", "Key447", "Export Image")
        strActDate = DUnScramble(strActDate)
        If IsDate(strActDate) = False Then SaveSetting("Adobe PDF", "Settings", "Key447", DScramble(strNaw))

    End Sub

    ''' <summary>
    ''' Returns the signed day count from now to the stored activation date; a date 10 days in the
    ''' past gives -10. It returns 0 when no valid date is stored.
    ''' </summary>
    Private Function GetActivationDays() As Int32
        Dim RetVal As Int32 = 0
        Dim NowDate As DateTime = Now

        Dim strActDate As String = GetSetting("Adobe PDF", "Settings", "Key447", "Export Image")
        strActDate = DUnScramble(strActDate)
        If IsDate(strActDate) = False Then

        ElseIf IsDate(strActDate) = True Then
            Dim EndDate As DateTime = CDate(strActDate)
            RetVal = (DateDiff(DateInterval.Day, Now, EndDate))
        End If

        Return RetVal
    End Function

    ''' <summary>
    ''' Reads PWOn from the first MainSettings row, treating null as False, and copies a non-null
    ''' UseWinAuth into PassUseWin. A connection failure offers to launch MCConnections.exe and then
    ''' ends the process whichever button is chosen.
    ''' </summary>
    Public Function IsPasswordOn() As Boolean
        Dim RETVAL As Boolean = False

        Dim SearchMainSettings As String = "SELECT * FROM MainSettings"
        Dim SetID As Int32 = 0
        Dim ConString As String = MainConnect()
        Dim Main_dbConnection As New OleDb.OleDbConnection(ConString)

        Try
            Main_dbConnection.Open()
        Catch ex As Exception
            Dim strConnectMess As String = "These was an error connecting to the database: " & ex.Message & vbCrLf & vbCrLf
            strConnectMess = strConnectMess & "Would you like to open the database connections routine?" & vbCrLf & vbCrLf & "(Routine: IsPasswordOn)" & vbCrLf
            strConnectMess = strConnectMess & "Connection: " & ConString & vbCrLf & vbCrLf
            strConnectMess = strConnectMess & "SQL Select: " & SearchMainSettings
            If MessageBox.Show(strConnectMess, "Open Main Connection", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Error) = DialogResult.Yes Then
                Dim strNewApp As String = IO.Path.Combine(AppPath(), "MCConnections.exe")
                LaunchApp(strNewApp)
            End If
            End
            GoTo PROC_Exit
        End Try

        Dim cmd As New OleDb.OleDbCommand(SearchMainSettings, Main_dbConnection)
        Dim Main_dr As OleDb.OleDbDataReader

        Try
            Main_dr = cmd.ExecuteReader

            If Main_dr.HasRows Then
                Main_dr.Read()
                ' PWOn is converted from the database value to Boolean by implicit conversion.
                If IsDBNull(Main_dr("PWOn")) = False Then RETVAL = Main_dr("PWOn") Else RETVAL = False
                If IsDBNull(Main_dr("UseWinAuth")) = False Then
                    PassUseWin = Main_dr("UseWinAuth")
                End If
            End If

        Catch ex As Exception
            Dim strAddition As String = vbCrLf & vbCrLf & "Error connecting to database. Please restart the application"
            MessageBox.Show(ex.Message & strAddition, "IsPasswordOn", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LaunchApp(IO.Path.Combine(AppPath(), "MCConnections.exe"))
            Main_dbConnection.Close()

            End
            GoTo PROC_Exit

        End Try

        Main_dr.Close()
        Main_dbConnection.Close()

PROC_Exit:
        Return RETVAL
    End Function

    ''' <summary>
    ''' Uses the same load, find, edit and update sequence as SaveKeytoSettings to store the PWOn
    ''' flag; any failure is reported and returns False.
    ''' </summary>
    Public Function SavePasswordMode(ByVal TurnOn As Boolean) As Boolean
        Dim RETVAL As Boolean = False

        Dim SetID As Int32 = GetSettingsID()
        Dim MainSTR As String = "SELECT * FROM MainSettings"

        Dim Main_da As New OleDb.OleDbDataAdapter(MainSTR, MainConnect())
        Dim Main_ds As New MCMainDataSet
        Dim Main_Row As DataRow
        Dim Main_cb As OleDb.OleDbCommandBuilder
        Dim VerID As Int32
        VerID = GetSettingsID()

        Try

            Main_da.Fill(Main_ds, "MainSettings")
            Main_Row = Main_ds.Tables("MainSettings").Rows.Find(SetID.ToString)
            Main_Row.BeginEdit()
            Main_Row("PWOn") = TurnOn
            Main_Row.EndEdit()
            Main_cb = New OleDb.OleDbCommandBuilder(Main_da)
            ' The update command is taken from the builder explicitly before Update is called.
            Main_da.UpdateCommand = Main_cb.GetUpdateCommand()
            Main_da.Update(Main_ds, "MainSettings")
            Main_ds.AcceptChanges()
            RETVAL = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Password Mode", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try
PROC_Exit:
        Return RETVAL

    End Function

    ''' <summary>
    ''' Stores the UseWinAuth flag the same way as SavePasswordMode, and reports errors under the
    ''' same title.
    ''' </summary>
    Public Function SaveWinAuth(ByVal UseWinAuth As Boolean) As Boolean
        Dim RETVAL As Boolean = False

        Dim SetID As Int32 = GetSettingsID()
        Dim MainSTR As String = "SELECT * FROM MainSettings"

        Dim Main_da As New OleDb.OleDbDataAdapter(MainSTR, MainConnect())
        Dim Main_ds As New MCMainDataSet
        Dim Main_Row As DataRow
        Dim Main_cb As OleDb.OleDbCommandBuilder
        Dim VerID As Int32
        VerID = GetSettingsID()

        Try

            Main_da.Fill(Main_ds, "MainSettings")
            Main_Row = Main_ds.Tables("MainSettings").Rows.Find(SetID.ToString)
            Main_Row.BeginEdit()
            Main_Row("UseWinAuth") = UseWinAuth
            Main_Row.EndEdit()
            Main_cb = New OleDb.OleDbCommandBuilder(Main_da)
            Main_da.UpdateCommand = Main_cb.GetUpdateCommand()
            Main_da.Update(Main_ds, "MainSettings")
            Main_ds.AcceptChanges()
            RETVAL = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Password Mode", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try
PROC_Exit:
        Return RETVAL

    End Function

    ''' <summary>
    ''' End terminates the process; the Catch block ignores any exception raised by these
    ''' statements.
    ''' </summary>
    Public Sub EndProgram()
        Try
            Stop
            End
        Catch ex As Exception
            ' Don't do anything...
        End Try
    End Sub

    ''' <summary>
    ''' Fixed-length layout read by FileGet from the Random-mode activation file. VBFixedString
    ''' sizes and field order set Len(ActFile) and each field's offset, so changing either stops
    ''' existing .lic files from being read correctly.
    ''' </summary>
    Public Structure ActivationFile

        <VBFixedString(25)> Public Software As String
        <VBFixedString(40)> Public Company As String
        <VBFixedString(40)> Public Address1 As String
        <VBFixedString(40)> Public Address2 As String
        <VBFixedString(30)> Public Key As String
        Public SingleUser As Boolean
        <VBFixedString(10)> Public InstallDate As String
        <VBFixedString(10)> Public ActivationDate As String
        <VBFixedString(30)> Public UserKey As String
        <VBFixedString(40)> Public ModKey1 As String
        <VBFixedString(40)> Public ModKey2 As String
        ''' <summary>
        ''' CkSum1 and CkSum2 are checked by VerifyActivation; CkDiff is only copied to and from the
        ''' registry.
        ''' </summary>
        Public CkSum1 As Int16
        Public CkSum2 As Int16
        Public CkDiff As Int16
        <VBFixedString(5)> Public Remote As String
        <VBFixedString(55)> Public Future As String

    End Structure


End Module
