''' <summary>
''' Gathers Jet OLE DB connection strings for the Access source databases and the destination
''' databases, then copies their data across in an upgrade run. Each browse button sends its title
''' to BrowseDB, which returns a connection string or an empty string; a non-empty result goes into
''' a textbox and a matching connection variable. OkToProceed must pass before any import, because
''' it re-reads every textbox into those variables, sets ImportPM from its checkbox and sets
''' MainConnection to the main source. btnUpgrade_Click then runs the import steps in a fixed order,
''' bracketed by ADDoldID and RemoveoldID. btnImportRTF_Click launches an external RTF converter,
''' and a hidden button runs only the purchasing import when the program is started with a
''' particular command-line argument.
''' </summary>
Public Class frmAccUpgrade
    ''' <summary>
    ''' Returns an empty string when the user cancels or the dialog throws, and every caller ignores
    ''' a blank result. Picking C:\data\main.mdb yields "Provider=Microsoft.Jet.OLEDB.4.0;Data
    ''' Source=C:\data\main.mdb;Persist Security Info=False".
    ''' </summary>
    Private Function BrowseDB(ByRef strTitle As String) As String
        Dim Result As String = ""
        BrowseDB = ""
        With OpenDialog
            .Title = strTitle
            .FileName = "*.mdb"
            .CheckFileExists = True
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "Microsoft Access Database|*.mdb"
            .FilterIndex = 1
        End With
        Try
            If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Result = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
                Result &= OpenDialog.FileName
                Result &= ";Persist Security Info=False"
            Else
                Exit Function
            End If
        Catch ex As Exception
            Exit Function
        End Try
        BrowseDB = Result
    End Function

    Private Sub btnBrowseSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSource.Click
        ' The textbox text matters more than the variable set here, because OkToProceed later
        ' copies every trimmed textbox over its variable. Hand edits to a textbox therefore win
        ' over the browsed value.
        Dim strSource As String = BrowseDB("Source: Main Database")
        If Trim(strSource) <> "" Then
            txtSourceConnection.Text = strSource
            connSrcMain = strSource
        End If
    End Sub

    Private Sub btnBrowsePOSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowsePOSource.Click
        Dim strSource As String = BrowseDB("Source: Purchasing Database")
        If Trim(strSource) <> "" Then
            txtSourcePOConnection.Text = strSource
            connSrcPO = strSource
        End If
    End Sub

    Private Sub btnBrowseIssuesSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseIssuesSource.Click
        Dim strSource As String = BrowseDB("Source: Issues Database")
        If Trim(strSource) <> "" Then
            txtSourceIssuesConnection.Text = strSource
            connScrISSUES = strSource
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it without any check on an import that may have been left half
        ' done.
        Me.Dispose()
    End Sub

    Private Sub btnBrowseSafetySource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSafetySource.Click
        Dim strSource As String = BrowseDB("Source: Safety (Clients) Database")
        If Trim(strSource) <> "" Then
            txtSourceSafeConnection.Text = strSource
            connScrSAFE = strSource
        End If
    End Sub

    Private Sub btnDestinationConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDestinationConnection.Click
        Dim strSource As String = BrowseDB("Destination: Main Database")
        If Trim(strSource) <> "" Then
            txtDestinationConnection.Text = strSource
            connDesMain = strSource
        End If
    End Sub

    Private Sub btnDestinationWOConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDestinationWOConnection.Click
        Dim strSource As String = BrowseDB("Destination: Work Orders Database")
        If Trim(strSource) <> "" Then
            txtDestinationWOConnection.Text = strSource
            connDesWO = strSource
        End If
    End Sub

    Private Sub btnDestinationPOConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDestinationPOConnection.Click
        Dim strSource As String = BrowseDB("Destination: Purchasing Database")
        If Trim(strSource) <> "" Then
            txtDestinationPOConnection.Text = strSource
            connDesPO = strSource
        End If
    End Sub

    Private Sub btnDesinationIssues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesinationIssues.Click
        Dim strSource As String = BrowseDB("Destination: Issues Database")
        If Trim(strSource) <> "" Then
            txtDestinationIssuesConnection.Text = strSource
            connDesIssues = strSource
        End If
    End Sub

    Private Sub btnDesinationSafety_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesinationSafety.Click
        Dim strSource As String = BrowseDB("Destination: Safety Database")
        If Trim(strSource) <> "" Then
            txtDestinationSafetyConnection.Text = strSource
            connDesSafe = strSource
        End If
    End Sub

    Private Sub btnImportRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportRTF.Click
        ' A non-Yes answer still enables btnUpgrade, so the upgrade can go ahead without the RTF
        ' step.
        If Not OkToProceed() Then Exit Sub

        Dim strMessage As String
        strMessage = "This part of the upgrade will attempt to convert RTF files from the Access Database for use with the SQL Databases. If wanted, this step can "
        strMessage &= "be skipped and everything else can be upgraded without the RTF documents." & vbCrLf & vbCrLf
        strMessage &= "Also note that the OLDER version of the application must still be installed on this machine or the RTF Converter will error out." & vbCrLf & vbCrLf
        strMessage &= "Do you want to process with the RTF Upgrade?"

        If MessageBox.Show(strMessage, "RTF Upgrade", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            btnUpgrade.Enabled = True
            Exit Sub
        End If

        Dim X As Short
        Dim sSource As String, sSourcePath As String
        Dim RTFApp As String

        ' Slices the .mdb path out of the main source string. The prefix is 45 characters, so Mid
        ' starts at character 46 and takes up to 200 characters, and the text is then cut before
        ' the first ';'. For "...Data Source=C:\db\main.mdb;Persist Security Info=False" this
        ' gives C:\db\main.mdb. It relies on the text keeping the layout that BrowseDB builds.
        X = Len("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=")
        sSource = Mid(txtSourceConnection.Text, X + 1, 200)
        X = InStr(sSource, ";")
        sSource = Mid(sSource, 1, X - 1)
        RTFApp = IO.Path.Combine(RunPath(), "RTFConverter.exe")
        ' Yes chooses RTFConverter6.exe; otherwise RTFConverter.exe is used. Both are looked up in
        ' the RunPath() folder.
        If MessageBox.Show("Is this upgrade for Version 6 of our software or before?", "Upgrade Source DB", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            RTFApp = IO.Path.Combine(RunPath(), "RTFConverter6.exe")
        End If
        Try
            ' Process.Start does not wait for the converter, so btnUpgrade is enabled while the
            ' conversion may still be running. A launch failure leaves btnUpgrade unchanged and
            ' shows the exe path.
            Process.Start(RTFApp, sSource)
            btnUpgrade.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & RTFApp, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the connections in a fixed order and stops at the first missing required one, showing
    ''' a message and returning False. Every earlier check has already copied its trimmed textbox
    ''' into its variable by then. With ImportPM checked, only the main source, main destination and
    ''' work-orders destination are required. The other variables are still assigned from their
    ''' textboxes, even when those are empty.
    ''' </summary>
    Private Function OkToProceed() As Boolean
        Dim Result As Boolean = False

        'Have they gotten everything ready?
        ImportPM = ckIsPMCoordintor.Checked

        If Trim(txtSourceConnection.Text) = "" Then
            MessageBox.Show("The Main Source Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connSrcMain = Trim(txtSourceConnection.Text)
        End If
        If (Not ImportPM) And Trim(txtSourcePOConnection.Text) = "" Then
            MessageBox.Show("The Purchasing Source Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connSrcPO = Trim(txtSourcePOConnection.Text)
        End If

        If (Not ImportPM) And Trim(txtSourceSafeConnection.Text) = "" Then
            MessageBox.Show("The Safety Source Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connScrSAFE = Trim(txtSourceSafeConnection.Text)
        End If

        If (Trim(txtSourceIssuesConnection.Text) = "") And Not (ImportPM) Then
            MessageBox.Show("The Issue Tracking Source Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connScrISSUES = Trim(txtSourceIssuesConnection.Text)
        End If

        If Trim(txtDestinationConnection.Text) = "" Then
            MessageBox.Show("The Main Destination Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connDesMain = Trim(txtDestinationConnection.Text)
        End If
        If (Not ImportPM) And Trim(txtDestinationPOConnection.Text) = "" Then
            MessageBox.Show("The Purchasing Destination Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connDesPO = Trim(txtDestinationPOConnection.Text)
        End If

        If Trim(txtDestinationWOConnection.Text) = "" Then
            MessageBox.Show("The Work Orders Destination Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connDesWO = Trim(txtDestinationWOConnection.Text)
        End If

        If (Not ImportPM) And Trim(txtDestinationIssuesConnection.Text) = "" Then
            MessageBox.Show("The Issues Destination Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connDesIssues = Trim(txtDestinationIssuesConnection.Text)
        End If
        If (Not ImportPM) And Trim(txtDestinationSafetyConnection.Text) = "" Then
            MessageBox.Show("The Safety Destination Database must be setup", "Invalid Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        Else
            connDesSafe = Trim(txtDestinationSafetyConnection.Text)
        End If

        ' This runs only after every check passes, so MainConnection always points at the
        ' validated main source.
        MainConnection = connSrcMain

        Result = True
        Return Result

    End Function

    Private Sub btnUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpgrade.Click
        Dim strMessage As String

        If Not OkToProceed() Then Exit Sub
        ' From here, a runtime error in any step stops the upgrade and is reported to the user.
        On Error GoTo ImportError
        strMessage = "Are you sure you want to upgrade the destination databases with information from an older Access version?"
        strMessage &= vbCrLf & vbCrLf & "WARNING: This action is not reverible unless retored from a backup, and cannot be stopped once started"

        If MessageBox.Show(strMessage, "Start Upgrade", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' Repeats the assignment from OkToProceed, so the import runs against the main source even
        ' if a confirmation dialog came between the two.
        MainConnection = connSrcMain

        Me.Cursor = Cursors.WaitCursor
        lblImporting.Text = "Importing records. Please wait..."
        ' Refresh repaints the label at once, because the imports below run on the UI thread and
        ' no repaint happens until they finish.
        lblImporting.Refresh()

        ' When checked, work-order support items are imported before the old-ID tagging runs.
        If ckWorkOrders.Checked Then modWorkOrders.ImportWOSupportItems()

        'Tag everything with an old ID so that references can be mapped properly
        ADDoldID()
        ' The steps below run in this fixed sequence. Moving one changes which records already
        ' exist in the destination when each later step runs.
        modImportOthers.ImportMainSettings()
        modImportOthers.ImportUserAccounts()
        modEmployees.ImportEmployees()
        modImportOthers.ImportProperties()
        modImportOthers.ImportContacts()

        If ckDocs.Checked Then
            modDocuments.ImportDocuments()
            modDocuments.ImportSolutions()
        End If

        modImportOthers.ImportMainQuick()
        modImportOthers.ImportWOQuick()
        modImportOthers.ImportPOQuick()

        ' PM-coordinator mode skips inventory, tools, purchasing, incidents and issues, which are
        ' the areas whose databases OkToProceed does not require in that mode.
        If Not ImportPM Then modInventory.ImportInventory()

        modAssets.ImportEquipment()
        modWorkOrders.ImportWorkOrders()

        If Not ImportPM Then
            If ckToolsDB.Checked Then modImportOthers.ImportToolsDB()
            If ckPurchasing.Checked Then modPurchase.ImportPurchasing()

            If ckIncidents.Checked Then modIssuesSafety.ImportIncidents()
            If ckIssues.Checked Then modIssues.ImportIssues()
        End If

        ' This step is reached only when every import succeeds. The jump to ImportError skips it,
        ' so a failed run keeps the old-ID tags.
        RemoveoldID()

        lblImporting.Text = "Import Complete."
        Me.Cursor = Cursors.Default
        MessageBox.Show("Import Completed", "Import", MessageBoxButtons.OK)
        ' Without this exit, a successful run would fall through into the error handler and report
        ' an error.
        Exit Sub
ImportError:
        ' Err.Description holds the message of whichever import step raised the error. Steps
        ' already finished are not rolled back.
        lblImporting.Text = "Import stopped."
        Me.Cursor = Cursors.Default
        MessageBox.Show(Err.Description, "Import Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs only the purchasing import after validation, with no confirmation, wait cursor or
        ' error handler, so an exception here is unhandled.
        If Not OkToProceed() Then Exit Sub

        modPurchase.ImportPurchasing()
        MessageBox.Show("Import Completed", "Import", MessageBoxButtons.OK)
    End Sub

    Private Sub frmAccUpgrade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Command() returns the raw command-line argument text. The button stays visible only when
        ' that text exactly matches the expected string.
        If Command() <> "MSDUnbar" Then Button1.Visible = False

    End Sub
End Class
