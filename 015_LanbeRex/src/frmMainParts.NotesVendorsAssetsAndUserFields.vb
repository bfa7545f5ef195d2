' Handles the secondary tabs of the parts form: notes, linked assets, vendor comparisons and
' special user fields, plus barcode search, grid display options and several ribbon commands. Most
' handlers work on the current row of bsInventory as the parent part, and child rows get PartID or
' the row's PartCnt as their ParentID. Navigator button events route to Add/Delete helpers that
' open a clsLookups or clsDocs dialog, treat a return of 1 as confirmation, and copy the dialog's
' rec* values into a new DataRowView. Changes reach the database only when a BindingSource.EndEdit
' is followed by the matching table adapter Update, and that order matters because Update only
' sees rows already committed to the DataTable. Edit actions are gated by the Rt_Edit, Rt_New and
' Rt_Setup flags, and NotAllowed is called when a flag is False.
Imports talviRio
Imports smcCore
Imports SpreadsheetCommandLine
Imports zalsaRex
Imports smcControls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraGrid.Views.Grid
Imports drabeRex

Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    'Tab-Notes
    Private Sub btnInsertPartNo_Click(sender As Object, e As EventArgs) Handles btnInsertPartNo.Click
        ' Read-only users are stopped before anything is copied into the barcode text box.
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        ' With an empty inventory list there is no current row, so the copy is skipped; a DBNull
        ' Reference also leaves the box unchanged instead of failing in Trim.
        If bsInventory.Count > 0 Then
            Dim drv As DataRowView = bsInventory.Current
            If IsDBNull(drv("Reference")) = False Then
                Me.txtBarcodeText.Text = Trim(drv("Reference"))
            End If
        End If
    End Sub
    Private Sub rbPartNotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPartNotes.ItemClick
        EditNotes()
    End Sub
    Private Sub rbAddNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        dataActions("AddNew")
    End Sub
    Private Sub rbSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        ' Pending control edits are committed to the current row first so that SaveChanges sees
        ' them.
        dataActions("EndEdit")
        SaveChanges()
    End Sub
    Private Sub btnVendor_Click(sender As Object, e As EventArgs) Handles btnVendor.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If bsInventory.Count > 0 Then
            Dim cLook As New clsLookups

            Me.Cursor = Cursors.WaitCursor
            ' A return of 1 means the user picked a vendor; any other value leaves the vendor
            ' fields untouched.
            If cLook.ShowVendors(My.Settings.MCMainConnectionString, False, False) = 1 Then
                Me.txtVendor.Text = cLook.recDescription
                ' The vendor's unique ID is kept in Tag, and the text only shows the description.
                Me.txtVendor.Tag = cLook.recUID
                ' WriteValue pushes the Tag binding into the data source at once, so the ID
                ' reaches the row without waiting for the control to lose focus.
                Me.txtVendor.DataBindings("Tag").WriteValue()
            End If
            cLook = Nothing
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Opens the rich text editor on the current part's Notes and stores the edited text back in
    ''' the row. The row is only changed in memory, so a later save is still needed to persist it.
    ''' </summary>
    Private Sub EditNotes()
        If bsInventory.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor

            Dim drv As DataRowView = bsInventory.Current
            Dim cDocs As New clsDocs
            Dim sNotes As String = ""
            ' A DBNull Notes column is treated as empty text.
            If IsDBNull(drv("Notes")) = False Then
                sNotes = drv("Notes")
            End If
            ' Empty or whitespace-only notes get a heading built from the description, e.g.
            ' Description "Hex Bolt M8" gives "Notes For Hex Bolt M8".
            If Trim(sNotes) = "" Then
                sNotes = "Notes For " & drv("Description")
            End If

            ' The result is written back only when the editor returns 1, so a cancelled edit
            ' leaves Notes as it was.
            If cDocs.ShowRTFEditor(sNotes, True, drv("Description"), "") = 1 Then
                drv("Notes") = cDocs.RichText
            End If
            cDocs = Nothing

            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub btnNotes_Click(sender As Object, e As EventArgs) Handles btnNotes.Click
        EditNotes()
    End Sub

    'Tab-Assets
    Private Sub dataAssets_ButtonClick(sender As Object, e As NavigatorButtonClickEventArgs) Handles dataAssets.ButtonClick
        ' Asset rows belong to a part, so the navigator does nothing while no part is loaded.
        If bsInventory.Count < 1 Then
            Exit Sub
        End If
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            ' Setting Handled stops the navigator's default remove and append, so the confirmation
            ' and lookup logic below runs instead.
            e.Handled = True
            DeleteAsset()
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            e.Handled = True
            AddAsset()
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            Try
                ' EndEdit commits the grid's pending edit to the DataTable before the adapter
                ' writes Parts_Assets.
                bsParts_Assets.EndEdit()
                taPartsAssets.Update(MCMainDataSet.Parts_Assets)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Asset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick an asset and saves it as a new linked row under the current part in one
    ''' step.
    ''' </summary>
    Private Sub AddAsset()
        Dim cLook As New clsLookups
        If cLook.ShowAssets(PartsData.MainConnect, False, False, "") = 1 Then
            Try
                ' AddNew returns the new row, and moving Position to its index makes it Current so
                ' the field writes below target it.
                bsParts_Assets.Position = bsParts_Assets.IndexOf(bsParts_Assets.AddNew())
                Dim drv As DataRowView = bsParts_Assets.Current
                ' ParentID ties the asset row to the part, while EquipID and Description come from
                ' the lookup's selection.
                drv("ParentID") = PartID
                drv("EquipID") = cLook.recUID
                drv("Description") = cLook.recDescription
                ' Reference is set only when the lookup returned non-blank text, so a blank
                ' reference keeps the column's default.
                If Trim(cLook.recRef) <> "" Then
                    drv("Reference") = cLook.recRef
                End If
                bsParts_Assets.EndEdit()
                taPartsAssets.Update(MCMainDataSet.Parts_Assets)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Equipment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' When the lookup is cancelled no row was added, and CancelEdit discards any edit
            ' still pending on the binding source.
            bsParts_Assets.CancelEdit()
        End If
        cLook = Nothing
    End Sub
    Private Sub DeleteAsset()
        ' With no assigned assets there is no current row to read, so the routine returns.
        If bsParts_Assets.Count < 1 Then Exit Sub

        Dim drv As DataRowView = bsParts_Assets.Current
        ' The description is shown in the prompt so the user can see which asset is about to be
        ' removed.
        Dim sDesc As String = drv("Description")
        Dim sMsg As String = "Do you really want to remove the selected assigned asset?" & vbNewLine & vbNewLine & sDesc

        Try 'Due to the fact we are trying to remove the selected master record of a selected group currently loaded - Access and this source code will throw a fit - MsgBox will jump in the way of any thing else.
            If MessageBox.Show(sMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the dataset; in this handler the
                ' database write comes from the EndEdit branch of dataAssets_ButtonClick, which
                ' calls taPartsAssets.Update.
                bsParts_Assets.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Equipment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Tab-Vendors
    Private Sub dataVendors_ButtonClick(sender As Object, e As NavigatorButtonClickEventArgs) Handles dataVendors.ButtonClick
        If bsInventory.Count < 1 Then
            Exit Sub
        End If
        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            e.Handled = True
            DeleteVendor()
        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            e.Handled = True
            AddVendor()
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            Try
                ' With ContinueUpdateOnError on, the adapter flags a failing row with a RowError
                ' and keeps going with the other rows instead of raising an exception.
                Me.taPartsVendors.Adapter.ContinueUpdateOnError = True
                bsPartsVendors.EndEdit()
                taPartsVendors.Update(MCMainDataSet.Parts_Vendors)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Comparison Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Adds a vendor comparison row for the current part from the vendor lookup and saves it right
    ''' away.
    ''' </summary>
    Private Sub AddVendor()
        If bsInventory.Count > 0 Then
            Dim cLook As New clsLookups
            Me.Cursor = Cursors.WaitCursor

            If cLook.ShowVendors(My.Settings.MCMainConnectionString, False, False) = 1 Then
                Try
                    bsPartsVendors.Position = bsPartsVendors.IndexOf(bsPartsVendors.AddNew())
                    Dim drv As DataRowView = bsPartsVendors.Current
                    drv("ParentID") = PartID
                    drv("ContactID") = cLook.recUID
                    drv("Company") = cLook.recDescription
                    ' A new comparison is stamped with the current time and starts at a unit price
                    ' of 0 until the user enters one.
                    drv("CompareDate") = Now()
                    drv("UnitPrice") = 0

                    If Trim(cLook.recRef) <> "" Then
                        drv("Reference") = cLook.recRef
                    End If
                    bsPartsVendors.EndEdit()
                    taPartsVendors.Update(MCMainDataSet.Parts_Vendors)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Add Vendor Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                ' A cancelled lookup adds no row, and CancelEdit drops any edit left pending on
                ' the vendors binding source.
                bsPartsVendors.CancelEdit()
            End If
            cLook = Nothing
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub DeleteVendor()
        If bsPartsVendors.Count < 1 Then Exit Sub

        Dim drv As DataRowView = bsPartsVendors.Current
        ' The company name is read before removal because the row is gone from the view
        ' afterwards.
        Dim sDesc As String = drv("Company")
        Dim sMsg As String = "Do you really want to remove the selected assigned vendor?" & vbNewLine & vbNewLine & sDesc

        Try 'Due to the fact we are trying to remove the selected master record of a selected group currently loaded - Access and this source code will throw a fit - MsgBox will jump in the way of any thing else.
            If MessageBox.Show(sMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' Unlike asset removal, the vendor deletion is committed and sent to the database
                ' at once.
                bsPartsVendors.RemoveCurrent()
                bsPartsVendors.EndEdit()
                taPartsVendors.Update(MCMainDataSet.Parts_Vendors)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Vendor Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Tab- Special
    Private Sub AssignFields()
        Me.Cursor = Cursors.WaitCursor

        If bsSpecial.Count > 0 Then
            Dim drv As DataRowView = bsSpecial.Current
            ' Only GroupName goes into the row; the eight captions change the labels on this form
            ' only.
            drv("GroupName") = frmUserFields.txtGroupTitle.Text

            Me.lblUser1.Text = frmUserFields.txtUser1.Text
            Me.lblUser2.Text = frmUserFields.txtUser2.Text
            Me.lblUser3.Text = frmUserFields.txtUser3.Text
            Me.lblUser4.Text = frmUserFields.txtUser4.Text
            Me.lblUser5.Text = frmUserFields.txtUser5.Text
            Me.lblUser6.Text = frmUserFields.txtUser6.Text
            Me.lblUser7.Text = frmUserFields.txtUser7.Text
            Me.lblUser8.Text = frmUserFields.txtUser8.Text
            ' The dialog is disposed after its values are read, so its controls are not used after
            ' this point.
            frmUserFields.Dispose()

            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub dataSpecial_ButtonClick(sender As Object, e As NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
        If bsInventory.Count < 1 Then Exit Sub

        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            ' Answering No sets Handled, which cancels the navigator's built-in delete; answering
            ' Yes lets the default remove go ahead, and it is saved later through SaveSpecials.
            If MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                e.Handled = True
            End If

        ElseIf e.Button.ButtonType = NavigatorButtonType.Append Then
            e.Handled = True
            ' Append is replaced by the add-special dialog, which creates the record itself and
            ' then reloads the list.
            NewSpecialFields(True)

        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            SaveSpecials()
        End If
    End Sub
    ''' <summary>
    ''' Commits and writes the Special table, and does nothing when the filtered list is empty.
    ''' </summary>
    Private Sub SaveSpecials()
        If bsSpecial.Count < 1 Then Exit Sub
        Try
            bsSpecial.EndEdit()
            taSpecial.Update(MCMainDataSet.Special)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Special Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the whole Special table and then narrows the binding source to this part's rows.
    ''' </summary>
    Private Sub RefreshSpecial()
        If bsInventory.Count > 0 Then
            Dim drv As DataRowView = bsInventory.Current
            Dim PrtCnt As Integer = drv("PartCnt")
            Me.taSpecial.Fill(Me.MCMainDataSet.Special)
            ' The filter keys on module number 3000 and the part's PartCnt, e.g. PartCnt 42 gives
            ' "ModuleNo = 3000 AND ParentID = 42".
            bsSpecial.Filter = "ModuleNo = 3000 AND ParentID = " & drv("PartCnt").ToString
        End If

    End Sub
    ''' <summary>
    ''' Creating special fields requires all three rights, edit, new and setup, and each missing one
    ''' ends the routine.
    ''' </summary>
    Private Sub NewSpecialFields(Optional AddRec As Boolean = True)
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Rt_New = False Then
            NotAllowed()
            Exit Sub
        End If
        If Rt_Setup = False Then
            NotAllowed()
            Exit Sub
        End If

        ' This reads bsInventory.Current without a count check, so it relies on the navigator
        ' handler's earlier check that a part is loaded.
        Dim drv As DataRowView = bsInventory.Current
        Dim Prtcnt As Integer = drv("PartCnt")

        Dim cDocs As New clsDocs
        ' A return of 1 from the add dialog means a record was added, so the list is reloaded to
        ' show it.
        If cDocs.ShowAddSpecial(PartsData.MainConnect, clsDocs.mods.Parts, Prtcnt) = 1 Then
            RefreshSpecial()
        End If

    End Sub
    ''' <summary>
    ''' Lets a user with edit and setup rights rename one user-field caption through an input box.
    ''' </summary>
    Private Sub ReassignUserField(lbl As DevExpress.XtraLayout.LayoutControlItem)
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If Rt_Setup = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsSpecial.Count < 1 Then Exit Sub

        Dim sCurr As String = lbl.Text
        ' The current caption is the default text, so pressing OK without typing keeps it.
        Dim sNew As String = InputBox("Edit the user field and then click OK.", "Edit Field", sCurr)
        ' InputBox returns an empty string on Cancel, so cancelling or entering only spaces leaves
        ' the caption unchanged.
        If Trim(sNew) <> "" Then
            ' Captions are cut to 25 characters, e.g. a 32-character entry keeps only its first
            ' 25.
            lbl.Text = Mid(sNew, 1, 25)
        End If
    End Sub
    Private Sub rbSpecialLists_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialLists.ItemClick
        ' The dialog is disposed right after it closes, so the next click gets a fresh instance.
        frmSpecialFields.ShowDialog()
        frmSpecialFields.Dispose()
    End Sub
    Private Sub rbSpecialCurrent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialCurrent.ItemClick
        If bsSpecial.Count > 0 Then
            Dim drv As DataRowView = bsSpecial.Current
            ' The dialog is loaded with the current special row's UniqueID before it is shown, so
            ' it edits that record.
            frmUserFields.LoadandConnect(drv("UniqueID"))

            If frmUserFields.ShowDialog = Windows.Forms.DialogResult.OK Then
                AssignFields()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Each of the eight label double-click handlers passes its own label to ReassignUserField.
    ''' </summary>
    Private Sub lblUser1_DoubleClick(sender As Object, e As EventArgs) Handles lblUser1.DoubleClick
        ReassignUserField(Me.lblUser1)
    End Sub
    Private Sub lblUser2_DoubleClick(sender As Object, e As EventArgs) Handles lblUser2.DoubleClick
        ReassignUserField(Me.lblUser2)
    End Sub
    Private Sub lblUser3_DoubleClick(sender As Object, e As EventArgs) Handles lblUser3.DoubleClick
        ReassignUserField(Me.lblUser3)
    End Sub
    Private Sub lblUser4_DoubleClick(sender As Object, e As EventArgs) Handles lblUser4.DoubleClick
        ReassignUserField(Me.lblUser4)
    End Sub
    Private Sub lblUser5_DoubleClick(sender As Object, e As EventArgs) Handles lblUser5.DoubleClick
        ReassignUserField(Me.lblUser5)
    End Sub
    Private Sub lblUser6_DoubleClick(sender As Object, e As EventArgs) Handles lblUser6.DoubleClick
        ReassignUserField(Me.lblUser6)
    End Sub
    Private Sub lblUser7_DoubleClick(sender As Object, e As EventArgs) Handles lblUser7.DoubleClick
        ReassignUserField(Me.lblUser7)
    End Sub
    Private Sub lblUser8_DoubleClick(sender As Object, e As EventArgs) Handles lblUser8.DoubleClick
        ReassignUserField(Me.lblUser8)
    End Sub

    'Grid Fucntions
    Private Sub ckFilterRow_CheckedChanged(sender As Object, e As EventArgs) Handles ckFilterRow.CheckedChanged
        ' Both check boxes switch the DevExpress grid's auto-filter row and group panel directly
        ' from their checked state.
        Me.GridView4.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(sender As Object, e As EventArgs) Handles ckShowGrouping.CheckedChanged
        Me.GridView4.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub
    'Barcode Functions
    Private Sub btnBarcode_Click(sender As Object, e As EventArgs) Handles btnBarcode.Click
        ' Clearing the search box also clears the inventory filter through its TextChanged
        ' handler, and focus moves to the box ready for the next scan.
        Me.txtBarcodeFind.Text = ""
        Me.txtBarcodeFind.Select()
    End Sub

    Private Sub txtBarcodeFind_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtBarcodeFind.ButtonClick
        btnBarcode.PerformClick()
    End Sub

    Private Sub txtBarcodeFind_EditValueChanged(sender As Object, e As EventArgs) Handles txtBarcodeFind.EditValueChanged

    End Sub

    Private Sub txtBarcodeFind_TextChanged(sender As Object, e As EventArgs) Handles txtBarcodeFind.TextChanged
        Dim sBarFind As String = Me.txtBarcodeFind.Text

        If Trim(sBarFind) <> "" Then
            ' Each keystroke or scan re-filters the list to rows whose Reference contains the
            ' text, e.g. "AB-12" gives "[Reference] Like '%AB-12%'".
            bsInventory.Filter = "[Reference] Like '%" & EscapeLikeValue(sBarFind) & "%'"
        Else
            ' Blank text removes the filter so that every part is shown again.
            bsInventory.RemoveFilter()
        End If

    End Sub

    ''' <summary>
    ''' Prepares free text for use inside a quoted DataView LIKE pattern, one character at a time.
    ''' </summary>
    Private Function EscapeLikeValue(s As String) As String
        ' Brackets and wildcards are wrapped in brackets so they match literally.
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In s
            Select Case c
                ' For example "50%" becomes "50[%]", so the percent sign is matched as a character
                ' instead of as a wildcard.
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    ' A single quote would end the quoted pattern, so it is doubled, e.g. "O'Ring"
                    ' becomes "O''Ring".
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

    Private Sub rgFilters_CaptionButtonClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs) Handles rgFilters.CaptionButtonClick
        ' The group's caption button reuses the filter wizard button's click handler.
        Me.rbFilterWizard.PerformClick()
    End Sub

    'Buttons for lookups
    Private Sub txtVendor_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtVendor.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        ' A blank vendor has nothing to clear, so no prompt is shown.
        If Trim(txtVendor.Text) <> "" Then
            ' Only Yes clears the vendor; No and Cancel both leave it assigned.
            If MessageBox.Show("Do you want to clear the currently assigned vendor?", "Clear Vendor", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                Me.txtVendor.Text = ""
                Me.txtVendor.Tag = Nothing
                ' Writing a Nothing Tag through the binding pushes the cleared vendor ID into the
                ' data source.
                Me.txtVendor.DataBindings("Tag").WriteValue()
            End If
        End If
    End Sub
    Private Sub txtEquipment_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtEquipment.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If Trim(txtEquipment.Text) <> "" Then
            If MessageBox.Show("Do you want to clear the currently assigned equipment?", "Clear Asset", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                Me.txtEquipment.Text = ""
                Me.txtEquipment.Tag = Nothing
                Me.txtEquipment.DataBindings("Tag").WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of the eight user-field handlers follows the same pattern with its own quick-list type
    ''' and label.
    ''' </summary>
    Private Sub txtUser1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            ' The label's caption is passed to the quick-list dialog, so a renamed field shows its
            ' current caption there.
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User1, lblUser1.Text, False, False) = 1 Then
                txtUser1.Text = cLook.qwkText
                ' The text box is set directly, and HasChanges is raised so the form knows there
                ' are unsaved edits.
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User2, lblUser2.Text, False, False) = 1 Then
                txtUser2.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User3, lblUser3.Text, False, False) = 1 Then
                txtUser3.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser4.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User4, lblUser4.Text, False, False) = 1 Then
                txtUser4.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser5.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User5, lblUser5.Text, False, False) = 1 Then
                txtUser5.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser6.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User6, lblUser6.Text, False, False) = 1 Then
                txtUser6.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser7_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser7.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User7, lblUser7.Text, False, False) = 1 Then
                txtUser7.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub
    Private Sub txtUser8_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser8.ButtonClick
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim cLook As New clsLookups

        If bsInventory.Count > 0 Then
            If cLook.ShowQuick(PartsData.MainConnect, clsLookups.Quick_Type.Parts_User8, lblUser8.Text, False, False) = 1 Then
                txtUser8.Text = cLook.qwkText
                Me.HasChanges = True
            End If
        End If
        cLook = Nothing
    End Sub

    Private Sub rbScanCheckout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbScanCheckout.ItemClick
        ' The checkout dialog signals that it changed stock by setting its Tag to "Has Changes",
        ' and the form reads that after ShowDialog returns and before Dispose.
        frmBarCheckout.ShowDialog()

        If frmBarCheckout.Tag = "Has Changes" Then
            If System.Windows.Forms.MessageBox.Show("Do you want to refresh the database so new inventory levels will be applied?", "Checkout", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' A refresh is offered because the inventory levels loaded here do not reflect the
                ' checkout until the data is reloaded.
                RefreshData()
            End If
        End If
        frmBarCheckout.Dispose()
    End Sub

    Private Sub rbRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefresh.ItemClick
        ' DialogResult and MsgBoxResult use the same numbers for Yes and No, so the Short can be
        ' compared with either; Cancel matches neither branch and skips the refresh.
        Dim YN As Short = MessageBox.Show("Do you want to save any possible changes before performing the Refresh?", "Refresh Data", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        Me.Cursor = Cursors.WaitCursor

        If YN = MsgBoxResult.Yes Then
            ' Saving goes through the Save Changes ribbon button's handler, so it commits edits
            ' the same way a direct click would, before data is reloaded.
            Me.rbSaveChanges.PerformClick()
            RefreshData()
        ElseIf YN = MsgBoxResult.No Then
            RefreshData()
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub rbExitModule_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExitModule.ItemClick
        Dim YN As Short = MessageBox.Show("Do you want save any changes before exiting this module?", "Exit", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        Me.Cursor = Cursors.WaitCursor

        ' Yes saves and then closes, No closes without saving, and Cancel keeps the module open.
        If YN = MsgBoxResult.Yes Then
            Me.rbSaveChanges.PerformClick()
            Me.Close()
        ElseIf YN = MsgBoxResult.No Then
            Me.Close()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbFilterSelected_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterSelected.ItemClick
        ' The filter compares the Selected column with the literal 'True', so only parts flagged
        ' as selected stay visible.
        Me.bsInventory.Filter = "Selected = 'True'"
    End Sub

    Private Sub navCheckout_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCheckout.LinkClicked
        PartsCheckout()
    End Sub

    Private Sub navPrintPreview_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPrintPreview.LinkClicked
        Me.Cursor = Cursors.WaitCursor
        ' The preview is for the current part, identified by PartID.
        PrintInventoryItem(PartID, True, False)
        Me.Cursor = Cursors.Default
    End Sub
End Class
