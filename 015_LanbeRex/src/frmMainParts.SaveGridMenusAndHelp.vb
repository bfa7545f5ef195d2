' Handles the parts form's ribbon, navigation bar and grid context-menu actions: saving bound
' tables through their table adapters, deleting cost and movement history by single record or by
' date range, saving or resetting grid layouts, printing, opening help PDFs and reports, and
' showing open purchase order details. Most handlers take the selected part from
' bsInventory.Current and check the Rt_ permission flags before changing data. ApplyUserRights
' uses the same flags to enable or hide controls for non-admin users. Save paths call EndEdit on a
' binding source before its adapter's Update, so pending grid edits reach the DataSet first. The
' cost and movement grids share POCostsPopup, so each grid's MouseDown swaps which delete items
' are visible before the popup opens.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList.Nodes

Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Forwards the navigation link to the ribbon button, so both entry points run the same report
    ''' wizard handler.
    ''' </summary>
    Private Sub navReportWizard_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navReportWizard.LinkClicked
        rbRepordWizard.PerformClick()
    End Sub

    ''' <summary>
    ''' Clears any filter on the inventory binding source so the lookup lists every part again, with
    ''' a wait cursor while the view rebuilds.
    ''' </summary>
    Private Sub navDefaultFilter_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) _
                    Handles navDefaultFilter.LinkClicked
        Me.Cursor = Cursors.WaitCursor
        bsInventory.RemoveFilter()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles the find panel on GridView4. When opening it, the lookup tab is selected first so
    ''' the panel is visible to the user.
    ''' </summary>
    Private Sub rbSearch_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSearch.ItemClick
        With GridView4
            If .IsFindPanelVisible Then
                .HideFindPanel()
            Else
                TabControl.SelectedTabPage = TabLookup
                .ShowFindPanel()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns without saving when the user lacks edit rights or the movement list is empty. A
    ''' failure is shown in a message box and not rethrown, so SaveChanges goes on to the next
    ''' table.
    ''' </summary>
    Private Sub SaveMovements()
        If Not Rt_Edit Then Exit Sub

        If bsParts_Move.Count > 0 Then
            Try
                ' EndEdit commits the row still being edited into the DataTable. Without it, the
                ' last changed cell would not be part of the Update.
                bsParts_Move.EndEdit()
                taParts_Move.Update(MCMainDataSet.Parts_Move)

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Specials Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes each child table back in a fixed order: movements, specials, vendors, attachments,
    ''' substitutes, then assets. The On Error handler resumes after a failing statement, so one
    ''' table's error does not stop the later saves. Returns early when the user has no edit rights.
    ''' </summary>
    Private Sub SaveChanges()
        On Error GoTo ErrorHandler

        If Not Rt_Edit Then Exit Sub

        SaveMovements()
        SaveSpecials()

        ' With ContinueUpdateOnError set, a vendor row that fails is marked with a RowError
        ' instead of raising, and the adapter keeps saving the remaining rows.
        taPartsVendors.Adapter.ContinueUpdateOnError = True
        bsPartsVendors.EndEdit()
        taPartsVendors.Update(MCMainDataSet.Parts_Vendors)

        bsAttachments.EndEdit()
        taAttachments.Update(MCMainDataSet.Attachments)
        bsParts_Subs.EndEdit()
        taParts_Subs.Update(MCMainDataSet.Parts_Subs)

        '' PARTS ASSETS TABLE ''
        bsParts_Assets.EndEdit()
        taPartsAssets.Update(MCMainDataSet.Parts_Assets)

        Exit Sub

' Runs for any error in the save sequence above and captures the message text before deciding
' whether to show it.
ErrorHandler:
        Dim strError As String = Err.Description

        ' Errors whose text contains "DeleteCommand" are not shown, such as ADO.NET's error when a
        ' table with deleted rows is updated through an adapter without a DeleteCommand. Every
        ' other error is shown to the user.
        If InStr(strError, "DeleteCommand") < 1 Then
            MessageBox.Show(strError, "SaveChanges", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' Resume Next goes back to the statement after the one that failed, so the remaining
        ' EndEdit and Update calls still run.
        Resume Next

    End Sub

    ''' <summary>
    ''' POCostsPopup is shared with the movement grid, so the movement items are hidden and the cost
    ''' items shown on every press, before the button is checked. The popup opens only on a right
    ''' click, with both delete items disabled when the part has no cost rows.
    ''' </summary>
    Private Sub gridCosts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridCosts.MouseDown
        mnuMoveDeleteRange.Visibility = BarItemVisibility.Never
        mnuMoveDeleteRecord.Visibility = BarItemVisibility.Never
        mnuDeleteRange.Visibility = BarItemVisibility.Always
        mnuDeleteRecord.Visibility = BarItemVisibility.Always
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If bsParts_Costs.Count() < 1 Then
                mnuDeleteRange.Enabled = False
                mnuDeleteRecord.Enabled = False
            Else
                mnuDeleteRange.Enabled = True
                mnuDeleteRecord.Enabled = True
            End If
            POCostsPopup.ShowPopup(Control.MousePosition)
        End If
    End Sub

    ''' <summary>
    ''' Deletes a part's cost history up to a chosen date. It needs both edit and delete rights, a
    ''' date from the picker and a Yes in the warning box. The grid reloads and a success message
    ''' appears only when DelRange_PartsCosts returns True.
    ''' </summary>
    Private Sub mnuDeleteRange_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDeleteRange.ItemClick
        Dim R As DataRowView
        Dim selDate As zalsaRex.clsLookups
        Dim formEndDate As Date
        Dim ErrMsg As String
        Dim sDate As String

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If


        ' The PartCnt passed to the range delete comes from the current inventory row, not from
        ' the selected cost row.
        R = bsInventory.Current()
        selDate = New zalsaRex.clsLookups
        ' The picker opens one year before the current moment. Whatever date the user accepts is
        ' turned into a short-date string in the current culture, and that string is passed on.
        formEndDate = DateAdd(DateInterval.Year, -1, Now)
        ' The deletion continues only when ShowSelDate returns 1. Any other result ends the
        ' handler without deleting.
        If selDate.ShowSelDate(formEndDate, "Select Ending Date for Delection") = 1 Then
            sDate = FormatDateTime(selDate.DateSelected, DateFormat.ShortDate)
            ErrMsg = "WARNING: All records prior to " + sDate + " will be removed from the database forever!" & vbCrLf & vbCrLf
            ErrMsg = ErrMsg & "Do you want to continue?"
            ' Only Yes continues. No and Cancel both leave the records untouched.
            If MessageBox.Show(ErrMsg, "Delete Range", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                If DelRange_PartsCosts(R("PartCnt"), sDate) Then
                    RefreshPartsCosts()
                    MessageBox.Show("Records deletion completed successfully", "Delete Range", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If
        selDate = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the selected cost row after a Yes answer and calls DeletePartsCost with its CostCnt.
    ''' The grid is reloaded only when that call reports success. Nothing happens when there are no
    ''' cost rows.
    ''' </summary>
    Private Sub mnuDeleteRecord_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDeleteRecord.ItemClick
        Dim R As DataRowView

        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If

        If bsParts_Costs.Count > 0 Then
            R = bsParts_Costs.Current()
            If MessageBox.Show("Do you want to delete the selected record?", "Delete Costs Record", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' R is read before RemoveCurrent because Current then moves to another row. The
                ' CostCnt still comes from the removed record.
                bsParts_Costs.RemoveCurrent()
                If DeletePartsCost(R("CostCnt")) Then
                    RefreshPartsCosts()
                End If
            End If
        End If
    End Sub

    Private Sub gridCosts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridCosts.Click

    End Sub

    ''' <summary>
    ''' Mirrors the cost grid handler for movements: it shows the movement delete items, hides the
    ''' cost ones, and enables them only when bsParts_Move has rows.
    ''' </summary>
    Private Sub gridMovement_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridMovement.MouseDown
        mnuDeleteRange.Visibility = BarItemVisibility.Never
        mnuDeleteRecord.Visibility = BarItemVisibility.Never
        mnuMoveDeleteRange.Visibility = BarItemVisibility.Always
        mnuMoveDeleteRecord.Visibility = BarItemVisibility.Always
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If bsParts_Move.Count() < 1 Then
                mnuMoveDeleteRange.Enabled = False
                mnuMoveDeleteRecord.Enabled = False
            Else
                mnuMoveDeleteRange.Enabled = True
                mnuMoveDeleteRecord.Enabled = True
            End If
            ' Opens the same popup as the cost grid. Only the visible item set differs.
            POCostsPopup.ShowPopup(Control.MousePosition)
        End If
    End Sub

    ''' <summary>
    ''' A single movement record is deleted through btnRemoveActivity's handler, so both paths share
    ''' one delete routine.
    ''' </summary>
    Private Sub mnuMoveDeleteRecord_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMoveDeleteRecord.ItemClick
        btnRemoveActivity.PerformClick()
    End Sub

    ''' <summary>
    ''' Range delete for movement history. It works like the cost range delete but calls
    ''' DelRange_PartsMove with the current part's PartCnt and reloads with RefreshPartsMove. It
    ''' needs both edit and delete rights.
    ''' </summary>
    Private Sub mnuMoveDeleteRange_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuMoveDeleteRange.ItemClick
        Dim R As DataRowView = bsInventory.Current()
        Dim selDate As New zalsaRex.clsLookups
        Dim formEndDate As Date = DateAdd(DateInterval.Year, -1, Now)
        Dim ErrMsg As String
        Dim sDate As String

        If Not Rt_Edit OrElse Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If

        ' Proceeds only when ShowSelDate returns 1. The chosen date becomes a short-date string
        ' before it is shown and passed on.
        If selDate.ShowSelDate(formEndDate, "Select Ending Date for Delection") = 1 Then
            sDate = FormatDateTime(selDate.DateSelected, DateFormat.ShortDate)
            ErrMsg = "WARNING: All records prior to " + sDate + " will be removed from the database forever!" & vbCrLf & vbCrLf
            ErrMsg = ErrMsg & "Do you want to continue?"
            If MessageBox.Show(ErrMsg, "Delete Range", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                If DelRange_PartsMove(R("PartCnt"), sDate) Then
                    RefreshPartsMove()
                    MessageBox.Show("Records deletion completed successfully", "Delete Range", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If
        selDate = Nothing
    End Sub

    ''' <summary>
    ''' Shows the DevExpress print preview for the lookup grid, after checking that printing is
    ''' available so the preview call is not made without the printing library.
    ''' </summary>
    Private Sub rbGridPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridPrint.ItemClick
        If Not GridControl1.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If

        ' Opens the Preview window.
        GridControl1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Does not change the grid now. After a Yes, it only stores the value RESET under the
    ''' Parts/MainGrid setting, and the message tells the user the default layout comes back on the
    ''' next start.
    ''' </summary>
    Private Sub rbGridReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim ErrMsg As String

        ErrMsg = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf & "WARNING: Any customization will be lost."
        If MessageBox.Show(ErrMsg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            SaveSetting("Maintenance Coordinator ACC", "Parts", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbGridSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' Stores the lookup grid's current column layout under the registry key held in regKey,
        ' which the message says is reapplied at startup.
        GridControl1.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' Opens the module's help PDF from the HelpFiles folder under the application path.
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Parts and Inventory.pdf"))
    End Sub

    ''' <summary>
    ''' Lets the user pick any help document. The dialog starts in HelpFiles, and FilterIndex is
    ''' 1-based, so 2 preselects the PDF filter. The chosen file opens only when the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog1
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            .FilterIndex = 2
        End With
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Admins skip this block and keep the form's default control states. For other users, each
    ''' command is enabled or shown according to its matching Rt_ flag.
    ''' </summary>
    Private Sub ApplyUserRights()
        If Not Rt_Admin Then
            ' AllowUpdate copies the edit right and also drives the Post button below.
            AllowUpdate = Rt_Edit
            rbDBDelete.Enabled = Rt_Delete
            rbDBAdd.Enabled = Rt_New
            rbAddNew.Enabled = Rt_New
            rbDBPost.Enabled = AllowUpdate
            rmPrintOptions.Enabled = Rt_Print
            navPrintPreview.Visible = Rt_Print
            pageReports.Visible = Rt_Reports
            rbGridSave.Enabled = Rt_Grid
            rbGridReset.Enabled = Rt_Grid
            rgRecords.Visible = Rt_Edit
            rmSpecialFields.Enabled = Rt_Setup
            rbPartNotes.Enabled = Rt_Notes

            ' The five data navigators are passed False no matter which rights the user holds.
            SetDataNavigator(dataAssets, False)
            SetDataNavigator(dataAttachments, False)
            SetDataNavigator(dataVendors, False)
            SetDataNavigator(dataSpecial, False)
            SetDataNavigator(dataSubs, False)
        End If
    End Sub


    Private Sub dataSubs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataSubs.Click

    End Sub


    ''' <summary>
    ''' Double-clicking a lookup row switches to the details tab for the current part.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        TabControl.SelectedTabPage = tabDetails
    End Sub

    ''' <summary>
    ''' Opens the transfer dialog for the current part's PartCnt. Nothing happens when the inventory
    ''' list is empty.
    ''' </summary>
    Private Sub rbInventoryTransfer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInventoryTransfer.ItemClick
        If bsInventory.Count > 0 Then
            Dim R As DataRowView = bsInventory.Current()
            frmTransfer.LoadandConnect(R("PartCnt"))
            frmTransfer.ShowDialog()
            ' A form closed from ShowDialog is hidden, not disposed. Disposing the default
            ' instance means the next access to frmTransfer creates a fresh one.
            frmTransfer.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the inventory spreadsheet only when the dialog returns OK. The report criteria travel
    ''' from the dialog through its Tag.
    ''' </summary>
    Private Sub rbInventoryReportExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbInventoryReportExcel.ItemClick
        If frmInventoryRpt.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            SSInventoryReport(frmInventoryRpt.Tag, "Inventory Report")
            Cursor = Cursors.Default
        End If
        frmInventoryRpt.Dispose()
    End Sub

    ''' <summary>
    ''' Summary variant of the movement report: it passes True as the last argument to SSMoveReport.
    ''' The title is the checkout reason, or a fixed heading when all types are used, followed by a
    ''' new line and "start - end" in short-date form.
    ''' </summary>
    Private Sub rbRptMovebyDates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptMovebyDates.ItemClick
        Dim MsgTitle As String

        With frmMoveReport
            .lblDialogTitle.ImageIndex = 0
            .LoadandConnect(True)
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                If .ckUseAllTypes.Checked Then
                    MsgTitle = "Inventory Movement Summary Report"
                Else
                    ' When not all types are used, the selected checkout reason becomes the first
                    ' title line. For example, a reason of Repair gives "Repair", a line break,
                    ' then the date range.
                    MsgTitle = .cboCheckoutReason.EditValue
                End If
                MsgTitle = MsgTitle & vbCrLf & FormatDateTime(.dateStart.EditValue, DateFormat.ShortDate)
                MsgTitle = MsgTitle & " - " & FormatDateTime(.dateEnd.EditValue, DateFormat.ShortDate)
                SSMoveReport(.Tag, MsgTitle, .cboGroupBy.Text, True)
                Cursor = Cursors.Default
            End If
            ' Disposing after use means the next report request gets a fresh default instance of
            ' the dialog.
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Detail variant of the same report: identical dialog and title building, but SSMoveReport
    ''' receives False as its last argument.
    ''' </summary>
    Private Sub rbRptMovebyInventory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptMovebyInventory.ItemClick
        Dim MsgTitle As String

        With frmMoveReport
            .lblDialogTitle.ImageIndex = 0
            .LoadandConnect(True)
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                If .ckUseAllTypes.Checked Then
                    MsgTitle = "Inventory Movement Report"
                Else
                    MsgTitle = .cboCheckoutReason.EditValue
                End If
                MsgTitle = MsgTitle & vbCrLf & FormatDateTime(.dateStart.EditValue, DateFormat.ShortDate)
                MsgTitle = MsgTitle & " - " & FormatDateTime(.dateEnd.EditValue, DateFormat.ShortDate)
                SSMoveReport(.Tag, MsgTitle, .cboGroupBy.Text, False)

                Cursor = Cursors.Default
            End If
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Shows details of the newest open purchase order line for the current part. It runs only when
    ''' a part is selected and the on-order box is checked.
    ''' </summary>
    Private Sub btnOrderInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderInfo.Click
        Dim cn As OleDb.OleDbCommand
        Dim cnActive As OleDb.OleDbConnection
        Dim R As DataRowView
        Dim sqlOrderInfo As String
        Dim rstOrderInfo As OleDbDataReader
        Dim ConnectString As String
        Dim InfoMsg As String
        Dim ErrMsg As String

        If bsInventory.Count < 1 Then Exit Sub
        R = bsInventory.Current()
        If Not ckOnOrder.Checked Then Exit Sub

        ' Joins order lines to their purchase headers and keeps lines still short of delivery,
        ' where QtyReceived < Qty. It sorts by order date descending, so the first row is the
        ' latest order.
        sqlOrderInfo = "SELECT POItems.*, Purchase.UniqueID, Purchase.PONum, Purchase.DateOrdered, Purchase.DatePromised FROM POItems INNER JOIN Purchase ON "
        sqlOrderInfo = sqlOrderInfo & "Purchase.UniqueID = POItems.PO_ID WHERE POItems.PartID = ? AND QtyReceived < Qty "
        sqlOrderInfo = sqlOrderInfo & "ORDER BY Purchase.DateOrdered DESC"

        ' Connects with the purchasing connection string connBuy, not the parts dataset's
        ' connection.
        ConnectString = connBuy
        cnActive = New OleDb.OleDbConnection(ConnectString)

        Try
            cnActive.Open()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        cn = New OleDb.OleDbCommand(sqlOrderInfo, cnActive)
        ' OleDb binds parameters by position, so the single ? placeholder takes this value
        ' whatever name is given. The value comes from PartID.
        cn.Parameters.AddWithValue("@PartID", PartID)

        Try
            ' If the query fails, the message includes the SQL text and the connection is closed
            ' before leaving.
            rstOrderInfo = cn.ExecuteReader()
        Catch ex As Exception
            ErrMsg = ex.Message & vbCrLf & vbCrLf & sqlOrderInfo
            MessageBox.Show(ErrMsg, "Order Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cnActive.Close()
            Exit Sub
        End Try
        ' Only the first row is read, so when several open orders exist, just the most recent is
        ' reported.
        If rstOrderInfo.HasRows Then
            InfoMsg = "Purchard Order No: "
            rstOrderInfo.Read()
            ' Each field is appended only when it is not DBNull, so a missing value leaves its
            ' label empty. The Date Promised section is omitted entirely when that date is null.
            If Not IsDBNull(rstOrderInfo("PONum")) Then InfoMsg = InfoMsg + rstOrderInfo("PONum")
            InfoMsg = InfoMsg & vbCrLf & vbCrLf & "Order Date: "
            If Not IsDBNull(rstOrderInfo("DateOrdered")) Then InfoMsg = InfoMsg & FormatDateTime(rstOrderInfo("DateOrdered"), DateFormat.ShortDate)
            If Not IsDBNull(rstOrderInfo("DatePromised")) Then
                InfoMsg = InfoMsg & vbCrLf & vbCrLf & "Date Promised: "
                If Not IsDBNull(rstOrderInfo("DatePromised")) Then InfoMsg = InfoMsg & FormatDateTime(rstOrderInfo("DatePromised"), DateFormat.ShortDate)
            End If
            InfoMsg = InfoMsg & vbCrLf & vbCrLf & vbCrLf & "Quantity Ordered: "
            ' Quantities are formatted with two decimals, so 5 is shown as "5.00".
            If Not IsDBNull(rstOrderInfo("Qty")) Then InfoMsg = InfoMsg & FormatNumber(rstOrderInfo("Qty"), 2)
            InfoMsg = InfoMsg & vbCrLf & vbCrLf & "Quantity Received: "
            If Not IsDBNull(rstOrderInfo("QtyReceived")) Then InfoMsg = InfoMsg & FormatNumber(rstOrderInfo("QtyReceived"), 2)
            MessageBox.Show(InfoMsg, "Order Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Order Information not found.", "Order Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' The reader and connection are closed here on both the found and not-found paths.
        rstOrderInfo.Close()
        cnActive.Close()
    End Sub

    ''' <summary>
    ''' Opens the buy history grid's own context menu on a right click only.
    ''' </summary>
    Private Sub gridBuy_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridBuy.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            BuyPopup.ShowPopup(Control.MousePosition)
        End If
    End Sub

    Private Sub rbBuyGridPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbBuyGridPrint.ItemClick
        If Not gridBuy.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If

        gridBuy.ShowPrintPreview()
    End Sub

    Private Sub rbBuyGridSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBuyGridSave.ItemClick
        ' Uses regKeyBuy, so the history grid's layout is stored apart from the lookup grid's.
        gridBuy.MainView.SaveLayoutToRegistry(regKeyBuy)
        MessageBox.Show("The History Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Same deferred reset as the lookup grid, but it stores RESET under the BuyGrid setting
    ''' instead of MainGrid.
    ''' </summary>
    Private Sub rbBuyGridReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBuyGridReset.ItemClick
        Dim ErrMsg As String

        ErrMsg = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf & "WARNING: Any customization will be lost."
        If MessageBox.Show(ErrMsg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            SaveSetting("Maintenance Coordinator ACC", "Parts", "BuyGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    Private Sub TabControl_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.TabIndexChanged
        ' ResetBindings(True) makes controls bound to bsInventory reread both the schema and the
        ' values. ResumeBinding then resumes binding in case it was suspended.
        bsInventory.ResetBindings(True)
        bsInventory.ResumeBinding()
    End Sub

    ''' <summary>
    ''' Builds the About text from the module name, the executable path and that file's last write
    ''' time, shown as the last build.
    ''' </summary>
    Private Sub ShowAbout()
        '' THIS SUBROUTINE DISPLAYS THE APPLICATIONS NAME, VERSION, AND PATH TO THE EXECUTABLE FULE
        On Error Resume Next
        Dim sModuleName As String = "Parts and Inventory"
        Dim mDate As DateTime
        Dim sPath As String = IO.Path.Combine(AppPath(), "LanbeRex.exe")
        Dim sMessage As String

        mDate = System.IO.File.GetLastWriteTime(sPath)

        sMessage = "About Maintenance Coordinator ACC" & vbCrLf & vbCrLf
        sMessage = sMessage & "Current Module: " & sModuleName & vbCrLf & vbCrLf
        sMessage = sMessage & "Executable path: " & sPath & vbCrLf & vbCrLf
        sMessage = sMessage & "Last Build: " & FormatDateTime(mDate, DateFormat.GeneralDate)

        MessageBox.Show(sMessage, sModuleName, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The ribbon's About button runs the same routine as any other caller of ShowAbout.
    ''' </summary>
    Private Sub rbAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAbout.ItemClick
        ShowAbout()
    End Sub

    Private Sub dataVendors_Click(sender As System.Object, e As System.EventArgs) Handles dataVendors.Click

    End Sub

End Class
