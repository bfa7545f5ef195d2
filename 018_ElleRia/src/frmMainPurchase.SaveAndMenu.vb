' Implements the purchase module's save path, its ribbon menu commands, the helper buttons on the
' form and the per-user control rights, all as part of the form class. SaveChanges pushes pending
' edits to the database in a fixed order: purchase headers, then items, then attachments, then
' special fields. It does nothing unless the user has the edit right (Rt_Edit), so the exit prompt
' and btnSaveItems go through the same guard. Most menu handlers share one pattern: prepare a
' dialog form, show it modally, act only on OK, then dispose it. Other handlers act on the current
' row of bsPurchase, so they exit or warn when that binding source is empty.
Imports ElleRia.modGeneralFunctions
Imports ElleRia.modPurchasing
Imports ElleRia.CurrencyTextbox
Imports DevExpress.XtraEditors

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid

Imports System.IO
Imports drabeRex.modDocsTables


Partial Public Class frmMainPurchase
   Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Menu"
   ''' <summary>
   ''' Commits the purchase header rows. Pending grid edits are closed with EndEdit before Update
   ''' runs, so they reach the database in the same call. If the error text contains "currency", the
   ''' save is retried once. A failure whose message contains "DeleteCommand" is never shown to the
   ''' user.
   ''' </summary>
   Private Sub SaveChangesPO()
      Try
         ' With ContinueUpdateOnError set, the adapter records a failing row's error on that row
         ' and goes on with the remaining rows, instead of stopping at the first failure.
         taPurchase.Adapter.ContinueUpdateOnError = True
         bsPurchase.EndEdit()
         taPurchase.Update(ZalroZaDataSet.Purchase)
      Catch Ex As Exception
         Dim ErrEx As String = Ex.Message
         ' InStr is 1-based and returns 0 when the text is absent, so "> 0" means the message
         ' mentions "currency" anywhere, in any position.
         If InStr(ErrEx, "currency") > 0 Then
            Try
               Me.ZalroZaDataSet.Purchase.Merge(Me.ZalroZaDataSet.Purchase)
               bsPurchase.EndEdit()
               taPurchase.Update(ZalroZaDataSet.Purchase)
            Catch Exi As Exception
               ' InStr returning 0 (below 1) means "DeleteCommand" is not in the message, so only
               ' errors other than a missing delete command reach the message box.
               If InStr(Exi.Message, "DeleteCommand") < 1 Then MessageBox.Show(Err.Description, "Save Changes (PO)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
         Else
            If InStr(Ex.Message, "DeleteCommand") < 1 Then MessageBox.Show(Err.Description, "Save Changes (PO)", MessageBoxButtons.OK, MessageBoxIcon.Error)
         End If
      End Try
   End Sub
   ''' <summary>
   ''' Same sequence as SaveChangesPO, applied to the item rows behind bsPOItems: EndEdit, Update,
   ''' one retry on a "currency" error, and no message for "DeleteCommand" errors.
   ''' </summary>
   Private Sub SaveChangesItems()
      Try
         bsPOItems.EndEdit()
         taPOItems.Update(ZalroZaDataSet.POItems)
      Catch Ex As Exception
         Dim ErrEx As String = Ex.Message
         If InStr(ErrEx, "currency") > 0 Then
            Try
               ZalroZaDataSet.POItems.Merge(ZalroZaDataSet.POItems)
               bsPOItems.EndEdit()
               taPOItems.Update(ZalroZaDataSet.POItems)
            Catch EXI As Exception
               If InStr(EXI.Message, "DeleteCommand") < 1 Then MessageBox.Show(Err.Description, "Save Changes (ITEMS)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
         Else
            If InStr(Ex.Message, "DeleteCommand") < 1 Then MessageBox.Show(Err.Description, "Save Changes (ITEMS)", MessageBoxButtons.OK, MessageBoxIcon.Error)
         End If
      End Try
   End Sub
   ''' <summary>
   ''' Headers are saved before items, attachments and special fields. Each stage catches its own
   ''' exceptions, so a failure in one stage does not stop the later stages from running.
   ''' </summary>
   Private Sub SaveChanges()
      ' Users without edit rights skip the save completely, including the wait cursor.
      If Rt_Edit = False Then Exit Sub

      Cursor = Cursors.WaitCursor
      '----- POs
      SaveChangesPO()

      '----- ITEMS
      SaveChangesItems()

      '----- Attachments
      Try
         ' Attachments and special fields get a single attempt with row errors collected, and no
         ' retry branch.
         taAttachments.Adapter.ContinueUpdateOnError = True
         bsAttachments.EndEdit()
         taAttachments.Update(ZalroZaDataSet.Attachments)
      Catch ex As Exception
         If InStr(ex.Message, "DeleteCommand") < 1 Then MessageBox.Show(Err.Description, "Save Changes (ATTACH)", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

      Try
         taSpecial.Adapter.ContinueUpdateOnError = True
         bsSpecial.EndEdit()
         taSpecial.Update(ZalroZaDataSet.Special)
      Catch ex As Exception
         If InStr(ex.Message, "DeleteCommand") < 1 Then MessageBox.Show(Err.Description, "Save Changes (SPECIAL)", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

      ' Restored only here at the end, after every stage has run, because each stage handles its
      ' own errors.
      Cursor = Cursors.Default
   End Sub

   ''' <summary>
   ''' Exit command. Yes saves before closing, No closes without saving, Cancel keeps the module
   ''' open.
   ''' </summary>
   Private Sub rbExit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
      ' With On Error Resume Next, an error during the save or close does not stop the remaining
      ' steps from running.
      On Error Resume Next

      Dim Msg As String = "Do you want to save any possible changes before closing the module?"
      Dim RES As Short

      RES = MessageBox.Show(Msg, "Exit Module", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
      ' The result is held as a number. DialogResult.Cancel is 2 and DialogResult.Yes is 6, so 2
      ' leaves the form open and 6 saves first.
      If RES = 2 Then Exit Sub
      If RES = 6 Then SaveChanges()

      ' Dispose follows Close so the form's resources are released even when the form is not
      ' disposed by closing.
      Me.Close()
      Dispose()
   End Sub

   ''' <summary>
   ''' Fills the accounts combo used in the grid editor from the QuickAssign rows whose ItemType
   ''' matches a fixed code, sorted by QItem.
   ''' </summary>
   Private Sub FillAccounts()
      Dim Con As OleDb.OleDbConnection
      Dim Cmd As OleDb.OleDbCommand
      Dim rsMain As OleDb.OleDbDataReader
      Dim SQLTEXT As String = "SELECT * FROM QuickAssign WHERE ItemType = "
      Dim Constring As String
      Dim Ex As Exception
      Dim iCode As Short

      iCode = 3030
      ' For code 3030 this gives "SELECT * FROM QuickAssign WHERE ItemType = 3030 ORDER BY QItem".
      SQLTEXT = SQLTEXT & iCode.ToString & " ORDER BY QItem"

      Constring = POData.MainConnect()
      Con = New OleDb.OleDbConnection(Constring)
      Try
         ' An error while opening the connection is thrown on to the caller, so the combo is left
         ' untouched when the database cannot be reached.
         Con.Open()
      Catch Ex
         Throw Ex
      End Try

      Cmd = New OleDb.OleDbCommand(SQLTEXT, Con)
      rsMain = Cmd.ExecuteReader()

      RepositorycomboBoxAccounts.Items.Clear()
      ' A blank first entry lets the user choose no account at all.
      RepositorycomboBoxAccounts.Items.Add("")
      If rsMain.HasRows Then
         Do While rsMain.Read()
            ' Rows with a null QItem are skipped, so the list holds only real values.
            If Not IsDBNull(rsMain("QItem")) Then
               RepositorycomboBoxAccounts.Items.Add(rsMain("QItem"))
            End If
         Loop
      End If

      rsMain.Close()
      Con.Close()
   End Sub
#End Region

   ''' <summary>
   ''' Saves only the item rows, with the same edit-right guard that SaveChanges uses.
   ''' </summary>
   Private Sub btnSaveItems_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveItems.Click
      If Not Rt_Edit Then Exit Sub
      SaveChangesItems()

      Me.Cursor = Cursors.Default
   End Sub

   Private Sub btnBarcode_Click(sender As System.Object, e As System.EventArgs) Handles btnBarcode.Click
      txtBarcodeFind.Text = ""
      txtBarcodeFind.Select()
   End Sub

   ''' <summary>
   ''' Typing in the barcode box filters the purchase list live, matching PO numbers that contain
   ''' the typed text anywhere.
   ''' </summary>
   Private Sub txtBarcodeFind_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBarcodeFind.TextChanged
      Dim TXT As String = txtBarcodeFind.Text

      If Trim(TXT) <> "" Then
         ' Each single quote is doubled so it stays inside the filter's string literal. For
         ' example, O'B becomes "[PONum] Like '%O''B%'".
         bsPurchase.Filter = "[PONum] Like '%" & Replace(TXT, "'", "''") & "%'"
      Else
         ' Empty or whitespace-only text restores the default filter by clicking that ribbon
         ' button in code.
         rbFilterDefault.PerformClick()
      End If
   End Sub

   ''' <summary>
   ''' Sets up the shared wizard form for the purchase-receive report before showing it. The sort
   ''' index picked in the wizard is passed on to BuyReceivedReport as the grouping.
   ''' </summary>
   Private Sub rbRptBuyReceive_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptBuyReceive.ItemClick
      Dim RptTitle As String

      '----- first setup the wizard form
      With frmPOWizard.cboSortBy.Properties.Items
         .Clear()
         .Add("Date Ordered")
         .Add("Date Received")
         .Add("Classification")
      End With
      With frmPOWizard
         .Text = "Purchase-Receive Wizard"
         .groupSort.Text = "Group By"
         .cboSortBy.SelectedIndex = 0
         ' Date type is fixed for this report, so its selector is disabled.
         .cboDateType.Enabled = False
         .cboPOTypes.SelectedIndex = 2
         .lblReportName.Text = "     Purchasing-Receiving"
      End With

      If frmPOWizard.ShowDialog = Windows.Forms.DialogResult.OK Then
         RptTitle = InputBox("Enter a title for your report and click OK.", "Purchasing-Receiving Report", "Purchasing-Receiving Report")
         ' Cancelling the title box returns an empty string, so no report is produced.
         If Trim(RptTitle) <> "" Then
            Me.Cursor = Cursors.WaitCursor
            '----- send report
            BuyReceivedReport(frmPOWizard.RRepSql, frmPOWizard.cboSortBy.SelectedIndex, RptTitle)
         End If
      End If

      Me.Cursor = Cursors.Default
      ' The wizard is disposed on every path, including cancel, so the next report command
      ' configures a fresh instance.
      frmPOWizard.Dispose()
   End Sub

   ''' <summary>
   ''' Builds a default title from the chosen vendor and passes the dialog's Tag, along with the
   ''' title, to RptVendors.
   ''' </summary>
   Private Sub rbVendorRpt_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbVendorRpt.ItemClick
      Dim Msg As String
      Dim Report As String

      If frmVendorsRpt.ShowDialog = Windows.Forms.DialogResult.OK Then
         Msg = "Vendor Report: " & frmVendorsRpt.txtVendor.Text
         Report = InputBox("Enter a title for your report and click OK.", "Purchasing-Receiving Report", Msg)
         If Trim(Report) = "" Then Exit Sub

         Me.Cursor = Cursors.WaitCursor
         '----- send report
         RptVendors(frmVendorsRpt.Tag, Report)
      End If

      frmVendorsRpt.Dispose()
      Me.Cursor = Cursors.Default
   End Sub

   Private Sub rbAddresses_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddresses.ItemClick
      ' Hides the accept button because the address list is opened here only for viewing and
      ' editing, not for choosing an address.
      frmShipTo.btnAccept.Visible = False
      frmShipTo.ShowDialog()
      frmShipTo.Dispose()
   End Sub

   ''' <summary>
   ''' Opens the asset lookup against the main connection. A return value of 1 means an asset was
   ''' picked: its description is shown in the box and its ID is stored in Tag.
   ''' </summary>
   Private Sub txtAsset_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAsset.ButtonClick
      Dim lookups As New zalsaRex.clsLookups
      Dim ret As Short
      Dim parCode As String = POData.MainConnect

      ret = lookups.ShowAssets(parCode, True, True, "")
      If ret = 1 Then
         txtAsset.Text = lookups.recDescription
         txtAsset.Tag = lookups.recUID
      End If

      lookups = Nothing
   End Sub

   ''' <summary>
   ''' Writes a history summary for the asset linked to the current PO, via SaveAssetHistory, using
   ''' the row's UniqueID and AssetID.
   ''' </summary>
   Private Sub rbAssetHistory_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAssetHistory.ItemClick
      If bsPurchase.Count <= 0 Then Exit Sub
      Dim row As DataRowView
      Dim description As String

      row = CType(bsPurchase.Current, DataRowView)
      description = "Purchase History"
      ' Falls back to the plain "Purchase History" text when the PO has no number.
      If Not IsDBNull(row("PONum")) Then description = "Purchase History for PO No." + row("PONum")

      If Not IsDBNull(row("AssetID")) Then
         If SaveAssetHistory(row("UniqueID"), row("AssetID"), description) Then
            MessageBox.Show("Summary saved to history.", "Save History", MessageBoxButtons.OK, MessageBoxIcon.Information)
         End If
      Else
         MessageBox.Show("There is no asset assigned to this document. Action Aborted!", "Save History", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      End If
   End Sub

   Private Sub rbGridPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
      ' Print preview relies on the grid's printing support, which is checked first so the preview
      ' call is not made when it is absent.
      If Not gridLookup.IsPrintingAvailable Then
         MessageBox.Show("The 'Printing Library is not found'.", "Error")
         Return
      End If
      gridLookup.ShowPrintPreview()
   End Sub
   Private Sub rbGridReset_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
      Dim Title As String = "Reset Grid"
      Dim Msg As String = "Do you want to reset the Lookup grid to default settings?" & vbNewLine & vbNewLine & "WARNING: Any customization will be lost."
      Dim RES As DialogResult

      RES = MessageBox.Show(Msg, Title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
      ' The layout itself is not changed here. The "RESET" marker stored through SaveSetting tells
      ' the next module start to use the default layout.
      If RES = Windows.Forms.DialogResult.Yes Then
         '---- remove registry values
         SaveSetting("Maintenance Coordinator", "Purchase", "MainGrid", "RESET")

         Msg = "The default layout will be restored the next time the module is started. Be sure to save it after it loads."
         MessageBox.Show(Msg, "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
   End Sub
   Private Sub rbGridSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
      ' Stores the current view layout under regKey, which is where the layout is read from at the
      ' next start.
      gridLookup.MainView.SaveLayoutToRegistry(regKey)

      Dim Title As String = "Save Layout"
      Dim msg As String = "The Lookup Grid was saved and will be reapplied on next startup."
      MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
   End Sub

   Private Sub rbHelp_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
      LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Purchasing and Receiving.pdf"))
   End Sub

   Private Sub rbBrowseHelp_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
      ' Opens a file picker in the HelpFiles folder under the application path and launches the
      ' chosen file.
      With OpenFileDialog
         .CheckPathExists = True
         .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
         .FileName = "*.pdf"
         .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
         ' FilterIndex is 1-based, so 2 selects the PDF filter.
         .FilterIndex = 2
      End With
      If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
         LaunchApp(OpenFileDialog.FileName)
      End If
   End Sub

   ''' <summary>
   ''' Matches each control's Enabled or Visible state to the current user's rights. Admins return
   ''' at once, so their controls keep their designer defaults.
   ''' </summary>
   Private Sub ApplyUserRights()
      If Rt_Admin Then Exit Sub

      '----- user rights
      '----- admin can do anything in the program

      '----- if user lacks edit then dissallow
      AllowUpdate = Rt_Edit

      ' AllowUpdate follows Rt_Edit, so the post-changes button is enabled only for users who can
      ' edit.
      rbDBDelete.Enabled = Rt_Delete
      rbDBAddNew.Enabled = Rt_New
      rbAddNew.Enabled = Rt_New
      rbDBPostChanges.Enabled = AllowUpdate

      rmPrintDocuments.Enabled = Rt_Print
      rmPrintCurrent.Enabled = Rt_Print

      pageMail.Visible = Rt_Mail
      rpageGo.Visible = Rt_Edit
      pageReports.Visible = Rt_Reports
      nbPreviewCurrent.Enabled = Rt_Print
      nbPreviewRFQ.Visible = Rt_Print

      nbReceiveAll.Visible = Rt_Receive
      tabStatus.PageVisible = Rt_Status

      grpApproval.Enabled = Rt_Approve

      rbPurchasingSetup.Enabled = Rt_Setup

      rnManageSpecialFields.Enabled = Rt_User

      rbBudgets.Enabled = Rt_Budget

      rbReceiveAllItems.Enabled = Rt_Receive
      rbReceiveSelected.Enabled = Rt_Receive

      rmComments.Enabled = Rt_Edit

      rbGridSave.Enabled = Rt_Grid
      rbGridReset.Enabled = Rt_Grid

      rgRecords.Visible = Rt_Edit

      rbUnderStock.Enabled = Rt_Admin
      rbBlanketPOs.Enabled = Rt_Admin

      btnAddPart.Enabled = Rt_Edit
      btnAddNonStock.Enabled = Rt_Edit
      btnCalculateTotal.Enabled = Rt_Edit
      btnEditLink.Enabled = Rt_Edit
      btnRemovePart.Enabled = Rt_Edit
      btnSaveItems.Enabled = Rt_Edit

      rbDocNotes.Enabled = Rt_Edit

      ' The attachments navigator is configured with False for every user who is not an admin.
      SetDataNavigator(dataAttachments, False)
   End Sub

   ''' <summary>
   ''' Lets an editor pick a payment method from the quick-assign list for code 5020. The value
   ''' chosen comes back through the dialog's Tag.
   ''' </summary>
   Private Sub txtPaymentMethod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPaymentMethod.ButtonClick
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      frmPOQuick.LoadandConnect(5020, False)
      If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
         txtPaymentMethod.Text = frmPOQuick.Tag
      End If
      frmPOQuick.Dispose()
   End Sub

   Private Sub txtPaymentMethod_EditValueChanged(sender As Object, e As EventArgs) Handles txtPaymentMethod.EditValueChanged

   End Sub

   Private Sub rbBtachReceive_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBtachReceive.ItemClick
      ' Runs only when there is a current PO that has at least one item.
      If bsPurchase.Count > 0 And Not bsPOItems.Count <= 0 Then
         Dim row As DataRowView

         row = CType(bsPurchase.Current, DataRowView)
         ' The batch receive form is given the PO's UniqueID as text, together with its PO number.
         frmBatchReceive.LoadandConnect(row("UniqueID").ToString, row("PONum"))
         frmBatchReceive.ShowDialog()

         '---- dispose of form
         frmBatchReceive.Dispose()
      Else
         MessageBox.Show("The current document does not include any items being purchased.", "Batch Receive", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
   End Sub

   Private Sub bsPurchase_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPurchase.PositionChanged
   End Sub

   Private Sub gridLookup_Click(sender As Object, e As EventArgs) Handles gridLookup.Click
   End Sub

   Private Sub gridLookup_DoubleClick(sender As Object, e As EventArgs) Handles gridLookup.DoubleClick
      ' Double-clicking the lookup grid opens the details tab for the selected row.
      TabControl.SelectedTabPage = tabDetails
   End Sub

   ''' <summary>
   ''' Copies the selected purchase document with POCopy and shows the number of the new document.
   ''' </summary>
   Private Sub rbDuplicatePO_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDuplicatePO.ItemClick
      If bsPurchase.Count <= 0 Then Exit Sub
      Dim row As DataRowView
      Dim Msg, SQLTEXT, NewNumber As String

      row = CType(bsPurchase.Current, DataRowView)

      '---- confirm
      Msg = "This option will duplicate and create a new purchase document based on the currently selected document."
      Msg = Msg & vbNewLine & vbNewLine & "Do you want to continue?"
      If MessageBox.Show(Msg, "Create Duplicate", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
      ' The copy's source is selected by UniqueID, so exactly the current row is duplicated.
      SQLTEXT = "SELECT * FROM Purchase WHERE UniqueID = " & row("UniqueID").ToString

      ' The same purchase connection is passed as both source and destination, so the copy is made
      ' in the same database.
      NewNumber = POCopy(connBuy, connBuy, SQLTEXT, False)

      RefreshData()
      Msg = "The following new purchase document was created: " & NewNumber
      MessageBox.Show(Msg, "Duplicate", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

      RefreshData()
      ' After the refresh the new document is found by PO number and made current.
      bsPurchase.Position = bsPurchase.Find("PONum", NewNumber)
   End Sub

   Private Sub rbRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRefresh.ItemClick
      '---- just refresh the data
      RefreshData()
   End Sub

   ''' <summary>
   ''' After a new "used on" value is chosen, the combo is refilled from code 5024, so that the list
   ''' reflects the quick-assign table.
   ''' </summary>
   Private Sub SbtnUsedOn_Click(sender As Object, e As System.EventArgs) Handles SbtnUsedOn.Click
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      frmPOQuick.LoadandConnect(5024, False)
      If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
         cboUsedOn.Text = frmPOQuick.Tag
         FillPOQuick(cboUsedOn, 5024, True)
      End If
      frmPOQuick.Dispose()
   End Sub

   Private Sub btnDepartment_Click(sender As Object, e As System.EventArgs) Handles btnDepartment.Click
      If Not Rt_Edit Then
         NotAllowed()
         Exit Sub
      End If

      ' A wait cursor covers the dialog's load, and DefaultCursor is restored afterwards.
      Cursor = Cursors.WaitCursor

      frmPOQuick.LoadandConnect(5022, False)
      If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
         cboDepartment.Text = frmPOQuick.Tag
         FillPOQuick(cboDepartment, 5022, True)
      End If

      Cursor = DefaultCursor
      frmPOQuick.Dispose()
   End Sub

   Private Sub bsPOItems_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPOItems.CurrentChanged
   End Sub

   Private Sub bsPOItems_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsPOItems.PositionChanged
      ' Every move to another item row recalculates the totals with False.
      CalculateTotal(False)
   End Sub

   '----- ABOUT
   Private Sub ShowAbout()
      Dim Msg As String, Title As String
      Dim LastModified As DateTime
      Dim AppPth As String = IO.Path.Combine(modGeneralFunctions.AppPath, "ElleRia.exe")

      Title = "Purchasing and Receiving"
      ' The "Last Build" shown to the user is the executable file's last write time.
      LastModified = IO.File.GetLastWriteTime(AppPth)

      Msg = "About Maintenance Coordinator ACC" & vbNewLine & vbNewLine & "Current Module: " & Title & vbNewLine & vbNewLine
      Msg = Msg & "Executable path: " & AppPth & vbNewLine & vbNewLine
      Msg = Msg & "Last Build: " & FormatDateTime(LastModified, DateFormat.GeneralDate)
      ' Both connection strings are shown, so the user can see which main and purchase databases
      ' the module is using.
      Msg = Msg & vbNewLine & vbNewLine & vbNewLine & "Main Database:" & vbNewLine & connMain & vbNewLine & vbNewLine & "Purchase Database:" & vbNewLine & connBuy

      MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
   End Sub
   Private Sub rbAbout_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAbout.ItemClick
      ShowAbout()
   End Sub

   Private Sub TabControl_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl.SelectedPageChanged
      ' Repaints the page that has just been selected.
      e.Page.Refresh()
   End Sub

   Private Sub rbAddItem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddItem.ItemClick
      ' Delegates to the add-part button, so the ribbon command and the button behave the same
      ' way.
      btnAddPart.PerformClick()
   End Sub

 End Class
