' Backs the contacts form's extra commands: renaming and filling eight custom user fields, ribbon
' and navigation-bar actions for printing, help and grid layout, saving every bound table,
' swapping primary and alternate contact details, and applying permission flags to controls.
' Record selection drives the rest. When bsContacts moves, the current row's ContactCnt becomes
' Contactuid, which filters the child binding sources and is the key the preview command prints.
' SaveChanges commits each binding source into the shared dataset before its table adapter writes,
' then reloads and reselects the row. SaveChanges, the classification manager and the primary swap
' stop early when Rt_Edit is false, and ApplyUserRights sets control state from the other Rt_
' flags.
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each of the eight label handlers only passes its own label to ReassignUserField, so adding
    ''' another custom field needs its own label, handler and button handler.
    ''' </summary>
    Private Sub lblUser1_DoubleClick(sender As Object, e As System.EventArgs) Handles lblUser1.DoubleClick
        ReassignUserField(lblUser1)
    End Sub

    Private Sub lblUser2_DoubleClick(sender As Object, e As EventArgs) Handles lblUser2.DoubleClick
        ReassignUserField(lblUser2)
    End Sub

    Private Sub lblUser3_DoubleClick(sender As Object, e As EventArgs) Handles lblUser3.DoubleClick
        ReassignUserField(lblUser3)
    End Sub

    Private Sub lblUser4_DoubleClick(sender As Object, e As EventArgs) Handles lblUser4.DoubleClick
        ReassignUserField(lblUser4)
    End Sub

    Private Sub lblUser5_DoubleClick(sender As Object, e As EventArgs) Handles lblUser5.DoubleClick
        ReassignUserField(lblUser5)
    End Sub

    Private Sub lblUser6_DoubleClick(sender As Object, e As EventArgs) Handles lblUser6.DoubleClick
        ReassignUserField(lblUser6)
    End Sub

    Private Sub lblUser7_DoubleClick(sender As Object, e As EventArgs) Handles lblUser7.DoubleClick
        ReassignUserField(lblUser7)
    End Sub

    Private Sub lblUser8_DoubleClick(sender As Object, e As EventArgs) Handles lblUser8.DoubleClick
        ReassignUserField(lblUser8)
    End Sub
    Private Sub nbOpenDocuments_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbOpenDocuments.LinkClicked
        ShowDocuments()
    End Sub

    ''' <summary>
    ''' Contactuid is only updated while bsContacts has a current row, so with no row selected the
    ''' preview uses the last key that was set.
    ''' </summary>
    Private Sub nbPreviewRecord_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewRecord.LinkClicked
        PrintContact(Contactuid, True, False)
    End Sub

    Private Sub nbPrintEnvelope_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintEnvelope.LinkClicked
        MailEnvelope()
    End Sub

    Private Sub nbPrintList_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintList.LinkClicked
        AddressReport()
    End Sub

    ''' <summary>
    ''' All eight custom-field buttons work the same way. The lookup is titled with the field's
    ''' caption, and the text changes only when ShowQuick returns 1 (picked), so a cancelled lookup keeps
    ''' the current value.
    ''' </summary>
    Private Sub txtUser1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        ' Unlike the classification manager, these calls pass True as the fourth argument and
        ' refill no combo afterwards, and they don't check Rt_Edit.
        If lk.ShowQuick(MainConnect, Contact_User1, lblUser1.Text, True, False) = 1 Then
            txtUser1.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub

    ''' <summary>
    ''' Handlers 2 through 8 repeat txtUser1's pattern, each pairing its text box with the matching
    ''' Contact_UserN list and lblUserN caption.
    ''' </summary>
    Private Sub txtUser2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User2, lblUser2.Text, True, False) = 1 Then
            txtUser2.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub

    Private Sub txtUser3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User3, lblUser3.Text, True, False) = 1 Then
            txtUser3.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub

    Private Sub txtUser4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser4.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User4, lblUser4.Text, True, False) = 1 Then
            txtUser4.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub

    Private Sub txtUser5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser5.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User5, lblUser5.Text, True, False) = 1 Then
            txtUser5.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub

    Private Sub txtUser6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser6.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User6, lblUser6.Text, True, False) = 1 Then
            txtUser6.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub

    Private Sub txtUser7_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser7.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User7, lblUser7.Text, True, False) = 1 Then
            txtUser7.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub

    Private Sub txtUser8_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser8.ButtonClick
        Dim lk As New zalsaRex.clsLookups

        If lk.ShowQuick(MainConnect, Contact_User8, lblUser8.Text, True, False) = 1 Then
            txtUser8.Text = lk.qwkText
        End If
        lk = Nothing

    End Sub
    Private Sub SaveChanges()
        Dim keepPosition As Integer

        ' Without edit rights the method returns before the cursor changes, so nothing is written
        ' and no message appears.
        If Not Rt_Edit Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        ' Any failure from here jumps to Fend_off, whose Resume Next continues at the statement
        ' after the failing one, so later tables are still updated and the cursor is still reset.
        On Error GoTo Fend_off

        ' This is a row index, not a key, so reselecting it after RefreshData lands on the same
        ' record only if the reloaded rows keep their order.
        keepPosition = bsContacts.Position

        ' EndEdit pushes the bound controls' pending edit into the dataset row first; otherwise
        ' the row being typed in would not be marked changed and Update would not write it.
        bsContacts.EndEdit()
        taContacts.Update(MCMainDataSet.Contacts)

        bsAltContacts.EndEdit()
        taAltContacts.Update(MCMainDataSet.AltContacts)

        bsAttachments.EndEdit()
        taAttachments.Update(MCMainDataSet.Attachments)

        bsLinks.EndEdit()
        taRec_Links.Update(MCMainDataSet.Rec_Links)

        bsSpecial.EndEdit()
        taSpecial.Update(MCMainDataSet.Special)

        RefreshData()

        bsContacts.Position = keepPosition
        Me.Cursor = Cursors.Default
        Exit Sub

Fend_off:
        Dim msg As String = Err.Description

        ' InStr returns 0 when the text is absent, so only errors whose message lacks
        ' "DeleteCommand" are shown; those that contain it are passed over silently, and both
        ' kinds resume after the failing statement.
        If InStr(msg, "DeleteCommand") < 1 Then MessageBox.Show(msg, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Resume Next
    End Sub

    ''' <summary>
    ''' Acts as a toggle: a visible find panel is hidden, otherwise the lookup tab is brought
    ''' forward first so the panel opens where the user can see it.
    ''' </summary>
    Private Sub rbSearch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSearch.ItemClick
        If GridView3.IsFindPanelVisible Then
            GridView3.HideFindPanel()
        Else
            TabControl1.SelectedTabPage = tabLookup
            GridView3.ShowFindPanel()
        End If
    End Sub

    Private Sub ckFilterRow_CheckedChanged(sender As Object, e As EventArgs) Handles ckFilterRow.CheckedChanged
        ' The two checkboxes map straight onto grid view options, so the view follows whatever
        ' state the boxes are in.
        GridView3.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(sender As Object, e As EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView3.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    Private Sub btnManageClassification_Click(sender As Object, e As EventArgs) Handles btnManageClassification.Click
        Dim lk As zalsaRex.clsLookups

        If Not Rt_Edit Then
            NotAllowed()
        Else
            lk = New zalsaRex.clsLookups
            ' After a pick the combo text takes the chosen value and the combo's list is then
            ' rebuilt from the same Contact_Class list.
            If lk.ShowQuick(MainConnect, Contact_Class, "Contact Classifications", False, False) = 1 Then
                cboClassification.Text = lk.qwkText
                FillQuickCombo(cboClassification, Contact_Class, False)
            End If
            lk = Nothing
        End If
    End Sub

    Private Sub btnSetPrimary_Click(sender As Object, e As EventArgs) Handles btnSetPrimary.Click
        Dim msg As String
        Dim ans As Short
        Dim hExtension As String
        Dim hContactName As String
        Dim hContactTitle As String
        Dim hEmail As String
        Dim hBusinessPhone As String
        Dim hMobilePhone As String
        Dim hFaxNumber As String

        If Not Rt_Edit Then NotAllowed() : Exit Sub
        msg = "Would you like to swap the Primary Contact's Information with the selected Alternative Contact's information?" & vbCrLf & vbCrLf
        msg = msg & "Click YES, and the Primary Contact's Information will be swapped with selected Alternative Contact's information." & vbCrLf & vbCrLf
        msg = msg & "Click NO and the Primary Contact's information will be overwritten." & vbCrLf & vbCrLf
        msg = msg & "Click CANCEL to back out of this operation."

        ' With no alternative contacts nothing happens and no message is shown.
        If bsAltContacts.Count > 0 Then
            ' The dialog result is stored in a Short and compared with MsgBoxResult values; both
            ' enumerations use the same numbers (Yes 6, No 7, Cancel 2), so the tests match.
            ans = MessageBox.Show(msg, "Set Primary Contact", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If Not ans = MsgBoxResult.Cancel Then
                ' The primary values are held first because the next block overwrites those
                ' controls.
                hContactName = txtContactName.Text
                hContactTitle = cboContactTitle.Text
                hEmail = txtEmail.Text
                hBusinessPhone = txtBusinessPhone.Text
                hExtension = txtPhoneExtension.Text
                hMobilePhone = txtMobilePhone.Text
                hFaxNumber = txtFaxNumber.Text

                txtContactName.Text = AltName.Text
                cboContactTitle.Text = cboAltContactTitle.Text
                txtEmail.Text = txtAltEmail.Text
                txtBusinessPhone.Text = txtAltBusinessPhone.Text
                txtPhoneExtension.Text = txtAltExtension.Text
                txtMobilePhone.Text = txtAltMobile.Text
                txtFaxNumber.Text = txtAltFaxNumber.Text

                ' Only Yes writes the held values back into the alternate fields; after No, both
                ' sets of controls show the alternate's data. Either way only control text
                ' changes, and nothing is stored until SaveChanges runs.
                If ans = MsgBoxResult.Yes Then
                    AltName.Text = hContactName
                    cboAltContactTitle.Text = hContactTitle
                    txtAltEmail.Text = hEmail
                    txtAltBusinessPhone.Text = hBusinessPhone
                    txtAltExtension.Text = hExtension
                    txtAltMobile.Text = hMobilePhone
                    txtAltFaxNumber.Text = hFaxNumber
                End If
            End If
        End If

    End Sub

    Private Sub rbPrintGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintGrid.ItemClick
        ' IsPrintingAvailable is false when the DevExpress printing library cannot be loaded, so
        ' the preview is never attempted then.
        If Not gridContacts.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If

        ' Opens the Preview window.
        gridContacts.ShowPrintPreview()
    End Sub

    Private Sub rbResetGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbResetGrid.ItemClick
        Dim msg As String
        Dim ans As Windows.Forms.DialogResult

        msg = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf
        msg = msg & "WARNING: Any customization will be lost."

        ans = MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
        If ans = Windows.Forms.DialogResult.Yes Then
            ' Only a RESET marker is stored under the Contacts settings; the current layout is
            ' left alone now, and No and Cancel both leave everything untouched.
            SaveSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbSaveGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveGrid.ItemClick
        ' The current view layout is written under regKey, overwriting any layout saved there
        ' before.
        gridContacts.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ApplyUserRights()
        ' Administrators keep every control in its default state, because the method returns
        ' before any change.
        If Rt_Admin Then Exit Sub

        ' AllowUpdate copies the edit right, and the post-changes button follows it.
        AllowUpdate = Rt_Edit

        rbDBDeleteRecord.Enabled = Rt_Delete
        rbDBAddNew.Enabled = Rt_New
        rbAddNew.Enabled = Rt_New
        rbDBPostChanges.Enabled = AllowUpdate

        rmPrintOptions.Enabled = Rt_Print
        nbPreviewRecord.Visible = Rt_Print
        pageReports.Visible = Rt_Reports
        nbPrintList.Enabled = Rt_Reports

        rbSaveGrid.Enabled = Rt_Grid
        rbResetGrid.Enabled = Rt_Grid

        rgRecords.Visible = Rt_Edit
        rmSpecialFields.Enabled = Rt_Setup

        nbOpenDocuments.Visible = Rt_Docs
        rbDocuments.Enabled = Rt_Docs

        ' For every non-admin user the four child navigators get False regardless of which rights
        ' they hold.
        SetDataNavigator(dataAltContacts, False)
        SetDataNavigator(dataAttachments, False)
        SetDataNavigator(dataLinks, False)
        SetDataNavigator(dataSpecial, False)
    End Sub
    Private Sub rbHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' The help file name and folder are fixed, relative to the application path.
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Contacts and Vendors.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")

            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex is 1-based, so 2 preselects the PDF filter and lists only PDF files at
            ' first.
            .FilterIndex = 2
        End With

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then LaunchApp(OpenFileDialog.FileName)
    End Sub

    Private Sub gridContacts_DoubleClick(sender As Object, e As EventArgs) Handles gridContacts.DoubleClick
        ' Double-clicking a grid row opens the details tab for the record that is already current.
        TabControl1.SelectedTabPage = tabDetails
    End Sub
    Private Sub bsContacts_PositionChanged1(sender As Object, e As EventArgs) Handles bsContacts.PositionChanged
        Dim drv As DataRowView

        ' Position, not Count: under Mono a fill raises this event while Position is still -1.
        If bsContacts.Position >= 0 Then
            drv = bsContacts.Current
            ' The key read here is the one SaveChanges' callers, the preview command and the child
            ' filters all use.
            Contactuid = drv.Item("ContactCnt")

            ' Filters are built by concatenating the numeric key: Contactuid 42 gives "ContactID =
            ' 42" for alternates and "ModuleNo = 6000 AND ParentID = 42" for attachments, special
            ' fields and links.
            bsAltContacts.Filter = "ContactID = " & Contactuid.ToString
            bsAttachments.Filter = "ModuleNo = 6000 AND ParentID = " & Contactuid.ToString
            bsAltContacts.Filter = "ContactID = " & Contactuid.ToString
            bsSpecial.Filter = "ModuleNo = 6000 AND ParentID = " & Contactuid.ToString
            bsLinks.Filter = "ModuleNo = 6000 AND ParentID = " & Contactuid.ToString

            ShowAssignedGroups()

            ' The caption shows the current company and falls back to "No current record" when
            ' there is no row.
            lblCurrentRecord.Caption = drv.Item("Company").ToString
        Else
            lblCurrentRecord.Caption = "No current record"
        End If

        ' UpdateDataControl runs in both branches, so control state is refreshed even when the
        ' binding source has no current row.
        UpdateDataControl()

    End Sub

    Private Sub dataAltContacts_Click(sender As Object, e As EventArgs) Handles dataAltContacts.Click

    End Sub
End Class
