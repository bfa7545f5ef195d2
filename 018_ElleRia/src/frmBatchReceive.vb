' Lists the item lines of one purchase order and receives the selected lines in one batch.
' LoadandConnect must run first, because it fills the item table and filters it to one order. The
' Receive Selected button makes ProcessRecords collect the selected grid rows. For each line not
' yet completed, it moves bsPOItems onto that row and calls ReceiveItem, which reads
' bsPOItems.Current. ReceiveItem marks the line received, chooses a unit cost from the ribbon
' check boxes, optionally posts stock, movement and cost records, and saves through taPOItems.
Imports DevExpress.XtraBars

Public Class frmBatchReceive

    ''' <summary>
    ''' PONum only sets the caption and defaults to an empty one, so the order is chosen by POGuid
    ''' alone.
    ''' </summary>
    Public Sub LoadandConnect(POGuid As String, Optional ByVal PONum As String = "")
        RefreshData(POGuid)

        lblPONumber.Caption = PONum
    End Sub


    Private Sub RefreshData(POuid As String)
        taPOItems.Fill(ZalroZaDataSet.POItems)
        ' The whole POItems table is filled and only the view is narrowed, giving for example the
        ' filter "PO_ID = 42" with the id inserted unquoted.
        bsPOItems.Filter = "PO_ID = " & POuid

    End Sub

    Private Sub frmBatchReceive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub rbClearAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbClearAll.ItemClick
        Me.GridView1.ClearSelection()
    End Sub

    Private Sub rbSelectAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbSelectAll.ItemClick
        Me.GridView1.SelectAll()

    End Sub

    Private Sub ProcessRecords()
        Dim aRows As ArrayList = New ArrayList
        Dim dr As DataRow

        ' Rows are turned into DataRows before any receiving, because ReceiveItem changes the
        ' binding position; negative handles are grid group rows, not data, and are skipped.
        For i = 0 To Me.GridView1.SelectedRowsCount - 1
            If Me.GridView1.GetSelectedRows()(i) >= 0 Then
                aRows.Add(Me.GridView1.GetDataRow(Me.GridView1.GetSelectedRows()(i)))
            End If

        Next

        Try
            For i = 0 To aRows.Count - 1
                dr = aRows(i)
                ' Lines already marked Completed are skipped, so receiving the same selection
                ' again posts nothing twice.
                If dr("Completed") <> True Then
                    ' When the program's command line is exactly "TestUser", each line's
                    ' description is shown before it is received.
                    If Command() = "TestUser" Then
                        MsgBox(dr("Description"))

                    End If
                    ' Moving the position is what tells ReceiveItem which line to work on; the
                    ' line is matched by its UniqueID value.
                    bsPOItems.Position = bsPOItems.Find("UniqueID", dr("UniqueID"))
                    ReceiveItem()

                End If

            Next
        Finally

        End Try

    End Sub

    Private Sub ReceiveItem()
        Dim drv As DataRowView = bsPOItems.Current
        ' A batch receives each line in full, at its PO unit price, against the part's stored cost.
        Dim QtyReceiving As Integer = Val(drv("Qty").ToString)
        Dim unitCost As Double = Val(drv("UnitPrice").ToString)
        ' A line with no part gets a stored cost of 0, which also turns off averaging below.
        Dim PartsDBcost As Double = If(IsDBNull(drv("PartID")), 0, GetUnitCost(drv("PartID")))
        Dim drd As DataRowView
        Dim ItemsQtyToReceive As Integer
        Dim POID As Integer

        ' The vendor comes from whatever purchase is current on the main purchase form, not from
        ' this line.
        drd = frmMainPurchase.bsPurchase.Current
        POID = drv("PO_ID")
        Dim QtyReceived As Double = 0, Qty As Double = 0

        If Not IsDBNull(drv("QtyReceived")) Then QtyReceived = drv("QtyReceived")
        If Not IsDBNull(drv("Qty")) Then Qty = drv("Qty")

        ' Only the outstanding quantity is taken into stock and recorded: receiving 10 with 4
        ' already received records 6.
        ItemsQtyToReceive = QtyReceiving - QtyReceived

        drv("DateReceived") = FormatDateTime(Now(), DateFormat.ShortDate)
        ' The line is closed at its full ordered quantity.
        drv("QtyReceived") = Qty

        drv("Completed") = True
        drv("DateReceived") = FormatDateTime(Now(), DateFormat.ShortDate)

        If Not IsDBNull(drv("PartID")) Then SetOnOrder(drv("PartID"), False)

        ' Cost choice: with Update Costs and Average both on, a PO price of 10 and a stored cost
        ' of 6 give 8, but only if both are above 0. With Update Costs on and Average off, the PO
        ' price is used unchanged. With Update Costs off, the stored cost replaces it.
        If ckUpdateCosts.EditValue = True Then
            If ckAvgPrice.EditValue = True Then
                If PartsDBcost > 0 And unitCost > 0 Then unitCost = (unitCost + PartsDBcost) / 2
            End If
        Else
            unitCost = PartsDBcost
        End If

        ' A non-stock line, or any line with inventory updates off, is only saved. Otherwise
        ' movement and cost records are written only if POReceiveItem succeeds, and the save
        ' follows only a recorded movement, even when costs fail.
        If ckUpdateInventory.EditValue <> True OrElse IsDBNull(drv("PartID")) OrElse drv("PartID") < 0 Then
            SavePOItems()
        ElseIf POReceiveItem(drv("PartID"), ItemsQtyToReceive, unitCost, True) Then
            Dim Account As String = ""
            If Not IsDBNull(drv("Account")) Then Account = drv("Account")
            If Record_PartMovement(drv("PartID"), "Received", POID, ItemsQtyToReceive, Account, "Unknown", "") Then
                ' Cost history is written only when the purchase has a vendor. A failure there
                ' only shows a message and does not stop the save.
                If Not IsDBNull(drd!VendorID) Then
                    If Not Record_PartsCosts(drv("PartID"), ItemsQtyToReceive, unitCost, drd!VendorID) Then
                        MessageBox.Show("Could not record purchase costs information", "Parts Costs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
                SavePOItems()
            Else
                MessageBox.Show("Could not record inventory movement record", "Parts Movement", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False without saving when Rt_Edit is not set. EndEdit commits the pending row edits
    ''' so the adapter sees them. Any error is shown and gives False, and the cursor is reset on
    ''' both paths.
    ''' </summary>
    Private Function SavePOItems() As Boolean
        Dim bRVal As Boolean = False

        If Not Rt_Edit Then Exit Function

        Try
            Me.Cursor = Cursors.WaitCursor
            Me.bsPOItems.EndEdit()

            Me.taPOItems.Update(ZalroZaDataSet.POItems)
            bRVal = True
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save PO Items", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default

        Return bRVal

    End Function
    
    Private Sub ckUpdateCosts_EditValueChanged(sender As Object, e As EventArgs) Handles ckUpdateCosts.EditValueChanged
        ' Averaging only has meaning when costs are updated, so its box is enabled only while
        ' Update Costs is checked; both handlers apply the same rule.
        ckAvgPrice.Enabled = ckUpdateCosts.EditValue
    End Sub

    Private Sub ckUpdateCosts_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ckUpdateCosts.ItemClick
        ckAvgPrice.Enabled = ckUpdateCosts.EditValue
    End Sub

    Private Sub RepositoryItemCheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit2.CheckedChanged
        RepositoryItemCheckEdit2.EndUpdate()
    End Sub

    Private Sub RepositoryItemCheckEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit2.EditValueChanged
        RepositoryItemCheckEdit2.EndUpdate()
    End Sub

    Private Sub rbReceiveSelected_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbReceiveSelected.ItemClick
        ProcessRecords()

    End Sub

    Private Sub rbClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbClose.ItemClick
        ' The form stays alive after Hide, so LoadandConnect must refill it before reuse. The dialog
        ' result ends ShowDialog also where hiding alone does not (Mono, opened from a drop-down).
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
