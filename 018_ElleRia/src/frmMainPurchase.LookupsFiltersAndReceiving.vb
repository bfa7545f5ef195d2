' Handles the purchase-order form's lookup buttons, list filters and item receiving, all working
' against the current rows of bsPurchase (PO header) and bsPOItems (PO lines). Lookup handlers
' open a picker, and only on an accepted result copy the chosen value into the current header row
' or a combo. The combo is then refilled so new entries appear. Receiving runs
' ShowCurrentReceivingItem to load frmReceiveItem, shows it, then ReceiveItem reads the dialog
' back into the current line and posts stock, movement and cost records. Because every step reads
' .Current, the binding source position must be set before each call.
Imports zalsaRex
Imports fenraLio
Imports selveZa

Partial Public Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Appends a one-unit line to the current PO. It needs both edit and new rights, a valid POuid
    ''' and at least one header row.
    ''' </summary>
    Private Sub btnAddNonStock_Click(sender As System.Object, e As System.EventArgs) Handles btnAddNonStock.Click
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        If Not Rt_New Then NotAllowed() : Exit Sub
        If POuid < 0 Then Exit Sub
        If bsPurchase.Count < 1 Then Exit Sub

        Dim rView As DataRowView = bsPurchase.Current
        ' A header row without a UniqueID cannot yet own lines, so the add is refused rather than
        ' creating an orphan line.
        If IsDBNull(rView("UniqueID")) Then
            MessageBox.Show("Could not add the item at this time. Refresh the database and try again", "Add Non-Stock", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim NonStock As String = InputBox("Enter the Item description in the space provided and then click OK.", "Add Non-Stock Item", "Non-Stock Item")
        ' InputBox returns an empty string on Cancel, so this single test covers both a cancelled
        ' and a blank entry.
        If Trim(NonStock) = "" Then Exit Sub


        ' The line number is one past the lines currently visible, e.g. three existing lines give
        ' ItemNo 4.
        Dim RecNum As Integer = bsPOItems.Count + 1

        Try
            ' AddNew returns the new row, and IndexOf turns it into a position so that Current
            ' points at that row for the assignments below.
            bsPOItems.Position = bsPOItems.IndexOf(bsPOItems.AddNew())
            Dim rView2 As DataRowView = bsPOItems.Current

            ' PartID -1 marks a non-stock line. ReceiveItem posts inventory only for PartID above
            ' -1, and ShowCurrentReceivingItem disables cost updating for PartID below 1.
            rView2("PartID") = -1
            rView2("PO_ID") = POuid
            rView2("PODate") = FormatDateTime(Now, DateFormat.ShortDate)
            rView2("Completed") = False
            rView2("QtyReceived") = 0
            rView2("ItemNo") = RecNum
            rView2("Description") = NonStock
            rView2("Qty") = 1
            bsPOItems.EndEdit()
            ' The table is written and then refilled, which resets the position. The new line is
            ' found again by its description; if several lines share that text, Find returns the
            ' first.
            taPOItems.Update(Me.ZalroZaDataSet.POItems)
            taPOItems.Fill(Me.ZalroZaDataSet.POItems)
            bsPOItems.Position = bsPOItems.Find("Description", NonStock)

        Catch ex As Exception
            AddingPO = False
            Dim strError As String = "Add New Item Error" & vbNewLine & vbNewLine & ex.Message
            strError = "Adding New Item Error:" & vbNewLine
            strError += ex.Message & vbNewLine & vbNewLine
            strError += "Module: ucPurchase" & vbNewLine
            strError += "Routine: AddNewItem"
            MessageBox.Show(strError, "Execution Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Cursor and AddingPO are reset on both the success and the error path.
        Me.Cursor = Cursors.Default
        AddingPO = False
    End Sub

    ''' <summary>
    ''' Vendor data is copied only when the lookup returns 1. The supplier name is cut to its first
    ''' 30 characters, and the vendor reference is kept in the button's Tag.
    ''' </summary>
    Private Sub btnSelectVendor_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectVendor.Click
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        Me.Cursor = Cursors.WaitCursor

        Dim nLook As New zalsaRex.clsLookups
        With nLook
            If .ShowVendors(POData.MainConnect, False, False) = 1 Then
                Dim lUID As Long = .recUID
                Dim rView As DataRowView
                rView = bsPurchase.Current
                rView("Supplier") = Mid(.recCompany, 1, 30)
                rView("VendorReference") = .recRef
                rView("VendorID") = lUID
                btnSelectVendor.Tag = .recRef
                ' The display box is built from the vendor's UID rather than the text fields just
                ' copied.
                txtVendor.Text = VendorInfomation(lUID, True, False)
            End If
        End With
        nLook = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Stores the chosen employee's UID in the text box Tag and the name in its Text. Nothing is
    ''' written to the header row here.
    ''' </summary>
    Private Sub btnApproval1_Click(sender As System.Object, e As System.EventArgs) Handles btnApproval1.Click
        Dim nLook As New zalsaRex.clsLookups
        With nLook
            If .ShowEmployees(POData.MainConnect, False, False, "") = 1 Then
                txtApproval1.Tag = .recUID
                txtApproval1.Text = .recName
            End If
        End With
        nLook = Nothing

    End Sub

    ''' <summary>
    ''' Same lookup as the first approval button, targeting the second approval box.
    ''' </summary>
    Private Sub btnApproval2_Click(sender As System.Object, e As System.EventArgs) Handles btnApproval2.Click
        Dim nLook As New zalsaRex.clsLookups
        With nLook
            If .ShowEmployees(POData.MainConnect, False, False, "") = 1 Then
                txtApproval2.Tag = .recUID
                txtApproval2.Text = .recName
            End If
        End With
        nLook = Nothing
        Return
    End Sub

    ''' <summary>
    ''' Same lookup as the first approval button, targeting the third approval box.
    ''' </summary>
    Private Sub btnApproval3_Click(sender As System.Object, e As System.EventArgs) Handles btnApproval3.Click
        Dim nLook As New zalsaRex.clsLookups
        With nLook
            If .ShowEmployees(POData.MainConnect, False, False, "") = 1 Then
                txtApproval3.Tag = .recUID
                txtApproval3.Text = .recName
            End If
        End With
        nLook = Nothing
        Return
    End Sub

    ''' <summary>
    ''' The code passed to LoadandConnect selects which quick list the picker shows, and the same
    ''' code is passed to FillPOQuick to reload the matching combo. The picked value comes back in
    ''' the picker's Tag.
    ''' </summary>
    Private Sub btnProject_Click(sender As System.Object, e As System.EventArgs) Handles btnProject.Click
        Dim rView As DataRowView
        If bsPurchase.Count < 1 Then Exit Sub
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        frmPOQuick.LoadandConnect(5018, False)
        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            rView = bsPurchase.Current
            rView("Project") = frmPOQuick.Tag
            cboProject.Text = frmPOQuick.Tag
            FillPOQuick(cboProject, 5018, True)
        End If
        ' The picker is disposed after every use, so each click works with a fresh instance of the
        ' default form.
        frmPOQuick.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern as the project picker, writing the Classification column and combo.
    ''' </summary>
    Private Sub btnClassification_Click(sender As System.Object, e As System.EventArgs) Handles btnClassification.Click
        Dim rView As DataRowView
        If bsPurchase.Count < 1 Then Exit Sub
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        frmPOQuick.LoadandConnect(5000, False)
        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            rView = bsPurchase.Current
            rView("Classification") = frmPOQuick.Tag
            cboClassification.Text = frmPOQuick.Tag
            FillPOQuick(cboClassification, 5000, True)
        End If
        frmPOQuick.Dispose()
    End Sub

    Private Sub btnCostCenter_Click(sender As System.Object, e As System.EventArgs) Handles btnCostCenter.Click
        Dim rView As DataRowView
        If bsPurchase.Count < 1 Then Exit Sub
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        frmPOQuick.LoadandConnect(5002, False)
        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            rView = bsPurchase.Current
            ' The cost center is cut to 30 characters, and the same shortened value goes to both
            ' the row and the combo so they match.
            rView("CostCenter") = Mid(frmPOQuick.Tag, 1, 30)
            cboCostCenter.Text = Mid(frmPOQuick.Tag, 1, 30)
            FillPOQuick(cboCostCenter, 5002, True)
        End If
        frmPOQuick.Dispose()
    End Sub

    ''' <summary>
    ''' Terms only sets the combo text; the header row is not touched here, and no header row is
    ''' required.
    ''' </summary>
    Private Sub btnTerms_Click(sender As System.Object, e As System.EventArgs) Handles btnTerms.Click
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        frmPOQuick.LoadandConnect(5006, False)
        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            cboTerms.Text = frmPOQuick.Tag
            FillPOQuick(cboTerms, 5006, True)
        End If
        frmPOQuick.Dispose()
    End Sub

    ''' <summary>
    ''' FOB follows the Terms pattern, setting only the combo.
    ''' </summary>
    Private Sub btnFOB_Click(sender As System.Object, e As System.EventArgs) Handles btnFOB.Click
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        frmPOQuick.LoadandConnect(5008, False)
        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            cboFOB.Text = frmPOQuick.Tag
            FillPOQuick(cboFOB, 5008, True)
        End If
        frmPOQuick.Dispose()
        Return
    End Sub

    ''' <summary>
    ''' Carrier also sets only the combo text, but it does need at least one header row.
    ''' </summary>
    Private Sub btnCarrier_Click(sender As System.Object, e As System.EventArgs) Handles btnCarrier.Click
        Dim rView As DataRowView
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        If bsPurchase.Count <= 0 Then Exit Sub
        frmPOQuick.LoadandConnect(5004, False)
        If frmPOQuick.ShowDialog = Windows.Forms.DialogResult.OK Then
            rView = bsPOItems.Current
            cboCarrier.Text = frmPOQuick.Tag
            FillPOQuick(cboCarrier, 5004, True)
        End If
        frmPOQuick.Dispose()
    End Sub

    ''' <summary>
    ''' After the under-stock dialog closes, an optional refresh saves pending edits first, so
    ''' RefreshData does not discard them when it reloads.
    ''' </summary>
    Private Sub rbUnderStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbUnderStock.ItemClick
        Me.Cursor = Cursors.WaitCursor
        With frmUnderStock
            .ShowDialog()
            .Dispose()
        End With
        Me.Cursor = Cursors.Default

        If MessageBox.Show("Do you want to refresh the purchasing database to show any added documents?", "Refresh Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            SaveChanges()
            RefreshData()
            Me.Cursor = Cursors.Default
        End If
    End Sub


#Region " Filter Records "

    ''' <summary>
    ''' Applies a DataView-style filter and sort to the header list. A blank filter is ignored and
    ''' leaves the existing filter in place. A malformed expression throws and is reported in a
    ''' message box.
    ''' </summary>
    Private Sub FilterRecords(strFilter As String, Optional SortBy As String = "PODate, PONum")
        If Trim(strFilter) = "" Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Try
            bsPurchase.Filter = strFilter
            bsPurchase.Sort = SortBy
            ' The view moves to the first row only when more than one record matches.
            If bsPurchase.Count > 1 Then bsPurchase.MoveFirst()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Filter Records Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbOverDue30_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOverDue30.ItemClick
        Dim ThirtyDaysAgo As Date = DateAdd(DateInterval.Day, -30, Today)
        ' The date goes inside # delimiters in month/day/year order. The escaped slashes stay
        ' literal, so a culture's own date separator is never substituted. Because the test is <=,
        ' a PO dated exactly 30 days ago is included.
        Dim strFilter As String = "PODate <= #" & Format(ThirtyDaysAgo, "MM\/dd\/yyyy") & "# AND Status = 2"
        FilterRecords(strFilter, "PODate, PONum")
    End Sub

    Private Sub rbOverDue60_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOverDue60.ItemClick
        ' Same filter as the 30-day version, with the cutoff 60 days back.
        Dim ThirtyDaysAgo As Date = DateAdd(DateInterval.Day, -60, Today)
        Dim strFilter As String = "PODate <= #" & Format(ThirtyDaysAgo, "MM\/dd\/yyyy") & "# AND Status = 2"
        FilterRecords(strFilter, "PODate, PONum")
    End Sub

    Private Sub rbOverdue90_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOverdue90.ItemClick
        ' Same filter, with the cutoff 90 days back.
        Dim ThirtyDaysAgo As Date = DateAdd(DateInterval.Day, -90, Today)
        Dim strFilter As String = "PODate <= #" & Format(ThirtyDaysAgo, "MM\/dd\/yyyy") & "# AND Status = 2"
        FilterRecords(strFilter, "PODate, PONum")
    End Sub

    Private Sub rbOverdueAll_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOverdueAll.ItemClick
        ' With today as the cutoff, every status-2 PO dated today or earlier matches.
        Dim ThirtyDaysAgo As Date = Today
        Dim strFilter As String = "PODate <= #" & Format(ThirtyDaysAgo, "MM\/dd\/yyyy") & "# AND Status = 2"
        FilterRecords(strFilter, "PODate, PONum")
    End Sub

#End Region


#Region " Receiving Items "

    Private Sub rbReceiveItems_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReceiveAllItems.ItemClick
        ReceiveAllItems()
    End Sub

    ''' <summary>
    ''' Walks every line captured in cnt at the start. For each line it loads and shows the receive
    ''' dialog and applies the result on OK. Any runtime error jumps to the handler and abandons the
    ''' remaining lines.
    ''' </summary>
    Public Sub ReceiveAllItems()
        On Error GoTo ErrorHandler
        Dim i As Integer = 0
        Dim cnt As Integer = bsPOItems.Count

        If cnt > 0 Then
            bsPOItems.MoveFirst()
            For i = 1 To cnt
                ' Every line except the last gets a different accept-button image.
                If i < cnt Then frmReceiveItem.btnAccept.ImageIndex = 2
                ShowCurrentReceivingItem()
                If frmReceiveItem.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ReceiveItem()
                End If
                ' Disposing the default form instance means the next access creates a fresh
                ' dialog, which clears any state left from the previous line.
                frmReceiveItem.Dispose()
                ' The guard keeps MoveNext from being called past the last line.
                If i < bsPOItems.Count Then bsPOItems.MoveNext()
            Next

            '   Going to check the items to see if the document can be closed
            bsPOItems.MoveFirst()
            ' The second pass stops at the first line whose Completed flag is False or null. Only
            ' when every line is completed is the user offered status 3 for the header.
            Dim blShutdown As Boolean = True
            For i = 1 To cnt
                Dim rView As DataRowView = bsPOItems.Current
                If Not IsDBNull(rView("Completed")) Then
                    If rView("Completed") = False Then
                        blShutdown = False
                        Exit For
                    End If
                Else
                    blShutdown = False
                    Exit For
                End If
                If i < bsPOItems.Count Then bsPOItems.MoveNext()
            Next
            If blShutdown = True Then
                If MessageBox.Show("All items for the current document have been received. Would like to mark the document as completed?", "Received All", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim rView As DataRowView
                    rView = bsPurchase.Current
                    ' The status is changed only in the bound row; it is written to the database
                    ' by a later save.
                    rView("Status") = 3
                End If
            End If
        End If
        Exit Sub
ErrorHandler:
        MessageBox.Show(Err.Description, "Receive All Items", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    ''' <summary>
    ''' Applies one receive-dialog result to the current line. Example: ordered 10, previously 4,
    ''' receiving 6 gives a total of 10; 10 is not greater than 10, so the line is completed and the
    ''' part is no longer flagged on order. Receiving 3 instead gives 7 and leaves the line open.
    ''' </summary>
    Private Sub ReceiveItem()
        On Error GoTo ErrorHandler

        Dim lNewReceivedQty As Integer = CInt(frmReceiveItem.spinReceiving.EditValue)
        Dim lNewCost As Double = frmReceiveItem.calNewCosts.Value
        ' Val returns 0 for text that is not numeric, so a blank cost or count reads as zero.
        Dim lOldCost As Double = CDbl(Val(frmReceiveItem.txtPartsDBCost.Text))
        Dim lPreviouslyReceived As Integer = Val(frmReceiveItem.txtPreviouslyReceived.Text)
        Dim lTotalReceived As Integer = lNewReceivedQty + lPreviouslyReceived

        Dim POComplete As Boolean = False

        Dim rView As DataRowView = bsPOItems.Current
        Dim rView2 As DataRowView = bsPurchase.Current

        If IsDBNull(rView("Qty")) Then
            MessageBox.Show("There was no item 'Quantity' ordered to receive against. Action could not be completed.", "Receiving", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim lOrderedQty As Integer = 0
        If Not IsDBNull(rView("Qty")) Then lOrderedQty = rView("Qty")


        rView("DateReceived") = FormatDateTime(Now, DateFormat.ShortDate)
        rView("QtyReceived") = lTotalReceived
        If Not lOrderedQty > lTotalReceived Then
            rView("Completed") = True
            rView("DateReceived") = FormatDateTime(Now, DateFormat.ShortDate)
            If Not IsDBNull(rView("PartID")) Then SetOnOrder(rView("PartID"), False)
        Else
            rView("Completed") = False
        End If

        ' With cost updating off, the parts database cost is kept. With averaging on and both
        ' costs positive, the two are averaged, e.g. old 4 and new 6 give 5.
        If frmReceiveItem.ckUpdateCosts.Checked Then
            If frmReceiveItem.ckAverageCosts.Checked Then
                If lOldCost > 0 And lNewCost > 0 Then lNewCost = (lNewCost + lOldCost) / 2
            End If
        Else
            lNewCost = lOldCost
        End If

        ' Uses the same comparison as the Completed flag, so both agree.
        If lTotalReceived >= lOrderedQty Then POComplete = True

        ' Stock, movement and cost posting happen only for stock parts (PartID above -1).
        ' SavePOItems is reached only when POReceiveItem and SavePartMovement both succeed;
        ' otherwise the line edits stay pending in the dataset.
        If Not IsDBNull(rView("PartID")) Then
            If rView("PartID") > -1 Then
                If POReceiveItem(rView("PartID"), lNewReceivedQty, lNewCost, POComplete) = True Then
                    Dim strAccount As String = ""
                    If Not IsDBNull(rView("Account")) Then strAccount = CStr(rView("Account"))
                    ' The movement records only this receipt's quantity, not the running total,
                    ' with the PO's UID as its reference.
                    If SavePartMovement(rView("PartID"), "Received", CStr(POuid), lNewReceivedQty, strAccount, "Unknown", "") = True Then
                        If Not IsDBNull(rView2("VendorID")) Then
                            ' A failed cost record is reported but does not stop the lines from
                            ' being saved.
                            If Record_PartsCosts(rView("PartID"), lNewReceivedQty, lNewCost, rView2("VendorID")) = False Then
                                MessageBox.Show("Could not record purchase costs information", "Parts Costs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' Continue on as nothing can be done at this time.
                            End If
                        End If
                        SavePOItems()
                    Else
                        MessageBox.Show("Could not record inventory movement record", "Parts Movement", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Continue on even though this did not update correctly.
                    End If
                End If
            End If
        End If

        Exit Sub
ErrorHandler:
        MessageBox.Show(Err.Description, "Receive Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Receives only the line currently selected in the item list.
    ''' </summary>
    Private Sub rbReceiveSelected_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReceiveSelected.ItemClick
        If bsPOItems.Count > 0 Then
            ShowCurrentReceivingItem()
            If frmReceiveItem.ShowDialog() = Windows.Forms.DialogResult.OK Then ReceiveItem()
            frmReceiveItem.Dispose()
        End If
    End Sub

    Private Sub ShowCurrentReceivingItem()
        ' Each failing statement is skipped and the remaining fields are still filled in.
        On Error Resume Next
        Dim strItem As String = ""
        Dim rView As DataRowView = bsPOItems.Current

        With frmReceiveItem
            If Not IsDBNull(rView("PartNo")) Then
                strItem = rView("PartNo") & " - "
            End If
            ' Lines with no PartID or a PartID below 1 cannot update part costs.
            If IsDBNull(rView("PartID")) Or rView("PartID") < 1 Then
                .ckUpdateCosts.Enabled = False
            End If
            strItem += rView("Description")
            .txtItemDescription.Text = strItem
            If Not IsDBNull(rView("Qty")) Then .txtOrdered.Text = rView("Qty").ToString
            If Not IsDBNull(rView("QtyReceived")) Then
                .txtPreviouslyReceived.Text = rView("QtyReceived").ToString
            Else
                .txtPreviouslyReceived.Text = "0"
            End If

            ' This cost is what ReceiveItem later reads as the old cost for keeping or averaging.
            .txtPartsDBCost.Text = GetUnitCost(rView("PartID")).ToString
            If Not IsDBNull(rView("UnitPrice")) Then
                .txtPOCosts.Text = rView("UnitPrice").ToString
                ' The new-cost field starts at the PO unit price, so accepting unchanged uses the
                ' PO price.
                .calNewCosts.Value = rView("UnitPrice")
            End If
        End With
    End Sub

#End Region


    ''' <summary>
    ''' Returns False without saving when edit rights are missing. With ContinueUpdateOnError, rows
    ''' that fail to save are marked with errors instead of throwing, so True can come back even if
    ''' some rows were not saved.
    ''' </summary>
    Private Function SavePOItems() As Boolean
        SavePOItems = False
        If Not Rt_Edit Then Exit Function

        Try
            taPOItems.Adapter.ContinueUpdateOnError = True
            Me.Cursor = Cursors.WaitCursor
            bsPOItems.EndEdit()
            taPOItems.Update(Me.ZalroZaDataSet.POItems)
            SavePOItems = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Other exceptions are shown only when the program was started with the DevTester
            ' command line.
            If Command() = "DevTester" Then MessageBox.Show(ex.Message, "Save PO Items (Programming)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default
    End Function

    Private Sub rbBlanketPOs_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBlanketPOs.ItemClick
        Me.Cursor = Cursors.WaitCursor
        ' A Yes result means a document was produced. Its UniqueID comes back in the dialog's Tag
        ' and is selected after the refresh, and the details tab is shown.
        If frmBlanketPOs.ShowDialog = Windows.Forms.DialogResult.Yes Then
            RefreshData()
            bsPurchase.Position = bsPurchase.Find("UniqueID", frmBlanketPOs.Tag)
            TabControl.SelectedTabPage = tabDetails
        End If
        frmBlanketPOs.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCheckReference_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckReference.Click
        If Not Rt_Edit Then NotAllowed() : Exit Sub
        If bsPurchase.Count <= 0 Then Exit Sub
        Dim vw As DataRowView = bsPurchase.Current
        ' Passes the current row's own UniqueID along with its number; a True result means no
        ' matching PO number was found.
        If UniquePO(vw("PONum"), vw("UniqueID"), True) = True Then
            MessageBox.Show("Your PO Number is unique. No Matches found.", "Check ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Your PO Number is NOT unique. One or more matches found.", "Check ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class
