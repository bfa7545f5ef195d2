''' <summary>
''' Edits the single MainSettings row and three per-user registry values for auto email, auto print
''' and the dictionary folder. On load, the table is filled, and the row is created by
''' modMCStartup.CreateMainSettings if it is missing. ApplyChanges copies three combo indices into
''' the current row, saves the table through the adapter, writes the registry flags and sets Timer1
''' on frmTileMenu1. The recipient buttons write edited addresses into the current row, and
''' ApplyChanges saves them when OK or Send Now is clicked. CurrentChanged copies the stored indices
''' back into the combos.
''' </summary>
Public Class frmMainSettings
    Private SettingsGuid As System.Guid
    Private Sub frmMainSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Success As Boolean
        taMainSettings.Fill(MCMainDataSet.MainSettings)
        Me.Cursor = Cursors.WaitCursor
        taMainSettings.Fill(MCMainDataSet.MainSettings)
        ' If the table is still empty after filling, the row is created and the table refilled, so
        ' that the handlers below, which read bsMainSettings.Current, have a row to work on.
        If bsMainSettings.Count < 1 Then
            Success = modMCStartup.CreateMainSettings()
            If Success = True Then
                taMainSettings.Fill(MCMainDataSet.MainSettings)
            Else
                MessageBox.Show("Could not create the main settings", "Main Settings", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        'update email settings per user
        ckAllowSending.Checked = False
        ' GetSetting reads the current user's registry values. Any stored value other than "1",
        ' including the default "0", leaves the box unchecked.
        If GetSetting("Maintenance Coordinator", "Auto Email", "Allow", "0") = "1" Then ckAllowSending.Checked = True
        ckAllowPrinting.Checked = False
        If GetSetting("Maintenance Coordinator", "Auto Print", "Allow", "0") = "1" Then ckAllowPrinting.Checked = True
        ' This default folder is shown when no folder has been saved for this user.
        txtSpellFolder.Text = GetSetting("Maintenance Coordinator", "Dictionaries", "Folder", "C:\Maintenance Coordinator ACC\Dictionaries")
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub ApplyChanges()
        'update current record
        Dim da As System.Data.OleDb.OleDbDataAdapter
        Dim m_cb As System.Data.OleDb.OleDbCommandBuilder
        Dim drv As System.Data.DataRowView
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            da = taMainSettings.Adapter
            ' The command builder derives the update, insert and delete commands from the
            ' adapter's select command. Building update and delete commands needs a primary key or
            ' unique column in that select.
            m_cb = New System.Data.OleDb.OleDbCommandBuilder(da)
            da.UpdateCommand = m_cb.GetUpdateCommand()
            da.InsertCommand = m_cb.GetInsertCommand()
            da.DeleteCommand = m_cb.GetDeleteCommand()
            If bsMainSettings.Count > 0 Then
                drv = bsMainSettings.Current
                ' The combos are stored as plain indices, and CurrentChanged restores them with
                ' the same numbers. An empty selection is stored as -1.
                drv("AutoExportType") = cboExportFormat.SelectedIndex
                drv("AutoWOTypes") = cboWOTypes.SelectedIndex
                drv("AutoEmailTo") = cboEmailTo.SelectedIndex
            End If
            Try
                ' EndEdit commits pending edits from the bound controls into the row before Update
                ' sends the changed rows to the database.
                bsMainSettings.EndEdit()
                taMainSettings.Update(MCMainDataSet.MainSettings)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' If the adapter save fails, the error is shown and ACCSave is then called with
                ' the dataset, the table name and MainConnect.
                ACCSave(MCMainDataSet, "MainSettings", MainConnect)
            End Try
            ' The timer is switched off first and switched on again if either option is checked.
            ' For example, email off and print on enables it at the auto print branch, and both
            ' off leave it disabled.
            My.Forms.frmTileMenu1.Timer1.Enabled = False
            If ckAllowSending.Checked = True Then
                SaveSetting("Maintenance Coordinator", "Auto Email", "Allow", "1")
                My.Forms.frmTileMenu1.Timer1.Enabled = True
            Else
                SaveSetting("Maintenance Coordinator", "Auto Email", "Allow", "0")
            End If
            If ckAllowPrinting.Checked = True Then
                SaveSetting("Maintenance Coordinator", "Auto Print", "Allow", "1")
                My.Forms.frmTileMenu1.Timer1.Enabled = True
            Else
                SaveSetting("Maintenance Coordinator", "Auto Print", "Allow", "0")
            End If
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub btnDatabasePaths_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatabasePaths.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Modules As New selveZa.clsModules
        Dim Mods As New selveZa.clsModules
        Dim FullFilePath As String
        Dim blnSecure As Boolean
        Dim blnSuccess As Boolean
        FullFilePath = Mods.DefaultSettingsFilePath("")
        ' In demo mode the connections dialog is always opened with blnSecure True. Otherwise the
        ' value comes from ActFile.SingleUser.
        blnSecure = True
        If DemoMode = False Then blnSecure = ActFile.SingleUser
        ' A return value of 1 counts as success, but nothing is done with the result.
        blnSuccess = (Modules.ShowConnections(blnSecure, FullFilePath) = 1)
        If blnSuccess = True Then
        End If
        Mods = Nothing
        Modules = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEmailAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailAccounts.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Mail As New fenraLio.clsMail
        Mail.ShowMailSettings(MainConnect, "")
        Mail = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnNewWOTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewWOTo.Click
        Dim drv As DataRowView = bsMainSettings.Current
        Dim strRecipients As String = ""
        Dim frmRecip As fenraLio.clsMail
        Dim blnSuccess As Boolean
        ' A null NewWOTo column opens the recipient dialog with an empty list.
        If IsDBNull(drv("NewWOTo")) = False Then strRecipients = CStr(drv("NewWOTo"))
        frmRecip = New fenraLio.clsMail
        ' A return value of 1 means the dialog was accepted. MailTo is then written to both the
        ' row and the text box, and any other result leaves the row unchanged.
        blnSuccess = (frmRecip.ShowRecipients(MainConnect, strRecipients, "", True) = 1)
        If blnSuccess = True Then
            drv("NewWOTo") = frmRecip.MailTo
            txtNewWOTo.Text = frmRecip.MailTo
        End If
        frmRecip = Nothing
    End Sub

    Private Sub btnNewBuyTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewBuyTo.Click
        Dim drv As DataRowView = bsMainSettings.Current
        Dim strRecipients As String = ""
        Dim frmRecip As fenraLio.clsMail
        Dim blnSuccess As Boolean
        ' Same pattern as NewWOTo, for the NewBuyTo column.
        If IsDBNull(drv("NewBuyTo")) = False Then strRecipients = CStr(drv("NewBuyTo"))
        frmRecip = New fenraLio.clsMail
        blnSuccess = (frmRecip.ShowRecipients(MainConnect, strRecipients, "", True) = 1)
        If blnSuccess = True Then
            drv("NewBuyTo") = frmRecip.MailTo
            txtNewBuyTo.Text = frmRecip.MailTo
        End If
        frmRecip = Nothing
    End Sub

    Private Sub btnNewIssueTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewIssueTo.Click
        Dim drv As DataRowView = bsMainSettings.Current
        Dim strRecipients As String = ""
        Dim frmRecip As fenraLio.clsMail
        Dim blnSuccess As Boolean
        ' Same pattern as NewWOTo, for the NewIssueTo column.
        If IsDBNull(drv("NewIssueTo")) = False Then strRecipients = CStr(drv("NewIssueTo"))
        frmRecip = New fenraLio.clsMail
        blnSuccess = (frmRecip.ShowRecipients(MainConnect, strRecipients, "", True) = 1)
        If blnSuccess = True Then
            drv("NewIssueTo") = frmRecip.MailTo
            txtNewIssueTo.Text = frmRecip.MailTo
        End If
        frmRecip = Nothing
    End Sub

    Private Sub btnSendNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendNow.Click
        ' Saving first makes the stored settings and registry flags match the form before
        ' DoAutoEmail runs.
        ApplyChanges()
        Me.Cursor = Cursors.WaitCursor
        DoAutoEmail()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' OK only saves. Save errors are shown inside ApplyChanges rather than passed back to this
        ' handler.
        ApplyChanges()
    End Sub

    Private Sub bsMainSettings_CurrentChanged(sender As Object, e As EventArgs) Handles bsMainSettings.CurrentChanged
        Dim drv As DataRowView
        If bsMainSettings.Count > 0 Then
            drv = bsMainSettings.Current
            ' A stored index outside a combo's range makes the SelectedIndex setter throw, and so
            ' does a null column, which cannot convert to an integer.
            cboExportFormat.SelectedIndex = drv("AutoExportType")
            cboWOTypes.SelectedIndex = drv("AutoWOTypes")
            cboEmailTo.SelectedIndex = drv("AutoEmailTo")
        End If
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ' The chosen folder goes to the registry at once, without waiting for OK. Cancelling the
        ' browser leaves both the text box and the registry unchanged.
        If FolderBrowser.ShowDialog = System.Windows.Forms.DialogResult.OK _
        Then
            txtSpellFolder.Text = FolderBrowser.SelectedPath
            'save to registry
            SaveSetting("Maintenance Coordinator", "Dictionaries", "Folder", Trim(txtSpellFolder.Text))
        End If
    End Sub
End Class
