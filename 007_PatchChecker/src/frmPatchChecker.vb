Imports System.IO
Public Class frmPatchChecker
    ''' <summary>
    ''' Downloads the patch zip into a temp folder, extracts it and, if CheckNew finds a file newer
    ''' than the last recorded patch date, asks the user before copying the files over the
    ''' application folder with CopyTheFiles. The check button calls Decompress_v2 instead.
    ''' </summary>
    Private Sub Decompress(Patch As String)
        Dim TempDir As String = System.IO.Path.GetTempPath & "Patches"
        Dim TempExtract As String = TempDir & "\Extract"
        Dim TempZip As String = TempDir & "\result.zip"
        Dim PatchLocation As String = AppPath()
        Dim RC As DialogResult
        Dim Updated As Boolean
        Dim OldDate As Date, LastPatchDate As String, SaveDate As String
        Dim msg As String

        ' result.zip is deleted first because DownloadFile without an overwrite argument fails if
        ' the target file already exists.
        If IO.Directory.Exists(TempDir) = True Then
            If IO.File.Exists(TempZip) = True Then
                Kill(TempZip)
            End If
        Else
            IO.Directory.CreateDirectory(TempDir)
        End If

        ' Emptying Extract keeps ExtractToDirectory from failing on files left by an earlier run
        ' and keeps stale files out of CheckNew's scan. A Kill error, such as no matching files,
        ' is ignored.
        If IO.Directory.Exists(TempExtract) = True Then
            Try
                Kill(TempExtract & "\*.*")
            Catch ex As Exception

            End Try
        Else
            IO.Directory.CreateDirectory(TempExtract)
        End If

        ' A download error is shown and ends the check; by then only the temp folders have been
        ' touched.
        Try
            My.Computer.Network.DownloadFile(Patch, TempZip)
        Catch ex As Exception
            RC = MessageBox.Show(ex.Message, "Download Patch", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            ' Extract the downloaded .zip file.
            System.IO.Compression.ZipFile.ExtractToDirectory(TempZip, TempExtract)
        Catch ex As Exception
            RC = MessageBox.Show(ex.Message, "Extract Patch", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        ' With no stored setting, the default is five years ago, so almost any file counts as new.
        ' If the stored text doesn't parse, OldDate stays at yesterday.
        SaveDate = DateAdd(DateInterval.Year, -5, Now).ToString
        LastPatchDate = GetSetting(DALTATOProductName, "Update", "Date", SaveDate)
        OldDate = DateAdd(DateInterval.Day, -1, Now)
        If IsDate(LastPatchDate) Then OldDate = DateValue(LastPatchDate)

        Updated = CheckNew(TempExtract, OldDate)
        If Updated = True Then
            msg = "New updates found. Would you like to install them now?" & vbNewLine & vbNewLine
            msg = msg & "If you want to apply the patches then please get everyone out of the program or the patches could fail"
            RC = MessageBox.Show(msg, "New Updates", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If RC = Windows.Forms.DialogResult.Yes Then
                ' An empty result means every copy succeeded; otherwise it holds one line for each
                ' failed file.
                Dim msgstr As String = CopyTheFiles(TempExtract)
                If Trim(msgstr) = "" Then
                    Dim ans As DialogResult
                    Dim txt As String = "Updates or patches have been applied successfully."
                    txt = txt & vbNewLine & vbNewLine & vbNewLine
                    txt = txt & "Would you like to open the updated folder and view the files?"

                    ans = MessageBox.Show(txt, DALTATOProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If ans = Windows.Forms.DialogResult.Yes Then
                        LaunchApp(AppPath())
                    End If
                Else
                    MessageBox.Show(msgstr, "Failed Updates", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        Else
            msg = "No new patches were found at this time." & vbNewLine & vbNewLine
            msg = msg & "If your are currenly have issues, please outline these issues in an email to 'support@vendor.example'"
            MessageBox.Show(msg, "Patches", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as one top-level file's last-write date is later than OldDate. An empty
    ''' folder gives False. Any runtime error, such as a missing folder, jumps to L0 and gives True,
    ''' so the caller still offers the update.
    ''' </summary>
    Private Function CheckNew(strFolder As String, OldDate As Date)
        On Error GoTo L0
        CheckNew = False
        Dim IsPatched As Boolean
        Dim strDate As Date
        Dim dirInfo As New IO.DirectoryInfo(strFolder)
        Dim fi As System.IO.FileInfo() = dirInfo.GetFiles()
        Dim f As System.IO.FileInfo
        For Each f In fi
            ' Only the date part is compared. For example, with OldDate 10 March, a file written
            ' 10 March at 15:00 is not new, but one written 11 March is.
            strDate = f.LastWriteTime.Date

            Select Case strDate
                Case Is > OldDate
                    IsPatched = True
                    Exit For
            End Select
        Next

        If IsPatched = True Then CheckNew = True Else CheckNew = False
        Exit Function
L0:
        CheckNew = True
    End Function

    ''' <summary>
    ''' The cursor is reset only after Decompress_v2 returns, because its message boxes are modal.
    ''' The button then stays disabled, so the check runs once while the form is open.
    ''' </summary>
    Private Sub btnCheckUpdates_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckUpdates.Click
        Me.Cursor = Cursors.WaitCursor
        Decompress_v2(WebFile)
        btnCheckUpdates.Enabled = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        ' Starts the main executable from this program's own folder before the form is disposed.
        Dim strExePath As String = IO.Path.Combine(AppPath(), ExeName) 'formatting for dynamic naming
        LaunchApp(strExePath)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies every top-level file from the extract folder into the application folder, overwriting
    ''' existing files; subfolders are not copied because GetFiles lists only the top level. The
    ''' "TestUser" command line sends copies to a fixed test folder instead.
    ''' </summary>
    Private Function CopyTheFiles(strFolder As String) As String
        Dim failed As String = ""
        Dim AppDir As String = AppPath() & "\"
        If Command() = "TestUser" Then AppDir = "C:\Example\" Else
        Dim dirInfo As New IO.DirectoryInfo(strFolder)
        Dim fi As System.IO.FileInfo() = dirInfo.GetFiles()
        Dim strFile, SourceFilePath As String
        Dim f As System.IO.FileInfo
        For Each f In fi
            strFile = f.Name
            SourceFilePath = f.FullName
            Try
                System.IO.File.Copy(SourceFilePath, AppDir & strFile, True)
                ' The date is saved after each successful copy, so one success moves the
                ' last-patch date forward even if other files fail.
                SaveSetting(DALTATOProductName, "Update", "Date", FormatDateTime(Now, DateFormat.LongDate))
            Catch ex As Exception
                ' Failures on a file whose name contains PatchChecker.exe are left out of the
                ' returned text, so such a failure alone still reports success.
                If InStr(strFile, "PatchChecker.exe") < 1 Then failed = failed & strFile & " update failed. " & ex.Message & vbNewLine
            End Try
        Next
        Return failed
    End Function

    Private Sub frmPatchChecker_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        lblAppName.Text = DALTATOProductName
    End Sub

    Private Sub btnVersionHistory_Click_1(sender As Object, e As EventArgs) Handles btnVersionHistory.Click
        ' The path goes to the shell, so a web address opens in the default handler.
        LaunchApp(PDFFile)
    End Sub

    ''' <summary>
    ''' Runs the same download, extract and date check as Decompress, but does not copy anything. On
    ''' Yes it opens the downloaded zip through the shell and tells the user which folder to unzip
    ''' into. The last-patch date is saved only on that Yes answer.
    ''' </summary>
    Private Sub Decompress_v2(Patch As String)

        Dim TempDir As String = System.IO.Path.GetTempPath & "Patches"
        Dim TempExtract As String = IO.Path.Combine(TempDir, "Extract")
        Dim TempZip As String = IO.Path.Combine(TempDir, "result.zip")
        Dim PatchLocation As String = AppPath()
        Dim RC As DialogResult
        Dim Updated As Boolean
        Dim OldDate As Date, LastPatchDate As String, SaveDate As String
        Dim msg As String


        If IO.Directory.Exists(TempDir) = True Then
            If IO.File.Exists(TempZip) = True Then
                Kill(TempZip)
            End If
        Else
            IO.Directory.CreateDirectory(TempDir)
        End If

        If IO.Directory.Exists(TempExtract) = True Then
            Try
                Kill(IO.Path.Combine(TempExtract, "*.*"))
            Catch ex As Exception

            End Try
        Else
            IO.Directory.CreateDirectory(TempExtract)
        End If

        Try
            My.Computer.Network.DownloadFile(Patch, TempZip)
        Catch ex As Exception
            RC = MessageBox.Show(ex.Message, "Download Patch", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            ' Extract the downloaded .zip file.
            System.IO.Compression.ZipFile.ExtractToDirectory(TempZip, TempExtract)
        Catch ex As Exception
            RC = MessageBox.Show(ex.Message, "Extract Patch", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' When the setting is absent, GetSetting returns the hard-coded default, and that value is
        ' used if it parses. The five-year fallback applies only when the text is not a date or
        ' DateValue raises an error, which the Try ignores.
        SaveDate = GetSetting(DALTATOProductName, "Update", "Date", "6/25/1954")
        OldDate = DateAdd(DateInterval.Year, -5, Now).Date
        Try
            If IsDate(SaveDate) Then OldDate = DateValue(SaveDate)
        Catch

        End Try

        Updated = CheckNew(TempExtract, OldDate)
        If Updated = True Then
            msg = "New updates found. Would you like to open the downloaded zip file now?" & vbNewLine & vbNewLine
            msg = msg & "If you want to apply the patches then please get everyone out of the program or the patches could fail!"
            msg = msg & vbNewLine & vbNewLine & "You should Unzip the files to:" & vbNewLine & AppPath() & "\"
            RC = MessageBox.Show(msg, "New Updates", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If RC = Windows.Forms.DialogResult.Yes Then
                LaunchApp(TempZip)
                ' This text is read back by the GetSetting above and parsed with DateValue on the
                ' next run, so it must stay in a form the current culture can parse.
                SaveSetting(DALTATOProductName, "Update", "Date", FormatDateTime(Now, DateFormat.ShortDate))
            End If
        Else
            msg = "No new patches were found at this time." & vbNewLine & vbNewLine
            msg = msg & "If your are currenly have issues, please outline these issues in an email to 'support@vendor.example'"
            MessageBox.Show(msg, "Patches", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


End Class
