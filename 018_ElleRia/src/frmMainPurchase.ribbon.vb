' Handles the ribbon, navigator and button commands of the purchase form: exporting documents,
' sending approval notices, attachments, special fields, user fields, lookups and grid options.
' Most handlers work on the row current in bsPurchase and on the form-level POuid, and the editing
' handlers first check the Rt_Edit permission flag. Adding an attachment spans three handlers:
' AddingNew sets the shared AddingRecord flag, the position change that follows calls
' AddAttachment, and AddAttachment clears the flag. Dialog forms are filled, shown modally, read
' back through their controls or Tag and then disposed, so the next use gets a fresh default
' instance.
Partial Public Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub rbExportCurrent_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportCurrent.ItemClick
        ' With no purchase rows there is no current row to read, so the whole export is skipped.
        If bsPurchase.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor

            Dim drv As DataRowView
            drv = bsPurchase.Current
            ' A DocType of 0 exports as type 0 (requisition); any other value, not only 1, exports
            ' as type 1 (purchase order).
            If drv.Item("DocType") = 0 Then
                ExportDocument(0)
            Else
                ExportDocument(1)
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' DocType picks the print routine: 0 requisition, 1 purchase order, 2 quotation request; any
    ''' other value writes nothing but still tries to open the chosen file name.
    ''' </summary>
    Private Sub ExportDocument(ByVal DocType As Short)
        ' The filter is built as description|pattern pairs joined by pipes; the last pair has no
        ' trailing pipe, since an empty segment would make the filter string invalid.
        Dim strFilters As String = "Adobe PDF|*.pdf|" + _
"Rich Text Format|*.rtf|"
        strFilters += "Open XML Word|*.docx|" + _
          "HTML|*.htm|" + _
          "Enhanced Metafile|*.emf|" + _
          "Tiff image|*.tiff|" + _
          "Png image|*.png|"
        strFilters += "Jpeg image|*.jpg|" + _
          "Gif image|*.gif|" + _
          "Bmp image|*.bmp"

        ' Default file name suggestion, replaced by the document number when the current row has
        ' one.
        Dim strTitle As String = "Purchase Document"
        Try
            Dim drv As DataRowView
            drv = bsPurchase.Current
            ' For example a PONum of "PO-1001" makes the save dialog propose "PO-1001"; a null
            ' PONum keeps "Purchase Document".
            If Not IsDBNull(drv.Item("PONum")) Then strTitle = drv.Item("PONum")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        With SaveDialog
            .FileName = strTitle
            .Filter = strFilters
            .Title = "Export Purchase Document"
        End With
        ' Cancelling the dialog skips both writing and opening, but the cursor is still reset
        ' below.
        If SaveDialog.ShowDialog() = DialogResult.OK Then

            Dim strFileName As String = SaveDialog.FileName

            Me.Cursor = Cursors.WaitCursor
            Select Case DocType
                Case 0
                    ' Each print routine gets the record ID POuid and the chosen path; the three
                    ' False flags are passed the same way for every document type.
                    PrintRequisition(POuid, False, False, False, strFileName)
                Case 1
                    PrintPurchaseOrder(POuid, False, False, False, strFileName)
                Case 2
                    PrintQuotationRequest(POuid, False, False, False, strFileName)
            End Select

            ' Opens the exported file with the program the shell associates with its extension; a
            ' missing association or file only raises a message.
            Try
                Dim vProcess As New Process()
                vProcess.StartInfo.FileName = SaveDialog.FileName
                vProcess.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
        ' Runs on both the OK and the cancel path, so the wait cursor never stays on.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbExportRFQ_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportRFQ.ItemClick
        If bsPurchase.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor

            Dim drv As DataRowView
            drv = bsPurchase.Current

            ' Always exported as a quotation request, whatever the row's own DocType.
            ExportDocument(2)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub rbSendApprovalEmail_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSendApprovalEmail.ItemClick
        ' Settings are read with GetSetting under the "Maintenance Coordinator" application and
        ' "Purchasing" section, with the given defaults when unset.
        Dim NewPO As String = GetSetting("Maintenance Coordinator", "Purchasing", "New PO Email", "False")
        Dim Subject As String = "There is a purchase document ready for your approval."
        Dim strBody As String = Subject
        ' An empty or blank approval address, and also an empty purchase list, falls through to
        ' the "no recipient" message below.
        Dim strMailTo As String = GetSetting("Maintenance Coordinator", "Purchasing", "Approval Email", "")
        If bsPurchase.Count > 0 And Trim(strMailTo) <> "" Then

            Dim drv As DataRowView
            drv = bsPurchase.Current
            ' The body is the subject line, plus a second line "Document No: <PONum>" when the
            ' current row has a number.
            If Not IsDBNull(drv.Item("PONum")) Then strBody += vbCrLf + "Document No: " + drv.Item("PONum")

            Dim clsMessager As New fenraLio.clsMail
            If Trim(strMailTo) <> "" Then
                ' sendMail is taken to have succeeded only when it returns 1; any other result
                ' shows the failure alert.
                If clsMessager.sendMail(POData.MainConnect, strMailTo, Subject, strBody, "", "") = 1 Then
                    Dim strMsg As String = "Approval Notice sent to:" + vbCrLf + strMailTo
                    ShowAlertWindow("Approval Email Sent", Subject, "Approval Email Sent")
                Else
                    ShowAlertWindow("Approval Email Failed", "Approval Message Not sent", "Approval Email Failed")
                End If
            End If
        Else
            MessageBox.Show("There is no recipient setup to mail to!", "Sent Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

#Region "Attachments"

    ''' <summary>
    ''' Edits the current attachment's link and description in place; the changes stay in the
    ''' dataset until the navigator's EndEdit saves them.
    ''' </summary>
    Private Sub btnEditLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditLink.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If bsAttachments.Count < 1 Then Exit Sub

        Dim drv As DataRowView = bsAttachments.Current
        Dim Link As String = drv.Item("Link")

        With frmAttachments
            ' The dialog is prefilled from the row; a null Description leaves the description box
            ' as the form sets it.
            .txtAttachPath.Text = drv.Item("Link")
            If Not IsDBNull(drv.Item("Description")) Then .txtAttachDescription.Text = drv.Item("Description")
        End With

        If frmAttachments.ShowDialog = Windows.Forms.DialogResult.OK Then
            drv("Link") = frmAttachments.txtAttachPath.Text
            drv.Item("Description") = frmAttachments.txtAttachDescription.Text
            ' ParentID is set again so an edited attachment stays tied to the purchase record now
            ' open.
            drv.Item("ParentID") = POuid
        End If
        ' Disposing the default form instance makes the next reference create a new one, so no
        ' text from this edit carries over.
        frmAttachments.Dispose()
    End Sub

    Private Sub btnOpenLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenLink.Click
        If bsAttachments.Count < 1 Then
            Exit Sub
        End If
        Dim drv As DataRowView = bsAttachments.Current
        Dim Link As String = drv.Item("Link")
        ' The stored link is passed unchanged to LaunchApp to open.
        LaunchApp(Link)
    End Sub

    Private Sub dataAttachments_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataAttachments.ButtonClick
        If bsPurchase.Count < 1 Then Exit Sub

        ' Remove is marked handled so the navigator does not delete the row itself;
        ' RemoveAttachment asks first and deletes by ID.
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            RemoveAttachment()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            ' EndEdit commits the bound row, then the table adapter writes the whole Attachments
            ' table back to the database.
            If Not Rt_Edit Then Exit Sub

            Try
                bsAttachments.EndEdit()
                taAttachments.Update(ZalroZaDataSet.Attachments)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Runs from PositionChanged once AddingNew has put a new row in bsAttachments; the new row is
    ''' current, so the dialog values go straight into it.
    ''' </summary>
    Private Sub AddAttachment()
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        ' Position changes that are not part of adding a row are ignored.
        If Not AddingRecord Then Exit Sub

        If frmAttachments.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Dim drv As DataRowView = bsAttachments.Current
                drv("Link") = frmAttachments.txtAttachPath.Text
                drv.Item("Description") = frmAttachments.txtAttachDescription.Text
                drv.Item("ParentID") = POuid
                ' The new row is committed and saved at once, unlike edits, which wait for EndEdit
                ' on the navigator.
                bsAttachments.EndEdit()
                taAttachments.Update(ZalroZaDataSet.Attachments)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        frmAttachments.Dispose()
        ' Cleared on every path past the flag check, including cancel and errors, so later
        ' position changes do not reopen the dialog.
        AddingRecord = False

    End Sub
    Private Sub RemoveAttachment()
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        If bsAttachments.Count < 1 Then
            Exit Sub
        End If

        Dim drv As DataRowView
        drv = bsAttachments.Current
        ' The ID and link are read before RemoveCurrent, because after removal the current row is
        ' a different one.
        Dim AttachID As Integer = drv.Item("AttachID")
        ' Only the first 100 characters of the link go into the prompt; a 250-character path shows
        ' its first 100.
        Dim Caption As String = Mid(drv.Item("Link"), 1, 100)

        Dim strPrompt As String = "Do you really want to delete the selected attachment?" + vbCrLf + vbCrLf
        strPrompt += Caption

        Try
            If MessageBox.Show(strPrompt, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' The row leaves the binding source first, then DeleteAttachment gets the saved
                ' ID; any exception from either is shown as a message.
                bsAttachments.RemoveCurrent()
                DeleteAttachment(AttachID)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Attachment Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bsAttachments_AddingNew1(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAttachments.AddingNew
        ' Marks that the next position change belongs to a newly added row; AddAttachment resets
        ' it.
        AddingRecord = True
    End Sub

    Private Sub bsAttachments_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAttachments.PositionChanged
        If AddingRecord Then AddAttachment()
    End Sub
#End Region

    ''' <summary>The control with the focus: the active control of a container (a split container) is followed down.</summary>
    Private Function FocusedControl() As Control
        Dim ctrl As Control = Me.ActiveControl
        ' Follows nested containers down to the innermost active control; stops at a container
        ' with no active control and returns that container, and returns Nothing when the form
        ' itself has none.
        While TypeOf ctrl Is ContainerControl AndAlso CType(ctrl, ContainerControl).ActiveControl IsNot Nothing
            ctrl = CType(ctrl, ContainerControl).ActiveControl
        End While
        Return ctrl
    End Function

    Private Sub rbClipPaste_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClipPaste.ItemClick
        ' ClipEdit gets the focused control and a code: 3 from paste here, 1 from cut and 2 from
        ' copy below.
        ClipEdit(FocusedControl(), 3)
    End Sub

    Private Sub rbClipCut_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClipCut.ItemClick
        Dim ctrl As Control
        ctrl = FocusedControl()
        ClipEdit(ctrl, 1)
    End Sub

    Private Sub rbClipCopy_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClipCopy.ItemClick
        Dim ctrl As Control
        ctrl = FocusedControl()
        ClipEdit(ctrl, 2)
    End Sub

    Private Sub rbAddNew_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        ' The auto value reset on Purchase.UniqueID runs before the add action is issued.
        ResetAuto("Purchase", "UniqueID")
        dataActions("AddNew")
    End Sub

    Private Sub rbSaveChanges_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        ' Without edit rights the save is skipped with no message, unlike the handlers that call
        ' NotAllowed.
        If Not Rt_Edit Then Exit Sub
        SaveChanges()
    End Sub

    Private Sub btnSelShipTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelShipTo.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        If frmShipTo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The ship-to dialog hands back its selection through its Tag.
            Me.txtShipTo.Text = frmShipTo.Tag
        End If
        frmShipTo.Dispose()
    End Sub

    Private Sub rbFind_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFind.ItemClick

        Dim find As Boolean = GridView2.IsFindPanelVisible
        ' Toggles the grid's find panel; when showing it, the lookup tab is selected first so the
        ' grid is on screen.
        If find Then
            GridView2.HideFindPanel()
        Else
            Me.TabControl.SelectedTabPage = tabLookup
            GridView2.ShowFindPanel()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        GridView2.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView2.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    Private Sub txtRequester_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtRequester.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim cLook As New zalsaRex.clsLookups

        ' ShowEmployees returning 1 means a choice was made; the employee's UID goes into the
        ' editor's Tag and the name into its Text.
        If cLook.ShowEmployees(MainConnect, False, False, "") = 1 Then
            txtRequester.Tag = cLook.recUID
            txtRequester.Text = cLook.recName
        End If
        cLook = Nothing
    End Sub

    Private Sub txtBuyer_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtBuyer.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        Dim cLook As New zalsaRex.clsLookups

        If cLook.ShowEmployees(MainConnect, False, False, "") = 1 Then
            txtBuyer.Tag = cLook.recUID
            txtBuyer.Text = cLook.recName
        End If
        cLook = Nothing
    End Sub

    Private Sub rbManageCurrentFields_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbManageCurrentFields.ItemClick
        ' Needs a current special row, whose UniqueID tells the dialog which record to manage; a
        ' changed record is reloaded by RefreshSpecial.
        If bsSpecial.Count > 0 Then
            Dim drv As DataRowView = bsSpecial.Current
            frmSpecialFields.LoadandConnect(drv.Item("UniqueID").ToString)

            If frmSpecialFields.ShowDialog = Windows.Forms.DialogResult.OK Then
                RefreshSpecial()
            End If
        Else
            MessageBox.Show("There are no special fields assigned to the current document.", "Manage Special", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbSpecialLists_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialLists.ItemClick
        ' Opens the group lists for this form's ModuleNo; the result is not read here.
        frmSpecialGroups.LoadandConnect(ModuleNo)
        frmSpecialGroups.ShowDialog()
        frmSpecialGroups.Dispose()
    End Sub

    Private Sub RefreshSpecial()
        If bsPurchase.Count > 0 Then

            ' The whole Special table is reloaded, then the binding source is filtered down to the
            ' current purchase.
            taSpecial.Fill(ZalroZaDataSet.Special)


            Dim drv As DataRowView = bsPurchase.Current
            ' For example a purchase UniqueID of 42 gives the filter "ModuleNo = 5000 AND ParentID
            ' = 42".
            bsSpecial.Filter = "ModuleNo = 5000 AND ParentID = " + drv.Item("UniqueID").ToString

        End If
    End Sub

    Private Sub dataSpecial_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
        If bsPurchase.Count < 1 Then Exit Sub

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Answering No marks the click handled, which cancels the navigator's removal; Yes
            ' lets the navigator remove the row, which reaches the database only on the next
            ' EndEdit save.
            If MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                e.Handled = True
            End If

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            ' Append is taken over so a new special row is built from a chosen group rather than
            ' left blank.
            e.Handled = True
            NewSpecialFields()

        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveSpecials()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub SaveSpecials()
        If Not Rt_Edit Then Exit Sub

        If bsSpecial.Count > 0 Then
            Try
                ' Commits the pending edit, then writes all Special table changes, including rows
                ' removed through the navigator.
                bsSpecial.EndEdit()
                taSpecial.Update(ZalroZaDataSet.Special)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Specials Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' With AddRec True a new row is added and tied to the purchase; with False the group name and
    ''' titles overwrite the current special row and its ParentID and ModuleNo are kept.
    ''' </summary>
    Private Sub NewSpecialFields(Optional ByVal AddRec As Boolean = True)
        Dim drv As DataRowView = bsPurchase.Current
        Dim RecID As Integer = drv.Item("UniqueID")

        frmSpecialGroups.LoadandConnect(ModuleNo)
        If frmSpecialGroups.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim drvGroup As DataRowView = frmSpecialGroups.bsSpecial.Current

            ' A group with no name stops the routine before any row is added or changed.
            If IsDBNull(drvGroup.Item("GroupName")) Then
                MessageBox.Show("Blank group title. Action aborted", "Special Fields", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Try
                ' AddNew returns the new row, and IndexOf turns it into a position so it becomes
                ' Current for the lines below.
                If AddRec Then bsSpecial.Position = bsSpecial.IndexOf(bsSpecial.AddNew())
                Dim drvSpecial As DataRowView = bsSpecial.Current
                If AddRec Then
                    drvSpecial.Item("ParentID") = RecID
                    drvSpecial.Item("ModuleNo") = 5000
                End If
                ' The group name and the eight titles are copied one by one from the group chosen
                ' in the dialog.
                drvSpecial.Item("GroupName") = drvGroup.Item("GroupName")
                drvSpecial.Item("Title1") = drvGroup.Item("Title1")
                drvSpecial.Item("Title2") = drvGroup.Item("Title2")
                drvSpecial.Item("Title3") = drvGroup.Item("Title3")
                drvSpecial.Item("Title4") = drvGroup.Item("Title4")
                drvSpecial.Item("Title5") = drvGroup.Item("Title5")
                drvSpecial.Item("Title6") = drvGroup.Item("Title6")
                drvSpecial.Item("Title7") = drvGroup.Item("Title7")
                drvSpecial.Item("Title8") = drvGroup.Item("Title8")
                ' This commits the row into the dataset only; the database is written later by
                ' SaveSpecials.
                drvSpecial.EndEdit()
            Catch ex As Exception
                Dim msg As String = "Add New Record Error" + vbCrLf + vbCrLf + ex.Message
                msg = "Adding New Special Record Error:" + vbCrLf
                msg += ex.Message + vbCrLf + vbCrLf
                msg += "Module: frmClients" + vbCrLf
                msg += "Routine: New Special Fields"
                MessageBox.Show(msg, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' The filter is set again so the new row, with ParentID RecID and ModuleNo 5000, stays
            ' in view.
            bsSpecial.Filter = "ModuleNo = 5000 AND ParentID = " + RecID.ToString
            bsSpecial.ResumeBinding()
            Me.Cursor = Cursors.Default

        End If
        frmSpecialGroups.Dispose()
    End Sub

    Private Sub btnManageUserFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManageUserFields.Click

        ' The setup form is put into user-field mode before it is shown.
        frmPOSetup.EditUserFields()

        If frmPOSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim drv As DataRowView = frmPOSetup.bsPOSetup.Current
            ' The four user field captions are copied from the saved setup row into their labels.
            lblUser1.Text = drv.Item("User1")
            lblUser2.Text = drv.Item("User2")
            lblUser3.Text = drv.Item("User3")
            lblUser4.Text = drv.Item("User4")
        End If
        frmPOSetup.Dispose()
    End Sub

    Private Sub nbPreviewCurrent_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewCurrent.LinkClicked
        ' False previews the current document; the RFQ link below passes True.
        PreviewDocument(False)
    End Sub

    Private Sub nbDefaultSort_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbDefaultSort.LinkClicked
        ' The default sort link reloads the data through RefreshData.
        RefreshData()
    End Sub

    Private Sub nbFilterWizard_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbFilterWizard.LinkClicked
        FilterWizard()
    End Sub

    Private Sub nbPreviewRFQ_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewRFQ.LinkClicked
        PreviewDocument(True)
    End Sub

    Private Sub nbReceiveAll_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbReceiveAll.LinkClicked
        ReceiveAllItems()
    End Sub

    Private Sub EditSpecial(ByVal UserLabel As DevExpress.XtraLayout.LayoutControlItem)

        ' The label's current caption is the InputBox default, so pressing OK unchanged keeps it.
        Dim strCurrent As String = UserLabel.Text
        Dim strNew As String = InputBox("Edit the special user field title in the space provided and then click OK.", "Edit Special Field", strCurrent)

        ' Cancel or an all-blank entry leaves the title unchanged; longer text is cut to 25
        ' characters, so 30 characters keep the first 25.
        If Trim(strNew) <> "" Then
            strNew = Mid(strNew, 1, 25)
            UserLabel.Text = strNew

            UserLabel.Update()
        End If


    End Sub
    Private Sub lblField1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblSField1.DoubleClick

    End Sub

    Private Sub txtRequester_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRequester.EditValueChanged

    End Sub
    Private Sub txtUser1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        ' The quick-pick list is loaded with the code 5010 for the first user field; its choice
        ' comes back in the form's Tag.
        frmPOQuick.LoadandConnect(5010, False)

        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtUser1.Text = frmPOQuick.Tag
        End If
        frmPOQuick.Dispose()
    End Sub

    Private Sub txtUser2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        ' Same pick as for the first user field, loaded with code 5012.
        frmPOQuick.LoadandConnect(5012, False)

        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtUser2.Text = frmPOQuick.Tag
        End If
        frmPOQuick.Dispose()

    End Sub

    Private Sub txtUser3_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        ' Same pick as for the first user field, loaded with code 5014.
        frmPOQuick.LoadandConnect(5014, False)

        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtUser3.Text = frmPOQuick.Tag
        End If
        frmPOQuick.Dispose()

    End Sub

    ''' <summary>
    ''' Bound to Click rather than ButtonClick, so any click on this editor opens the pick, not only
    ''' its button.
    ''' </summary>
    Private Sub txtUser4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUser4.Click
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If

        ' Same pick as for the first user field, loaded with code 5016.
        frmPOQuick.LoadandConnect(5016, False)

        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtUser4.Text = frmPOQuick.Tag
        End If
        frmPOQuick.Dispose()

    End Sub

    Public Sub ShowAlertWindow(ByVal caption As String, ByVal text As String, Optional ByVal hotText As String = "")
        Dim myForm As Form = Me

        ' The alert is shown with this form as owner, followed by a beep, and then the alert
        ' control is disposed.
        AlertControl1.Show(myForm, caption, text, hotText)
        Beep()
        AlertControl1.Dispose()
    End Sub
End Class
