''' <summary>
''' Lets the user choose a backup folder, stores it with SaveSetting under "Maintenance Coordinator
''' ACC", Backup, Path, and reloads it on startup. A command line of exactly "PM Coordinator" sets
''' the shared IsPM flag, which selects the databases Backup copies and the program btnAccept
''' launches. Backup Now runs Backup only when the trimmed path is non-empty, showing a wait cursor
''' meanwhile. RunPath cuts the running assembly's location at its last directory separator, so
''' "C:\App\MCBackup.exe" gives "C:\App". btnAccept appends the coordinator executable name to that
''' folder, starts it through StartModule, which shows launch errors in a message box, and disposes
''' the form.
''' </summary>
Public Class frmBackup

    Private Sub btnBrowsePath_Click(sender As Object, e As EventArgs) Handles btnBrowsePath.Click
        If FolderBrowser.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtBackupPath.Text = FolderBrowser.SelectedPath
            SaveSetting("Maintenance Coordinator ACC", "Backup", "Path", Trim(txtBackupPath.Text))
        End If
    End Sub

    Private Sub frmBackup_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Command() = "PM Coordinator" Then
            IsPM = True
        End If
        txtBackupPath.Text = GetSetting("Maintenance Coordinator ACC", "Backup", "Path", "")
    End Sub

    Private Sub btnBackupNow_Click(sender As Object, e As EventArgs) Handles btnBackupNow.Click
        If Trim(txtBackupPath.Text) <> "" Then
            Me.Cursor = Cursors.WaitCursor
            Backup(txtBackupPath.Text)
            Me.Cursor = Cursors.Default
        End If
    End Sub


    Private Sub StartModule(ByVal App_Path As String, Optional ByVal Commandline As String = "")
        Try
            Process.Start(App_Path, Commandline)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & vbNewLine & App_Path, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Public Function RunPath() As String
        Dim Temp As String = ""
        Temp = Reflection.Assembly.GetExecutingAssembly.Location

        For lpctr = Len(Temp) To 1 Step -1
            If Mid(Temp, lpctr, 1) = IO.Path.DirectorySeparatorChar Then
                Temp = Mid(Temp, 1, lpctr - 1)
                Exit For
            End If
        Next
        RunPath = Temp
    End Function

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim MyPath As String

        On Error GoTo Reply

        MyPath = RunPath() & IO.Path.DirectorySeparatorChar

        If IsPM = False Then
            MyPath = MyPath & "Maintenance Coordinator.exe"
        Else
            MyPath = MyPath & "PM Coordinator.exe"
        End If

        StartModule(MyPath)
        Dispose()
        Exit Sub
Reply:
        MessageBox.Show(Err.Description, "Return", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Dispose()
    End Sub
End Class
