' Handles the ribbon, navigation-bar and button events of the tools form. It builds SQL text and
' titles for the report routines, and sets filter and sort strings on the bsTools binding source.
' It checks the Rt_ rights flags before each action, edits the per-tool special-field rows and
' barcode images, and saves pending edits. Most handlers read the selected tool from
' bsTools.Current, so they rely on that binding source being positioned on the tool the user sees.
' ApplyUserRights enables or hides controls from the same flags, and the handlers check those
' flags again at click time.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports zalsaRex
Imports smcBarcodes
Imports zalsaRex.clsLookups
Imports drabeRex.clsDocs
Imports selveZa.clsModules
Imports smcBarcodes.clsBarcodes
Imports System.Drawing.Imaging
Partial Public Class frmMainTools
   Inherits DevExpress.XtraBars.Ribbon.RibbonForm


   ''' <summary>
   ''' Lists tools whose NextInspect falls inside the chosen range, inclusive at both ends. Each
   ''' date is written with the invariant culture in month/day/year order inside # delimiters, so
   ''' the literal reads the same whatever the regional date setting.
   ''' </summary>
   Private Sub rbRptFutureInspections_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptFutureInspections.ItemClick
      Dim result As DialogResult
      Dim sSql, sTitle As String
      Dim d1, d2 As Date

      frmDateRange.ckUasAllDates.Visible = False  ' this will skip the all dates code in form.
      result = frmDateRange.ShowDialog
      ' The range is read only on OK; Cancel goes straight to Dispose and no report is built.
      If result = System.Windows.Forms.DialogResult.OK Then

         d1 = frmDateRange.dateStart.EditValue
         d2 = frmDateRange.dateEnd.EditValue
         sTitle = "All Tools Requiring Inspection" & vbNewLine
         sTitle = sTitle & FormatDateTime(d1, vbShortDate) & " - " & FormatDateTime(d2, vbShortDate)
         ' The end bound keeps its time part, so if dateEnd carries a midnight time, tools due
         ' later that same day fall outside the range.
         sSql = "SELECT * FROM Tools WHERE NextInspect >= #" & d1.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# AND NextInspect <= #" & d2.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
         sSql = sSql & "# ORDER BY NextInspect"

         RptInspectionList(sSql, sTitle)
      End If

      ' Disposing the default instance makes the next use of frmDateRange create a fresh form, so
      ' the hidden checkbox set above does not carry over.
      frmDateRange.Dispose()

   End Sub

   ''' <summary>
   ''' Both tool-list reports give RptToolList a complete SELECT plus a title; only the WHERE clause
   ''' differs.
   ''' </summary>
   Private Sub rbRptAllAvailable_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptAllAvailable.ItemClick
      Dim sSql, sTitle As String
      sSql = "SELECT * FROM Tools WHERE IsAvailable = True " & _
             "ORDER BY Description"
      sTitle = "All Available Tools"
      RptToolList(sSql, sTitle)
   End Sub

   Private Sub rbRptAllTools_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRptAllTools.ItemClick
      Dim sSql, sTitle As String
      sSql = "SELECT * FROM Tools " & _
             "ORDER BY Description"
      sTitle = "All Tools"
      RptToolList(sSql, sTitle)
   End Sub

   Private Sub rbPrintInspectLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintInspectLog.ItemClick
      Dim sSql, sTitle As String
      Dim drv As DataRowView

      ' Nothing prints while the inspection list is empty.
      If bsToolInspect.Count > 0 Then
         ' The title comes from the current tool row, while the query keys on ToolUid; both must
         ' point at the same tool for the log to match its heading.
         drv = bsTools.Current
         sSql = "SELECT * FROM ToolInspect " & _
                "WHERE ToolID = " & ToolUid.ToString & _
                " ORDER BY recDate"
         sTitle = drv("Description") + vbNewLine + "Inspection Log"
         RptInspections(sSql, sTitle)
      End If

   End Sub

   Private Sub rbPrintHistory_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintHistory.ItemClick
      Dim sSql, sTitle As String
      Dim drv As DataRowView

      ' Same pattern as the inspection log: nothing prints when the current tool has no checkout
      ' rows, and rows are ordered by DateIn.
      If bsCheckout.Count > 0 Then
         drv = bsTools.Current
         sSql = "SELECT * FROM Checkout " & _
                "WHERE ToolID = " & ToolUid.ToString & _
                " ORDER BY DateIn"
         sTitle = drv("Description") + vbNewLine + "Checkout Log"
         RptHistory(sSql, sTitle)
      End If

   End Sub

   ''' <summary>
   ''' Checking a tool out needs the edit right; ToolCheckout is reached only past this check.
   ''' </summary>
   Private Sub rbCheckOut_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbCheckOut.ItemClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      ToolCheckout()

   End Sub

   Private Sub rbFilterCheckedOut_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterCheckedOut.ItemClick
      ' Replaces any other filter, including a barcode search, so only checked-out tools remain.
      bsTools.Filter = "IsAvailable = False"
      bsTools.Sort = "Description"
   End Sub

   Private Sub rbFilterAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFilterAll.ItemClick
      DefaultFilter()
   End Sub

   ''' <summary>
   ''' Clearing Filter shows every tool, and the sort is set again so the list always returns to
   ''' Description order.
   ''' </summary>
   Public Sub DefaultFilter()
      bsTools.Filter = ""
      bsTools.Sort = "Description"
   End Sub

   Private Sub rvFilterPastDue_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rvFilterPastDue.ItemClick

      ' Past due means checked out with a DueDate earlier than the moment the button was clicked.
      ' Now is captured once, so the list does not grow as time passes until the filter is applied
      ' again.
      bsTools.Filter = "IsAvailable = False AND DueDate < #" & Now().ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
      bsTools.Sort = "Description"

   End Sub

   Private Sub rbAddNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbAddNew.ItemClick
      ' The action name is passed through as text to dataActions, which SaveChanges also calls
      ' with "EndEdit".
      dataActions("AddNew")
   End Sub

   Private Sub rbSaveChanges_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbSaveChanges.ItemClick
      SaveChanges()
   End Sub

   Private Sub nbCheckoutHistory_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbCheckoutHistory.LinkClicked
      tabControl.SelectedTabPage = tabHistory
   End Sub

   Private Sub nbToolInspection_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbToolInspection.LinkClicked
      If Not Rt_Inspect Then
         NotAllowed()
         Exit Sub
      End If

      tabControl.SelectedTabPage = tabInspections
   End Sub

   ''' <summary>
   ''' Checks Rt_Edit, then reuses the ribbon handler through PerformClick, which checks the same
   ''' right again.
   ''' </summary>
   Private Sub nbCheckInOut_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbCheckInOut.LinkClicked
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      rbCheckOut.PerformClick()
   End Sub

   Private Sub nbPrintPreview_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPrintPreview.LinkClicked
      PreviewTool()
   End Sub

   Private Sub nbDefaultFilter_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbDefaultFilter.LinkClicked
      DefaultFilter()
   End Sub

   ''' <summary>
   ''' Yes saves and then closes, No closes without saving, and Cancel leaves the form open. The
   ''' vbYes and vbNo constants have the same values as DialogResult.Yes and No, so the comparison
   ''' holds.
   ''' </summary>
   Private Sub rbExitModule_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbExitModule.ItemClick
      Dim i As Short

      i = MessageBox.Show("Do you want save any changes before exiting this module?", "Exit", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

      Me.Cursor = Cursors.WaitCursor

      If i = vbYes Then
         ' Saving goes through the ribbon button, so it takes the same path as a manual save. That
         ' includes the Rt_Edit check in SaveChanges, which skips the save without a message.
         rbSaveChanges.PerformClick()
         Me.Close()
      ElseIf i = vbNo Then
         Me.Close()
      End If

      Me.Cursor = Cursors.Default
   End Sub

   ''' <summary>
   ''' Toggles the find panel; the lookup tab is selected first so the panel opens on a visible
   ''' grid.
   ''' </summary>
   Private Sub rbFind_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbFind.ItemClick

      If GridView1.IsFindPanelVisible Then
         GridView1.HideFindPanel()
      Else
         tabControl.SelectedTabPage = tabLookup
         GridView1.ShowFindPanel()
      End If

   End Sub

   Private Sub ckFilterRow_CheckedChanged(sender As Object, e As EventArgs) Handles ckFilterRow.CheckedChanged
      GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
   End Sub

   Private Sub ckShowGrouping_CheckedChanged(sender As Object, e As EventArgs) Handles ckShowGrouping.CheckedChanged
      GridView1.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
   End Sub

   ''' <summary>
   ''' Uses the same module value, 6000, that NewSpecialFields passes when adding special fields.
   ''' </summary>
   Private Sub rbSpecialCurrent_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbSpecialCurrent.ItemClick
      Dim cDoc As New drabeRex.clsDocs
      cDoc.ShowSpecialList(MainConnect, CType(6000, drabeRex.clsDocs.mods))
      cDoc = Nothing
   End Sub

   Private Sub rbSpecialLists_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbSpecialLists.ItemClick
      ' Specials
      Dim drv As DataRowView
      Dim uid As Integer
      Dim cDoc As drabeRex.clsDocs

      ' make sure they are not viewing
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      ElseIf Not Rt_Setup Then
         NotAllowed()
         Exit Sub
      End If

      If bsSpecial.Count > 0 Then
         drv = bsSpecial.Current
         uid = drv("UniqueID")
         cDoc = New drabeRex.clsDocs
         ' A return of 1 is treated as a change, so the special rows are reloaded only in that
         ' case.
         If cDoc.SpecialFieldsCurrent(MainConnect, uid) = 1 Then
            RefreshSpecial()
         End If
         cDoc = Nothing
      End If
   End Sub

   ''' <summary>
   ''' Remove asks for confirmation and, on No, sets Handled to stop the navigator's own delete.
   ''' Append is always handled here, so new rows come from the dialog in NewSpecialFields instead
   ''' of a blank row. EndEdit runs SaveSpecials, which ends the edit itself before updating.
   ''' </summary>
   Private Sub dataSpecial_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
      ' Specials
      If bsTools.Count < 1 Then
         Exit Sub
      End If

      If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
         Dim i As Short = MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
         If i = vbNo Then
            e.Handled = True
         End If

      ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
         e.Handled = True
         NewSpecialFields(True)
      ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
         SaveSpecials()
      End If
   End Sub

   ''' <summary>
   ''' Called from SaveChanges as well. When Rt_Edit is present but Rt_Setup is not, a normal save
   ''' still stores checkouts and inspections and then shows the not-allowed message here.
   ''' </summary>
   Private Sub SaveSpecials()
      ' Specials
      ' make sure they are not viewing
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      ElseIf Not Rt_Setup Then
         NotAllowed()
         Exit Sub
      End If

      If bsSpecial.Count > 0 Then
         Try
            bsSpecial.EndEdit()
            ' Errors are shown and not rethrown, so SaveChanges carries on as if this step had
            ' finished.
            taSpecial.Update(MCMainDataSet.Special)
         Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Specials Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
         End Try

      End If

   End Sub

   ''' <summary>
   ''' Reloads the whole Special table, then narrows the binding source to the current tool's rows.
   ''' For a tool whose ToolID is 42, the filter becomes "ParentID = 42".
   ''' </summary>
   Private Sub RefreshSpecial()
      Dim tid As Integer
      Dim drv As DataRowView

      If bsTools.Count > 0 Then
         drv = bsTools.Current
         tid = drv("ToolID")
         taSpecial.Fill(Me.MCMainDataSet.Special)
         bsSpecial.Filter = "ParentID = " & drv("ToolID").ToString
      End If

   End Sub

   ''' <summary>
   ''' Callers must make sure a tool is current, because bsTools.Current is read without a count
   ''' check.
   ''' </summary>
   Private Sub NewSpecialFields(Optional AddRec As Boolean = True)
      Dim tid As Integer
      Dim drv As DataRowView

      drv = bsTools.Current
      tid = drv("ToolID")

      Dim cDoc As New drabeRex.clsDocs
      If cDoc.ShowAddSpecial(MainConnect, CType(6000, drabeRex.clsDocs.mods), tid) = 1 Then
         RefreshSpecial()
      End If

   End Sub

   ''' <summary>
   ''' Renames a layout label from an input box and keeps only the first 25 characters; a
   ''' 30-character entry is cut to its characters 1 to 25. A blank or cancelled input leaves the
   ''' label unchanged, and the new text is only set on the label, not stored anywhere here.
   ''' </summary>
   Private Sub ReassignUserField(lbl As DevExpress.XtraLayout.LayoutControlItem)
      Dim sName, sHold As String

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      ElseIf Not Rt_Setup Then
         NotAllowed()
         Exit Sub
      End If

      If bsSpecial.Count < 1 Then Return

      sHold = lbl.Text
      sName = InputBox("Edit the user field and then click OK.", "Edit Field", sHold)

      If Trim(sName) <> "" Then
         lbl.Text = Mid(sName, 1, 25)
      End If

   End Sub

   ''' <summary>
   ''' Opens a quick-pick list titled with the field's label, and replaces the box text only when
   ''' ShowQuick returns 1. All eight user fields repeat this pattern with their own numeric code
   ''' and label.
   ''' </summary>
   Private Sub txtUser1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9014, lblUser1.Text, True, False) = 1 Then
         txtUser1.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   ''' <summary>
   ''' Same as the first user field, with the second field's code and label.
   ''' </summary>
   Private Sub txtUser2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9016, lblUser2.Text, True, False) = 1 Then
         txtUser2.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   Private Sub txtUser3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9018, lblUser3.Text, True, False) = 1 Then
         txtUser3.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   Private Sub txtUser4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser4.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9020, lblUser4.Text, True, False) = 1 Then
         txtUser4.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   ''' <summary>
   ''' Same quick-pick pattern for the fifth field; the edit right is checked before the lookup
   ''' opens.
   ''' </summary>
   Private Sub txtUser5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser5.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9022, lblUser5.Text, True, False) = 1 Then
         txtUser5.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   Private Sub txtUser6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser6.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9024, lblUser6.Text, True, False) = 1 Then
         txtUser6.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   Private Sub txtUser7_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser7.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9026, lblUser7.Text, True, False) = 1 Then
         txtUser7.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

   ''' <summary>
   ''' The last of the eight user fields, following the same pattern with its own code and label.
   ''' </summary>
   Private Sub txtUser8_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser8.ButtonClick

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      Dim lku As New clsLookups
      If lku.ShowQuick(MainConnect, 9028, lblUser8.Text, True, False) = 1 Then
         txtUser8.Text = lku.qwkText
      End If
      lku = Nothing

   End Sub

#Region "Barcodes"

   ''' <summary>
   ''' Needs a current tool and non-blank barcode text. The designer receives that text and the
   ''' tool's Description, and on a return of 1 its image replaces the picture.
   ''' </summary>
   Private Sub btnBarcodeDesigner_Click(sender As Object, e As EventArgs) Handles btnBarcodeDesigner.Click
      ' Barcode
      Dim drv As DataRowView
      Dim bc As clsBarcodes
      Dim template As String

      ' quit if not allowed
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      template = AppPath() & "\Default.jpg"

      If bsTools.Count > 0 Then
         If Not Trim(txtBarcodeText.Text) = "" Then
            bc = New smcBarcodes.clsBarcodes
            drv = bsTools.Current
            If bc.ShowDesigner(txtBarcodeText.Text, drv("Description")) = 1 Then
               picBarCode.Image = bc.BarImage
               ' Written to the row now: Mono's EndEdit does not read bound controls back on save.
               picBarCode.DataBindings("Image").WriteValue()
            End If
            bc = Nothing
         Else
            MessageBox.Show("The barcode text cannot be blank.", "Barcode", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
         End If

      End If

   End Sub

   ''' <summary>
   ''' Copies the tool's Reference, trimmed, into the barcode text; a null Reference leaves the
   ''' existing text untouched.
   ''' </summary>
   Private Sub btnInsertReference_Click(sender As Object, e As EventArgs) Handles btnInsertReference.Click
      Dim drv As DataRowView

      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      If bsTools.Count > 0 Then
         drv = bsTools.Current
         If Not IsDBNull(drv("Reference")) Then
            txtBarcodeText.Text = Trim(drv("Reference"))
         End If

      End If

   End Sub

   ''' <summary>
   ''' Writes the current picture to the file the user picks, then opens that file with LaunchApp.
   ''' Image.Save with only a path chooses the format from the image itself, not from the extension
   ''' typed.
   ''' </summary>
   Private Sub btnSaveBarcode_Click(sender As Object, e As EventArgs) Handles btnSaveBarcode.Click
      Dim template As String
      Dim SaveType As String

      If bsTools.Count > 0 Then
         template = AppPath() & "\Default.jpg"
         SaveType = "Image Files (*)|*.bmp;*.gif;*.jpg*;*.png|Bitmap Image|*.bmp)|Jpeg image|*.jpg|Gif image|*.gif|Png image|*.png"
         With SaveDialog1
            .Filter = SaveType
            .FileName = "Barcode"
         End With

         If SaveDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            template = SaveDialog1.FileName
            picBarCode.Image.Save(template)
            LaunchApp(template)
         End If

      End If

   End Sub

   ''' <summary>
   ''' The null check reads the stored Barcode column, but the label is printed from picBarCode. The
   ''' two stay matched only through the picture's data binding to the current row.
   ''' </summary>
   Private Sub rbPrintBarcode_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbPrintBarcode.ItemClick
      Dim drv As DataRowView

      If Not Rt_Print Then
         NotAllowed()
         Exit Sub
      End If

      If bsTools.Count < 1 Then Return

      drv = bsTools.Current
      If IsDBNull(drv("Barcode")) Then
         MessageBox.Show("Bar Code has not been created for this item. Action aborted.", "Print Label", MessageBoxButtons.OK, MessageBoxIcon.Error)
         Exit Sub
      End If

      PrintLabels(picBarCode.Image)

   End Sub

   ''' <summary>
   ''' Clearing the text fires TextChanged, which removes the Reference filter. Focus then moves to
   ''' the box so the next scan or typed text starts a new search.
   ''' </summary>
   Private Sub btnBarCode_Click(sender As Object, e As EventArgs) Handles btnBarCode.Click
      txtBarcodeFind.Text = ""
      txtBarcodeFind.Select()
   End Sub

   ''' <summary>
   ''' Non-blank text keeps tools whose Reference contains it anywhere, replacing any other filter.
   ''' Single quotes are doubled, so the text 12'A becomes '%12''A%'. Blank text removes the filter
   ''' entirely while the Description sort stays in place.
   ''' </summary>
   Private Sub txtBarcodeFind_TextChanged1(sender As Object, e As EventArgs) Handles txtBarcodeFind.TextChanged
      Dim s As String = txtBarcodeFind.Text
      If Not Trim(s) = "" Then
         bsTools.Filter = "[Reference] Like '%" & s.Replace("'", "''") & "%'"
      Else
         bsTools.RemoveFilter()
      End If
   End Sub

#End Region

   ''' <summary>
   ''' Does nothing, with no message, when the edit right is missing. Steps run in order: the main
   ''' record through dataActions, then checkouts, inspections and specials. A failure in one table
   ''' is reported on its own and does not stop the tables after it.
   ''' </summary>
   Private Sub SaveChanges()

      If Not Rt_Edit Then
         Exit Sub
      End If

      Me.Cursor = Cursors.WaitCursor
      dataActions("EndEdit")

      Try
         bsCheckout.EndEdit()
         taCheckout.Update(Me.MCMainDataSet.Checkout)
      Catch ex As Exception
         MessageBox.Show(ex.Message, "Update Checkouts Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
         Me.Cursor = Cursors.Default
      End Try

      Try
         bsToolInspect.EndEdit()
         taToolInspect.Update(Me.MCMainDataSet.ToolInspect)
      Catch ex As Exception
         MessageBox.Show(ex.Message, "Update Inspections Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
         Me.Cursor = Cursors.Default
      End Try

      SaveSpecials()

      Me.Cursor = Cursors.Default

   End Sub


#Region "lbPrint Options"

   ''' <summary>
   ''' Needs the print right and the DevExpress printing library; the preview shows the grid as
   ''' currently customised.
   ''' </summary>
   Private Sub rbGridPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridPrint.ItemClick

      If Not Rt_Print Then
         NotAllowed()
         Exit Sub
      End If

      If gridLookup.IsPrintingAvailable = False Then
         MessageBox.Show("The 'Printing Library is not found'.", "Error")
         Exit Sub
      End If

      gridLookup.ShowPrintPreview()

   End Sub

   ''' <summary>
   ''' Only stores RESET under the Tools MainGrid setting; the grid itself does not change now. No
   ''' and Cancel both leave everything as it is.
   ''' </summary>
   Private Sub rbGridReset_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridReset.ItemClick
      Dim sMsg As String

      sMsg = "Do you want to reset the Lookup grid to default settings?" & vbNewLine & vbNewLine & _
          "WARNING: Any customization will be lost."
      Dim reply = MessageBox.Show(sMsg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)

      If reply = DialogResult.Yes Then
         SaveSetting("Maintenance Coordinator", "Tools", "MainGrid", "RESET")
         MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", _
                         "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If

   End Sub

   ''' <summary>
   ''' There is no rights check here; ApplyUserRights disables this button for non-admins without
   ''' Rt_Grid.
   ''' </summary>
   Private Sub rbGridSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridSave.ItemClick

      ' Save the layout to the registry.
      gridLookup.MainView.SaveLayoutToRegistry(regKey)
      MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.",
                      "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
   End Sub

   ''' <summary>
   ''' Opens the module's PDF from the HelpFiles folder under AppPath.
   ''' </summary>
   Private Sub rbModuleHelp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbModuleHelp.ItemClick
      LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Tools Database.pdf"))
   End Sub

   ''' <summary>
   ''' FilterIndex counts from 1, so index 2 preselects the PDF filter in the dialog.
   ''' </summary>
   Private Sub rbBrowseHelp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbBrowseHelp.ItemClick

      With OpenFileDialog1
         .CheckPathExists = True
         .InitialDirectory = AppPath() + "\HelpFiles\"
         .FileName = "*.pdf"
         .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
         .FilterIndex = 2

      End With

      If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
         LaunchApp(OpenFileDialog1.FileName)
      End If

   End Sub

#End Region

   ''' <summary>
   ''' Admins skip the whole block, so their controls keep their designer settings. For everyone
   ''' else, each control follows one rights flag. rbGridPrint is enabled from Rt_Reports while its
   ''' handler also requires Rt_Print, so a user needs both rights to print the grid.
   ''' </summary>
   Private Sub ApplyUserRights()

      If Not Rt_Admin Then
         ' AllowUpdate mirrors Rt_Edit and decides whether the post-changes button is enabled.
         AllowUpdate = Rt_Edit            ' allows edit rights

         rbDBDelete.Enabled = Rt_Delete
         rbDBAddNew.Enabled = Rt_New
         rbAddNew.Enabled = Rt_New
         rbDBPostChanges.Enabled = AllowUpdate
         rgPrintOptions.Enabled = Rt_Print
         rmPrintOptions.Enabled = Rt_Print

         ' main tab pages
         pageReports.Visible = Rt_Reports
         tabHistory.PageVisible = Rt_History
         tabInspections.PageVisible = Rt_Inspect

         ' print options top right
         rbGridReset.Enabled = Rt_Grid
         rbGridSave.Enabled = Rt_Grid
         rbGridPrint.Enabled = Rt_Reports

         ' hide records navigator
         rgRecords.Visible = Rt_Edit

         nbPrintPreview.Enabled = Rt_Print
         nbCheckInOut.Enabled = Rt_Edit
         nbToolInspection.Enabled = Rt_Inspect
         nbCheckoutHistory.Enabled = Rt_History

         SetDataNavigator(dataSpecial, False)

      End If

   End Sub

   ''' <summary>
   ''' Disposing after the modal dialog closes means the next click opens a fresh default instance
   ''' of the form.
   ''' </summary>
   Private Sub rbMassInspect_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbMassInspect.ItemClick
      frmMassInspections.ShowDialog()
      frmMassInspections.Dispose()
   End Sub

   Private Sub rbRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbRefresh.ItemClick
      RefreshData()
   End Sub

   Private Sub gridLookup_Click(sender As Object, e As EventArgs) Handles gridLookup.Click

   End Sub

   ''' <summary>
   ''' Double-clicking a lookup row opens the details tab for the tool selected in the grid.
   ''' </summary>
   Private Sub gridLookup_DoubleClick1(sender As Object, e As EventArgs) Handles gridLookup.DoubleClick
      tabControl.SelectedTabPage = tabDetails
   End Sub

End Class
