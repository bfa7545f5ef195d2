' Drives the contact form's loading, record navigation and the add, save, cancel and delete
' actions for contacts and their attachments, alternate contacts, linked records and group
' assignments. Ribbon buttons pass an action name to dataActions, which dispatches to AddContact,
' DeleteRecord, SaveChanges or CancelEdit. Each time the contact position changes, Contactuid is
' set and the child binding sources are filtered to that contact. Child rows are added in two
' steps: an AddingNew handler sets the shared AddingRecord flag, and the next position change sees
' the flag and calls the matching Add method, which clears it first.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports drabeRex
Imports DevExpress.Utils
Imports zalsaRex
Imports DevExpress.XtraGrid

Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "Form Events"

    Private Sub frmMainContacts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Set up the connection between the data adapters and the in-memory dataset.
        Me.taContacts.Fill(Me.MCMainDataSet.Contacts)
        ' All three calls load the same Contacts table from taContacts, replacing what the dataset
        ' held, before the settings and data refresh below run.
        Me.taContacts.Fill(Me.MCMainDataSet.Contacts)
        Me.taContacts.Fill(Me.MCMainDataSet.Contacts)

        GetMCSet() 'Read current settings
        RefreshData()

        'Set default skin
        DevExpress.UserSkins.BonusSkins.Register()
        Dim enLandF As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' BonusSkins.Register runs first so that skin names from that library can be resolved when
        ' the stored name is applied. The stored name is read from the application settings, with
        ' the default look-and-feel's ToString text used when nothing is stored.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", enLandF.ToString)

        RibbonControl1.SelectedPage = Me.pageHome
        TabControl1.SelectedTabPageIndex = 0

        'See if user wants to save grid layout
        Dim sGridSave As String = GetSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RELOAD")
        ' The saved grid layout is restored only when the setting reads "RELOAD". The next line
        ' writes "RELOAD" back, so any other stored value skips the restore for a single load
        ' only.
        If sGridSave = "RELOAD" Then Me.gridContacts.MainView.RestoreLayoutFromRegistry(regKey)
        SaveSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RELOAD")

        SetUserFields()

        ' cboContactTitle and cboAltContactTitle are both filled from the Contact_Title lookup
        ' list, so the two title combos offer the same entries.
        FillQuickCombo(Me.cboAccount, clsLookups.Quick_Type.Contact_Account, False)
        FillQuickCombo(Me.cboContactTitle, clsLookups.Quick_Type.Contact_Title, False)
        FillQuickCombo(Me.cboAltContactTitle, clsLookups.Quick_Type.Contact_Title, False)
        FillQuickCombo(Me.cboClassification, clsLookups.Quick_Type.Contact_Class, False)

        ' Rights are applied after every control has been filled and positioned, so any enabling
        ' or disabling it does is the last applied during load.
        ApplyUserRights()

        Me.Activate()


    End Sub

    Private Sub SetUserFields()

    End Sub

#End Region

#Region "Move Record Data Actions"
    ''' <summary>
    ''' Keeps the rest of the form in step with the current contact. It sets Contactuid and filters
    ''' the attachment, alternate-contact, link and special sources to the current ContactCnt; for
    ''' example, ContactCnt 42 gives the filter "ParentID = 42". On Error Resume Next means a
    ''' failing step, such as a null Company, is skipped and the remaining steps still run.
    ''' </summary>
    Private Sub bsContacts_PositionChanged(sender As Object, e As System.EventArgs)

        On Error Resume Next
        ' While AddingRecord is True this branch is not taken, so the caption shows "No Current
        ' Record" until the flag is cleared.
        If bsContacts.Count > 0 And AddingRecord = False Then
            Dim drcCurrent As System.Data.DataRowView
            drcCurrent = bsContacts.Current

            Contactuid = drcCurrent.Item("ContactCnt")

            lblCurrentRecord.Caption = drcCurrent("Company")

            bsAttachments.Filter = "ParentID = " & drcCurrent.Item("ContactCnt").ToString
            bsAltContacts.Filter = "ContactID = " & drcCurrent.Item("ContactCnt").ToString
            bsLinks.Filter = "ParentID = " & drcCurrent.Item("ContactCnt").ToString
            bsSpecial.Filter = "ParentID = " & drcCurrent.Item("ContactCnt").ToString
            ' A null ContactType selects index 2 in cboContactType. A stored value is used
            ' directly as the index.
            If IsDBNull(drcCurrent.Item("ContactType")) = False Then
                cboContactType.SelectedIndex = drcCurrent.Item("ContactType")
            Else
                cboContactType.SelectedIndex = 2
            End If

            ShowAssignedGroups()

        Else
            lblCurrentRecord.Caption = "No Current Record"
        End If

        ' Runs for every position change, including an empty list, so the record counter and
        ' buttons always reflect the current state.
        UpdateDataControl()


    End Sub

    ''' <summary>
    ''' Shows a one-based record counter and enables the ribbon navigation buttons. For example,
    ''' with 5 rows at Position 4, iCurrent is 5, so the label reads "Record 5 of 5", First and
    ''' Previous are enabled, and Last and Next are disabled.
    ''' </summary>
    Private Sub UpdateDataControl()

        Dim iCurrent As Integer

        iCurrent = bsContacts.Position + 1
        lblRecOFRec.Caption = "Record " & iCurrent.ToString & " of " & bsContacts.Count.ToString

        If bsContacts.Count > 0 Then

            If iCurrent < 2 Then
                'On First Record
                Me.rbDBMoveFirst.Enabled = False
                Me.rbDBMovePrevious.Enabled = False
            Else
                Me.rbDBMoveFirst.Enabled = True
                Me.rbDBMovePrevious.Enabled = True
            End If

            If iCurrent >= bsContacts.Count Then
                'On Last Record
                Me.rbDBMoveLast.Enabled = False
                Me.rbDBMoveNext.Enabled = False
            Else
                Me.rbDBMoveLast.Enabled = True
                Me.rbDBMoveNext.Enabled = True
            End If

            Me.rbDBCancelChanges.Enabled = True
            Me.rbDBDeleteRecord.Enabled = True
            Me.rbDBPostChanges.Enabled = True

        Else
            Me.rbDBMoveFirst.Enabled = False
            Me.rbDBMovePrevious.Enabled = False
            Me.rbDBMoveLast.Enabled = False
            Me.rbDBMoveNext.Enabled = False
            Me.rbDBDeleteRecord.Enabled = False
            Me.rbDBCancelChanges.Enabled = False
            Me.rbDBDeleteRecord.Enabled = False
            Me.rbDBPostChanges.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Central dispatcher for the ribbon data buttons, keyed by the action strings "Remove",
    ''' "AddNew", "EndEdit" and "CancelEdit". Any runtime error jumps to ErrorHandler, which shows
    ''' the error text together with the action name.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)

        Dim sMessage, sParent, sSQL As String
        Dim drcCurrent As System.Data.DataRowView, iUID As Integer
        On Error GoTo ErrorHandler

        ' With no contacts, only "AddNew" is allowed through. The other actions need a current
        ' row.
        If bsContacts.Count < 1 And Not dAction = "AddNew" Then Exit Sub
        drcCurrent = bsContacts.Current
        iUID = -1
        sParent = ""
        sSQL = ""

        If bsContacts.Count > 0 Then
            iUID = drcCurrent.Item("ContactCnt")
            ' Only the first 100 characters of the company name are used in the confirmation text.
            sParent = Mid(drcCurrent.Item("Company"), 1, 100)
            sMessage = "Do you really want to delete the selected record?" & vbNewLine & vbNewLine & sParent
        End If

        If dAction = "Remove" Then
            DeleteRecord()
        ElseIf dAction = "AddNew" Then
            AddContact()
        ElseIf dAction = "EndEdit" Then
            SaveChanges()

        ElseIf dAction = "CancelEdit" Then
            bsContacts.CancelEdit()
        Else
            ' An unrecognised action string returns here without going through the cursor reset
            ' below.
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Cursor = Cursors.Default
        Exit Sub


ErrorHandler:

        sMessage = Err.Description & vbNewLine & vbNewLine & "Data Action: " & dAction
        MessageBox.Show(sMessage, "dataActions Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    ''' <summary>
    ''' Creates a contact from a company name typed by the user. InputBox returns an empty string on
    ''' Cancel, so Cancel and a blank or whitespace-only name both end the method before any row is
    ''' created.
    ''' </summary>
    Private Sub AddContact()

        Dim sCompany As String = InputBox("Enter the company name in the space provided and click OK.", "New Contact", "New Company")
        Dim drnCurrent As System.Data.DataRowView
        If Trim(sCompany) = "" Then Exit Sub
        Try
            ' Under Mono AddNew leaves the position where it was, so the new row is taken from AddNew.
            drnCurrent = bsContacts.AddNew()
            drnCurrent("Company") = sCompany
            drnCurrent("Inactive") = False
            drnCurrent("ContactType") = 0
            drnCurrent.EndEdit()

            ' After the row is written, the table is reloaded so that it holds the rows as stored
            ' in the database, including the ContactCnt given to the new row.
            taContacts.Update(Me.MCMainDataSet.Contacts)
            taContacts.Fill(Me.MCMainDataSet.Contacts)
            drnCurrent = bsContacts.Current

            ' After the reload, the current row may not be the new one, so the position is moved
            ' to the first row whose Company matches the entered name. With duplicate company
            ' names, that is the earliest match in the list.
            If drnCurrent("Company") <> sCompany Then
                bsContacts.Position = bsContacts.Find("Company", sCompany)
            End If

            TabControl1.SelectedTabPage = tabDetails

            drnCurrent = bsContacts.Current
            ' Command() returns the program's command-line arguments. When they equal "DevUser",
            ' the new ContactCnt is shown in a message box.
            If Command() = "DevUser" Then
                MsgBox(drnCurrent.Item("ContactCnt").ToString, , "Development")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Contact Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A row that is still in the Added state after a failure is rolled back, so it is not
            ' left pending in the table.
            If drnCurrent IsNot Nothing AndAlso drnCurrent.Row.RowState = System.Data.DataRowState.Added Then drnCurrent.Row.RejectChanges()
        End Try
        AddingRecord = False
        TabControl1.SelectedTabPage = tabDetails

        txtCompany.Focus()

    End Sub

    ''' <summary>
    ''' Deletion needs both the delete and the edit rights. Without either one, NotAllowed runs and
    ''' nothing changes.
    ''' </summary>
    Private Sub DeleteRecord()

        Dim sCompany, sMessage As String
        Dim drcCurrent As System.Data.DataRowView, iUID As Integer
        If Rt_Delete = False Or Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        ' HasChanges is set before the confirmation prompt, so it is True even when the user
        ' answers No.
        HasChanges = True

        drcCurrent = bsContacts.Current
        iUID = drcCurrent.Item("ContactCnt")
        sCompany = drcCurrent.Item("Company")
        sMessage = "Do you really want to delete the selected contact?" & vbNewLine & vbNewLine & sCompany
        Try
            If MessageBox.Show(sMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
                ' DelContact receives the ContactCnt read from the current row before
                ' RemoveCurrent runs. After removal, Current refers to a different row.
                DelContact(drcCurrent.Item("ContactCnt"))
                bsContacts.RemoveCurrent()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub rbDBMoveFirst_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsContacts.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsContacts.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsContacts.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsContacts.MoveLast()
    End Sub

    Private Sub rbDBAddNew_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBDeleteRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDeleteRecord.ItemClick
        dataActions("Remove")
    End Sub


    Private Sub rbDBPostChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPostChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub


#End Region



#Region "Data Attachments"

    ''' <summary>
    ''' Navigator clicks on the attachment list. Remove is marked handled so the navigator's own
    ''' removal does not run, and RemoveAttachment's confirmation decides instead. EndEdit commits
    ''' the pending row and writes the Attachments table to the database.
    ''' </summary>
    Private Sub dataAttachments_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAttachments.ButtonClick

        If bsContacts.Count < 1 Then Exit Sub

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            RemoveAttachment()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                bsAttachments.EndEdit()

                taAttachments.Update(Me.MCMainDataSet.Attachments)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Runs from bsAttachments_PositionChanged after an AddingNew. It fills the new attachment row
    ''' from the clsDocs dialog and ties it to the current contact through ParentID = Contactuid.
    ''' </summary>
    Private Sub AddAttachment()

        Dim drcCurrent As System.Data.DataRowView
        If AddingRecord = False Then Exit Sub
        ' The flag is cleared before the dialog, whether or not it returns OK, so the position
        ' changes that EndEdit and later moves cause do not reopen the dialog.
        AddingRecord = False

        Dim clsAttach As New clsDocs
        If clsAttach.ShowLinks("New", "") = MsgBoxResult.Ok Then

            Try
                drcCurrent = bsAttachments.Current
                drcCurrent("Path") = clsAttach.LinkPath
                drcCurrent("Description") = clsAttach.LinkDescription
                drcCurrent("ParentID") = Contactuid
                drcCurrent("ModuleNo") = 6000
                ' EndEdit commits the row before taAttachments.Update writes it. An uncommitted
                ' row would not be part of the table's changes.
                bsAttachments.EndEdit()
                taAttachments.Update(Me.MCMainDataSet.Attachments)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
        clsAttach = Nothing

    End Sub

    ''' <summary>
    ''' The AttachCnt key is read before RemoveCurrent, because afterwards Current points at another
    ''' row. DeleteAttachment then receives that saved key.
    ''' </summary>
    Private Sub RemoveAttachment()

        Dim sMessage, sAction As String
        Dim drcCurrent As System.Data.DataRowView
        Dim iUID As Integer

        If bsAttachments.Count < 1 Then Exit Sub

        drcCurrent = bsAttachments.Current
        iUID = drcCurrent.Item("AttachCnt")
        ' Only the first 100 characters of the path are shown in the prompt.
        sAction = Mid(drcCurrent.Item("Path"), 1, 100)
        sMessage = "Do you really want to delete the selected attachment?" & vbNewLine & vbNewLine & sAction
        Try
            If MessageBox.Show(sMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
                bsAttachments.RemoveCurrent()
                DeleteAttachment(iUID)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Attachment Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub bsAttachments_AddingNew1(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsAttachments.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' Fires for every position move. AddAttachment runs only while the flag set by AddingNew is
    ''' still True.
    ''' </summary>
    Private Sub bsAttachments_PositionChanged(sender As System.Object, e As System.EventArgs) Handles bsAttachments.PositionChanged
        If AddingRecord = True Then
            AddAttachment()
        End If

    End Sub

    Private Sub btnOpenAttachment_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAttachment.Click
        Dim sPath As String
        Dim drcCurrent As System.Data.DataRowView

        If bsAttachments.Count < 1 Then Exit Sub
        drcCurrent = bsAttachments.Current

        ' The stored Path is passed as-is to LaunchApp.
        sPath = drcCurrent("Path")
        LaunchApp(sPath)

    End Sub

    ''' <summary>
    ''' Edits the current attachment's path and description through the clsDocs dialog. The changes
    ''' are written only to the bound row. They reach the database when the navigator's EndEdit
    ''' button runs taAttachments.Update.
    ''' </summary>
    Private Sub btnEditLink_Click(sender As System.Object, e As System.EventArgs) Handles btnEditLink.Click
        Dim drcCurrent As System.Data.DataRowView
        Dim sLink, sDesc As String

        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If bsAttachments.Count < 1 Then Exit Sub

        drcCurrent = bsAttachments.Current
        sLink = drcCurrent("Path")

        sDesc = ""
        ' Description may be null, so it defaults to an empty string before being passed to the
        ' dialog.
        If IsDBNull(drcCurrent("Description")) = False Then sDesc = drcCurrent("Description")
        Dim clsAttach As New clsDocs

        If clsAttach.ShowLinks(sDesc, sLink) = MsgBoxResult.Ok Then
            drcCurrent("Path") = clsAttach.LinkPath
            drcCurrent("Description") = clsAttach.LinkDescription
            drcCurrent("ParentID") = Contactuid
            clsAttach = Nothing
        End If

    End Sub

#End Region

#Region "Alternate Contacts Data Actions"

    ''' <summary>
    ''' Handles alternate-contact navigator clicks the same way as the attachment navigator, with
    ''' Remove routed to RemoveAltContact and EndEdit saving the AltContacts table.
    ''' </summary>
    Private Sub dataAltContacts_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAltContacts.ButtonClick

        If bsContacts.Count < 1 Then Exit Sub

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            RemoveAltContact()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            Try
                bsAltContacts.EndEdit()

                taAltContacts.Update(Me.MCMainDataSet.AltContacts)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Alternate Contact", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    Private Sub AddAltContact()

        Dim sContact As String
        Dim drcCurrent As System.Data.DataRowView
        If AddingRecord = False Then Exit Sub
        ' The flag is cleared before the prompt, so the current-row change EndEdit causes cannot
        ' call this method again.
        AddingRecord = False
        ' Contactuid below zero means no contact has been selected, so no alternate contact is
        ' created.
        If Contactuid < 0 Then Exit Sub

        sContact = InputBox("Please enter the new contact in the space provide and then click OK.", "New Contact", "New Contact")
        If Trim(sContact) = "" Then
            AddingRecord = False
            ' A blank or cancelled name discards the pending new row with CancelEdit.
            bsAltContacts.CancelEdit()
            Exit Sub
        End If

        Try
            drcCurrent = bsAltContacts.Current
            drcCurrent("ContactID") = Contactuid
            drcCurrent("AltName") = sContact
            ' The row is committed to the binding source only. It is written to the database when
            ' the navigator's EndEdit runs taAltContacts.Update.
            bsAltContacts.EndEdit()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Alt Contact Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Removes the current alternate contact from the binding source after confirmation. The
    ''' database change follows when taAltContacts.Update runs.
    ''' </summary>
    Private Sub RemoveAltContact()

        Dim sMessage, sName As String
        Dim drcCurrent As System.Data.DataRowView, iUID As Integer

        If bsAltContacts.Count < 1 Then Exit Sub

        drcCurrent = bsAltContacts.Current
        iUID = drcCurrent.Item("UniqueID")
        sName = Mid(drcCurrent("AltName"), 1, 100)
        sMessage = "Do you really want to delete the selected contact?" & vbNewLine & vbNewLine & sName
        Try
            If MessageBox.Show(sMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
                bsAltContacts.RemoveCurrent()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Attachment Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub bsAltContacts_AddingNew(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsAltContacts.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' Runs AddAltContact only on the first position change after AddingNew, while the flag is
    ''' still True.
    ''' </summary>
    Private Sub bsAltContacts_PositionChanged(sender As System.Object, e As System.EventArgs) Handles bsAltContacts.PositionChanged
        If AddingRecord = True Then
            AddAltContact()
        End If
    End Sub

#End Region


#Region "Assign Groups"
    ''' <summary>
    ''' Rebuilds listGroups from the database for the contact in Contactuid, sorted by group
    ''' description. The list is cleared first, so it always shows only that contact's groups. Null
    ''' group names are skipped, and the reader is closed once all rows are read.
    ''' </summary>
    Private Sub ShowAssignedGroups()

        Dim drcCurrent As OleDbDataReader
        Dim sSQL As String
        sSQL = "SELECT Contact_Groups.*, Contacts_Assign.*, Contact_Groups.Description as GrpName FROM Contact_Groups INNER JOIN Contacts_Assign ON Contact_Groups.GroupCnt = "
        ' Contactuid is concatenated into the SQL as a number, for example "... WHERE
        ' Contacts_Assign.ContactCnt = 42 ...".
        sSQL = sSQL & "Contacts_Assign.GroupCnt WHERE Contacts_Assign.ContactCnt = " & Contactuid.ToString & " ORDER BY Contact_Groups.Description"
        drcCurrent = MainDataReader(sSQL)
        listGroups.Items.Clear()
        If drcCurrent.HasRows Then
            Do While drcCurrent.Read
                If IsDBNull(drcCurrent("GrpName")) = False Then
                    listGroups.Items.Add(drcCurrent("GrpName"))
                End If
            Loop
        End If
        drcCurrent.Close()

    End Sub

    ''' <summary>
    ''' Needs the new-record right. frmContactGroups returns the chosen group's name in its Tag and
    ''' the value passed to AssignGroup in btnSelect.Tag. The name is added to the list only when it
    ''' is not already listed and AssignGroup returns True.
    ''' </summary>
    Private Sub btnAddGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnAddGroup.Click
        If Rt_New = False Then
            NotAllowed()
            Exit Sub
        End If


        If frmContactGroups.ShowDialog = Windows.Forms.DialogResult.OK Then
            If HasDuplicateGroup(frmContactGroups.Tag) = False Then
                If AssignGroup(Contactuid, frmContactGroups.btnSelect.Tag) = True Then
                    listGroups.Items.Add(frmContactGroups.Tag)
                End If
            End If
        End If
        ' The dialog's default instance is disposed, so the next access to frmContactGroups
        ' creates a fresh form.
        frmContactGroups.Dispose()

    End Sub

    ''' <summary>
    ''' Compares GroupName with each listed item and returns True on the first match, after telling
    ''' the user. An empty list returns False without comparing anything.
    ''' </summary>
    Private Function HasDuplicateGroup(ByVal GroupName As Object) As Boolean

        HasDuplicateGroup = False

        If listGroups.Items.Count < 1 Then Exit Function

        Dim iIndex As Long
        For iIndex = 0 To listGroups.Items.Count - 1
            If listGroups.Items(iIndex) = GroupName Then
                HasDuplicateGroup = True
                MessageBox.Show("The selected group has already been assigned.", "Duplicate Group", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit For
            End If
        Next


    End Function

    ''' <summary>
    ''' Needs both the edit and the delete rights. FindGroupID maps the selected group name and
    ''' Contactuid to a key, and the code treats a result above -1 as found. The list is reloaded
    ''' only when DeleteContactGroup reports success.
    ''' </summary>
    Private Sub btnRemoveGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveGroup.Click
        Dim sMessage, sGroup As String
        Dim iUID As Integer, iCID As Integer
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If Rt_Delete = False Then
            NotAllowed()
            Exit Sub
        End If

        If listGroups.SelectedIndex < 0 Or bsContacts.Count < 1 Then Exit Sub

        sGroup = listGroups.SelectedItem
        sMessage = "Do you really want to delete the selected item?" & vbNewLine & vbNewLine & sGroup
        Try
            If MessageBox.Show(sMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
                iUID = FindGroupID(sGroup, Contactuid)
                If iUID > -1 Then
                    If DeleteContactGroup(iUID) = True Then ShowAssignedGroups()
                    ' HasChanges is set whenever a matching assignment was found, whether or not
                    ' the delete succeeded.
                    HasChanges = True
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "Linked Contacts"


    ''' <summary>
    ''' Removes the current link from bsLinks after confirmation, using the first 50 characters of
    ''' its description in the prompt.
    ''' </summary>
    Private Sub RemoveLinkedContact()

        Dim sMessage, sDesc As String
        Dim drcCurrent As System.Data.DataRowView
        Dim iUID As Integer

        If bsLinks.Count < 1 Then Exit Sub

        drcCurrent = bsLinks.Current
        iUID = drcCurrent.Item("LinkID")
        sDesc = Mid(drcCurrent("Description"), 1, 50)
        sMessage = "Do you really want to delete the selected link?" & vbNewLine & vbNewLine & sDesc
        Try
            If MessageBox.Show(sMessage, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbYes Then
                bsLinks.RemoveCurrent()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Linked Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Runs after an AddingNew on bsLinks. It lets the user pick a record through ShowVendors,
    ''' where a return of 1 means a record was chosen. Choosing no record, or choosing the current
    ''' contact itself, cancels the pending new row. Otherwise the link row is filled with ParentID,
    ''' ChildID and ModuleNo, committed, and written with taRec_Links.Update.
    ''' </summary>
    Private Sub AddLinkedContact()

        Dim clsLookup As clsLookups
        Dim drcCurrent As System.Data.DataRowView

        If AddingRecord = False Then Exit Sub
        ' The flag is cleared at once, because the handler below reacts to two events. The second
        ' event of the pair then finds the flag False and does nothing.
        AddingRecord = False

        clsLookup = New clsLookups
        If clsLookup.ShowVendors(MainConnect, False, False) = 1 Then

            If clsLookup.recUID = Contactuid Then
                MessageBox.Show("An record cannot be linked to itself. Action aborted.", "Add Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                bsLinks.CancelEdit()
                clsLookup = Nothing
                Exit Sub
            End If

            Try
                drcCurrent = bsLinks.Current
                drcCurrent("Description") = clsLookup.recCompany
                drcCurrent("ParentID") = Contactuid
                drcCurrent("ChildID") = clsLookup.recUID
                drcCurrent("ModuleNo") = modContacts.ModuleID
                bsLinks.EndEdit()
                taRec_Links.Update(Me.MCMainDataSet.Rec_Links)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Linked Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            bsLinks.CancelEdit()

        End If
        clsLookup = Nothing

    End Sub

    Private Sub bsLinks_AddingNew(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsLinks.AddingNew
        AddingRecord = True
    End Sub

    ' Under Mono the first row added to an empty list moves the position without a CurrentChanged.
    Private Sub bsLinks_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles bsLinks.CurrentChanged, bsLinks.PositionChanged

        If AddingRecord = True Then
            AddLinkedContact()
        End If

    End Sub


#End Region

#Region "Email & Web Site Link"

    ''' <summary>
    ''' Emptiness is checked on the trimmed text, but LaunchApp receives the text untrimmed.
    ''' </summary>
    Private Sub btnOpenWebSite_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenWebSite.Click
        If Not Trim(txtWebSite.Text) = "" Then
            LaunchApp(txtWebSite.Text)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens the system's handler for a "MailTo:" link built from the trimmed address.
    ''' UseShellExecute must be True for the shell to resolve a link rather than an executable file.
    ''' </summary>
    Private Sub btnEmailContact_Click(sender As System.Object, e As System.EventArgs) Handles btnEmailContact.Click
        Dim sLink As String
        If Not Trim(txtEmail.Text) = "" Then
            Dim prcEmail As New Process()
            sLink = "MailTo:" & Trim(txtEmail.Text)
            With prcEmail
                .StartInfo.FileName = sLink
                .StartInfo.UseShellExecute = True
                .StartInfo.RedirectStandardOutput = False
                .Start()
                .Dispose()
            End With
        End If

    End Sub


#End Region

    ''' <summary>
    ''' Needs the edit right. ShowQuick returns 1 when the user picks or enters an account. The
    ''' chosen text is put in cboAccount, and the combo's list is then refilled from the
    ''' Contact_Account lookup.
    ''' </summary>
    Private Sub btnAccount_Click(sender As System.Object, e As System.EventArgs) Handles btnAccount.Click

        Dim clsQuick As clsLookups
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        clsQuick = New clsLookups
        If clsQuick.ShowQuick(MainConnect, clsLookups.Quick_Type.Contact_Account, "Contact Accounts", False, False) = 1 Then
            cboAccount.Text = clsQuick.qwkText
            FillQuickCombo(Me.cboAccount, clsLookups.Quick_Type.Contact_Account, False)
        End If
        clsQuick = Nothing


    End Sub
End Class
