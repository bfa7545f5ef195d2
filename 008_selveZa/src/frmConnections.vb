' Edits the six database connection values held in the shared DBPaths, using one text box for
' each. On load the boxes are filled by unscrambling DBPaths. The browse buttons, the
' default-paths menu and opening a settings file refill them, and typing, the default-paths menu
' and opening a file set HasChanges. Accept scrambles the text back into DBPaths and writes it to
' the default settings file through SaveDBConnections. Close asks about recorded changes and can
' restore the DBPaths captured at load. When SingleUser is set, the main, work and buy values must
' contain "C:" before anything is applied or saved.
Imports DevExpress
Imports System
Imports System.Xml.XPath
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb

Public Class frmConnections
    ''' <summary>
    ''' Read only by btnClose_Click to decide whether to ask before closing; nothing in this class
    ''' sets it back to False.
    ''' </summary>
    Private HasChanges As Boolean = False
    ''' <summary>The shared DBPaths as the dialog found it, put back when the user declines the changes.</summary>
    Private LoadedPaths As DatabasePathsFile
    
    Private Sub btnMainDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainDB.Click
        Dim TMP As String

        TMP = BrowseDB("Main Database", Trim(txtMainDB.Text))
        ' BrowseDB returns "" when its dialog is cancelled, so this test keeps the box's current
        ' text instead of blanking it.
        If Trim(TMP) <> "" Then
            txtMainDB.Text = TMP
        End If
    End Sub

    Private Sub btnWorkDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWorkDB.Click
        Dim TMP As String

        TMP = BrowseDB("Work orders Database", Trim(txtMainDB.Text))
        If Trim(TMP) <> "" Then
            txtWorkDB.Text = TMP
        End If
    End Sub

    Private Sub btnBuyDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyDB.Click
        Dim TMP As String

        TMP = BrowseDB("Purchasing and Receiving Database", Trim(txtMainDB.Text))
        If Trim(TMP) <> "" Then
            txtBuyDB.Text = TMP
        End If
    End Sub

    Private Sub btnPersonalDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalDB.Click
        Dim TMP As String

        TMP = BrowseDB("Personal Database", Trim(txtMainDB.Text))
        If Trim(TMP) <> "" Then
            txtPersonalDB.Text = TMP
        End If
    End Sub

    Private Sub mnuSetDefaultPaths_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSetDefaultPaths.ItemClick
        ' Only Yes applies the defaults; No and Cancel both leave every box untouched.
        If MessageBox.Show("Do you want to overwrite the currently set database connections with the default connections used by the application?", "Default Paths", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            txtMainDB.Text = CreateConnection("C:\Maintenance Coordinator ACC\MCMain.mdb")
            txtWorkDB.Text = CreateConnection("C:\Maintenance Coordinator ACC\MCWork.mdb")
            txtBuyDB.Text = CreateConnection("C:\Maintenance Coordinator ACC\ZalroZa.mdb")
            txtPersonalDB.Text = CreateConnection("C:\Maintenance Coordinator ACC\Personal.mdb")
            txtIssuesDB.Text = CreateConnection("C:\Maintenance Coordinator ACC\IxreRix.mdb")
            txtSafetyDB.Text = CreateConnection("C:\Maintenance Coordinator ACC\BellaVel.mdb")
            HasChanges = True
        End If
    End Sub

    Private Sub frmDBPaths_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption only reports the mode; the mode itself is enforced by the "C:" checks in the
        ' save and accept paths.
        If SingleUser Then
            lblUserMode.Caption = "Single User"
        Else
            lblUserMode.Caption = "Multiple Users"
        End If
        ' Captured before anything can change DBPaths, so that declining on Close can undo an
        ' OpenDBSettings that has already overwritten it.
        LoadedPaths = DBPaths
        PopulateConnections()
    End Sub

    Private Sub PopulateConnections()
        ' Each stored value is trimmed before sUnScramble, and UserDB feeds the Personal box,
        ' matching the field order AssignConnections writes back.
        txtMainDB.Text = sUnScramble(Trim(DBPaths.MainDB))
        txtWorkDB.Text = sUnScramble(Trim(DBPaths.WorkDB))
        txtBuyDB.Text = sUnScramble(Trim(DBPaths.BuyDB))
        txtPersonalDB.Text = sUnScramble(Trim(DBPaths.UserDB))
        txtIssuesDB.Text = sUnScramble(Trim(DBPaths.IssueDB))
        txtSafetyDB.Text = sUnScramble(Trim(DBPaths.SafeDB))
    End Sub
    ''' <summary>
    ''' Writes the current box text, untrimmed, to FileName, or to the default settings file when
    ''' FileName is blank or whitespace. It repeats the single-user check itself, so it exits
    ''' without writing when the check fails, whoever calls it.
    ''' </summary>
    Private Sub SavePaths(Optional ByVal FileName As String = "")
        Dim SettingsFile As String
        Dim MainDB As String
        Dim WorkDB As String
        Dim BuyDB As String
        Dim PersonalDB As String
        Dim IssuesDB As String
        Dim SafetyDB As String
        Dim Invalid As String = "One or more of your databases appear to be on a network drive, and you have a single user license or are running a demo."
        Invalid += ControlChars.CrLf & ControlChars.CrLf & "Database paths cannot be applied as presently configured and can only reside on a local C drive!"

        If SingleUser Then
            ' InStr gives the 1-based position of "C:" anywhere in the upper-cased text, or 0 when
            ' it is absent. For example, "c:\data\a.mdb" gives 1 and passes, while
            ' "\\server\a.mdb" gives 0 and fails. Because of Or, one failing box of the three
            ' checked blocks the save.
            If InStr(UCase(txtMainDB.Text), "C:") < 1 Or InStr(UCase(txtWorkDB.Text), "C:") < 1 Or InStr(UCase(txtBuyDB.Text), "C:") < 1 Then
                MessageBox.Show(Invalid, "Invalid Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        SettingsFile = "C:\Maintenance Coordinator ACC\MCSet.set"
        If Trim(FileName) <> "" Then
            SettingsFile = FileName
        End If
        MainDB = txtMainDB.Text
        WorkDB = txtWorkDB.Text
        BuyDB = txtBuyDB.Text
        PersonalDB = txtPersonalDB.Text
        IssuesDB = txtIssuesDB.Text
        SafetyDB = txtSafetyDB.Text
        If SaveDBConnections(MainDB, WorkDB, BuyDB, PersonalDB, IssuesDB, SafetyDB, True, SettingsFile) Then
        End If

    End Sub
    Private Sub mnuOpenCustomSetup_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuOpenCustomSetup.ItemClick
        Try
            With OpenDialog
                .InitialDirectory = "C:\Maintenance Coordinator ACC"
                .Title = "Database Settings"
                .FileName = "Mcset.set"
                .Filter = "All Files|*.*|Database Settings|*.set"
                ' FilterIndex is 1-based, so the dialog opens on the *.set filter rather than All
                ' Files.
                .FilterIndex = 2
            End With
            If OpenDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then OpenDBSettings(OpenDialog.FileName)
        Catch ex As Exception
            ' Inside a Catch, Err.Description carries the message of the caught exception.
            MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub OpenDBSettings(ByVal FName As String)
        Dim FF As Integer
        Dim nLength As Integer
        Dim FileSize As Integer
        Dim NumRecords As Integer
        Dim tmpItems() As Integer
        If Trim(FName) = "" Then
            Exit Sub
        End If
        ' The random-access record length is whatever Len reports for DBPaths, so a settings file
        ' only reads correctly if it was written with the same record layout.
        nLength = Len(DBPaths)
        FF = FreeFile()
        Try
            FileOpen(FF, FName, OpenMode.Random, , , nLength)
            FileSize = LOF(FF)
            ' Fix drops any partial trailing record. For example, a 500-byte file with 200-byte
            ' records gives Fix(2.5) = 2 records, while a file shorter than one record gives 0 and
            ' the error message.
            NumRecords = Fix(FileSize / nLength)
            If NumRecords > 0 Then
                ' Only the first record is read, and it replaces the shared DBPaths at once,
                ' before the user accepts anything; declining on Close puts the old one back.
                FileGet(FF, DBPaths, 1)
                PopulateConnections()
                HasChanges = True
            Else
                MessageBox.Show("There was a problem opening the settings file.", "Open Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' FileClose takes an array of file numbers, so FF is wrapped in a one-item array; the
            ' Catch closes it the same way so the number is released on failure too.
            ReDim tmpItems(0)
            tmpItems(0) = FF
            FileClose(tmpItems)

        Catch ex As Exception
            ReDim tmpItems(0)
            tmpItems(0) = FF
            FileClose(tmpItems)
            ' Called with no argument, ErrorToString returns the message of the current Err.
            MessageBox.Show(ErrorToString(), "Open Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub mnuSaveCustomSettings_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSaveCustomSettings.ItemClick
        ' Any later failure, including in the dialog or SaveDBConnections, is passed over and
        ' execution continues with the next statement, so no error reaches the user from this
        ' handler.
        On Error Resume Next
        Dim Fname As String
        Dim MainDB As String
        Dim WorkDB As String
        Dim BuyDB As String
        Dim PersonalDB As String
        Dim IssuesDB As String
        Dim SafetyDB As String
        Dim Invalid As String = "One or more of your databases appear to be on a network drive, and you have a single user license or are running a demo."
        Invalid += ControlChars.CrLf & ControlChars.CrLf & "Database paths cannot be applied as presently configured and can only reside on a local C drive!"

        If SingleUser Then
            If InStr(UCase(txtMainDB.Text), "C:") < 1 Or InStr(UCase(txtWorkDB.Text), "C:") < 1 Or InStr(UCase(txtBuyDB.Text), "C:") < 1 Then
                MessageBox.Show(Invalid, "Invalid Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        With SaveDialog

            .InitialDirectory = "C:\Maintenance Coordinator ACC"
            .AddExtension = True
            ' With AddExtension and this single filter, a typed name without an extension gets
            ' ".set" appended, so "plant2" becomes "plant2.set".
            .Filter = "Settings File (.set)|*.set"
        End With
        If (SaveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then


            Fname = SaveDialog.FileName
            ' Values are trimmed here before saving, unlike in SavePaths, which passes the raw box
            ' text.
            MainDB = Trim(txtMainDB.Text)
            BuyDB = Trim(txtBuyDB.Text)
            PersonalDB = Trim(txtPersonalDB.Text)
            IssuesDB = Trim(txtIssuesDB.Text)
            SafetyDB = Trim(txtSafetyDB.Text)
            WorkDB = Trim(txtWorkDB.Text)

            If SaveDBConnections(MainDB, WorkDB, BuyDB, PersonalDB, IssuesDB, SafetyDB, True, Fname) Then
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim ans As System.Windows.Forms.DialogResult

        ' When no change is recorded this handler does nothing, and DBPaths is left as it is.
        If HasChanges Then
            ans = MessageBox.Show("Your settings have changed. Do you wish to apply them?", "Accept Changes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If ans = System.Windows.Forms.DialogResult.Yes Then
                ' PerformClick runs btnAccept_Click, which may itself refuse on the single-user
                ' check and set DialogResult to None, keeping the form open.
                btnAccept.PerformClick()
            ElseIf ans = System.Windows.Forms.DialogResult.Cancel Then
                ' None stops a modal form from closing on this click, so the user returns to the
                ' dialog with the edits intact.
                Me.DialogResult = System.Windows.Forms.DialogResult.None
                Exit Sub
            Else
                ' Restores the value captured at load. The Tag value "Cancel" lets the caller tell
                ' this outcome apart from Accept's "Changed".
                DBPaths = LoadedPaths
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Tag = "Cancel"
                Me.Hide()
            End If
        End If
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim Invalid As String = "One or more of your databases appear to be on a network drive, and you have a single user license or are running a demo."
        Invalid += ControlChars.CrLf & ControlChars.CrLf & "Database paths cannot be applied as presently configured and can only reside on a local C drive!"

        If SingleUser Then
            If InStr(UCase(txtMainDB.Text), "C:") < 1 Or InStr(UCase(txtWorkDB.Text), "C:") < 1 Or InStr(UCase(txtBuyDB.Text), "C:") < 1 Then
                MessageBox.Show(Invalid, "Invalid Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.DialogResult = System.Windows.Forms.DialogResult.None
                Exit Sub
            End If
        End If
        ' DialogResult is set before the work so that a modal caller sees OK. DBPaths is updated
        ' in memory first, and then SavePaths writes the boxes to the default settings file.
        ' Nothing here reopens the databases, hence the restart notice.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        AssignConnections()
        SavePaths()
        Me.Tag = "Changed"
        MessageBox.Show("The application should be restarted so the new connections can be applied.", "Changes Made", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Inverse of PopulateConnections: each box is trimmed and passed through sScramble into its
    ''' DBPaths field, with the Personal box going to UserDB.
    ''' </summary>
    Private Sub AssignConnections()
        DBPaths.MainDB = sScramble(Trim(txtMainDB.Text))
        DBPaths.WorkDB = sScramble(Trim(txtWorkDB.Text))
        DBPaths.BuyDB = sScramble(Trim(txtBuyDB.Text))
        DBPaths.UserDB = sScramble(Trim(txtPersonalDB.Text))
        DBPaths.IssueDB = sScramble(Trim(txtIssuesDB.Text))
        DBPaths.SafeDB = sScramble(Trim(txtSafetyDB.Text))
    End Sub
    ''' <summary>
    ''' Returns True unless SingleUser is set and ckConn has no "C:". Unlike the other checks, it
    ''' does not upper-case the text first, and it shows its own message when it fails.
    ''' </summary>
    Private Function CkSingleUser(ByVal ckConn As String) As Boolean
        CkSingleUser = True
        If SingleUser Then
            If InStr(ckConn, "C:") < 1 Then
                CkSingleUser = False
                MessageBox.Show("The databases must reside on the local C drive when with a Single User License or running in Demo mode.", "Set Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Function

    ''' <summary>
    ''' Any key that raises KeyPress, even one that leaves the text unchanged, marks the dialog as
    ''' changed.
    ''' </summary>
    Private Sub txtMainDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMainDB.KeyPress
        HasChanges = True
    End Sub
    Private Sub txtAddOnDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIssuesDB.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtBuyDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBuyDB.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtPersonalDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPersonalDB.KeyPress
        HasChanges = True
    End Sub

    Private Sub txtWorkDB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWorkDB.KeyPress
        HasChanges = True
    End Sub
    ''' <summary>
    ''' Shows OpenFileDialog1, limited to existing .mdb files, and returns CreateConnection's value
    ''' for the chosen file, or "" when the dialog is cancelled. A non-blank CurrentPath becomes the
    ''' starting folder and presets the name box to "*.mdb"; a blank one leaves both as the dialog
    ''' last had them.
    ''' </summary>
    Private Function BrowseDB(ByVal strDBType As String, Optional ByVal CurrentPath As String = "C:\Maintenance Coordinator ACC\") As String

        Dim mSave As String = ""

        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            .Filter = "Microsoft Access Databases (*.mdb)|*.mdb"
            .FilterIndex = 1
            If Trim(CurrentPath) <> "" Then
                .InitialDirectory = CurrentPath
                .FileName = "*.mdb"
            End If
            .Multiselect = False
            .ShowReadOnly = False

        End With

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            mSave = CreateConnection(OpenFileDialog1.FileName)
        End If

        Return mSave
    End Function
    ''' <summary>
    ''' Returns everything after the first "=" in FullConn, trimmed. For example, "Data
    ''' Source=C:\a.mdb" has "=" at position 12, so the result is "C:\a.mdb". Text without "=" and
    ''' blank input both give "".
    ''' </summary>
    Private Function PathOnly(ByVal FullConn As String) As String
        Dim tmp As String
        Dim LocationSTR As Integer

        tmp = ""

        If Trim(FullConn) = "" Then
            Return tmp
        End If

        LocationSTR = InStr(FullConn, "=")

        If LocationSTR > 0 Then
            tmp = Trim(Mid(FullConn, LocationSTR + 1, Len(FullConn)))
        End If
        Return tmp
    End Function

    Private Sub btnIssuesDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssuesDB.Click
        Dim TMP As String

        TMP = BrowseDB("Issues Tracking Database", Trim(txtMainDB.Text))
        If Trim(TMP) <> "" Then
            txtIssuesDB.Text = TMP
        End If
    End Sub


    Private Sub btnSafetyDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSafetyDB.Click
        Dim TMP As String

        TMP = BrowseDB("Safety Management Database", Trim(txtMainDB.Text))
        If Trim(TMP) <> "" Then
            txtSafetyDB.Text = TMP
        End If
    End Sub
End Class
