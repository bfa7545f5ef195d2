' Backs the inventory grid's right-click menu, which offers print preview, a layout reset marker
' and saving the layout. It also writes edits in the Inventory and Parts_Compare tables of
' MCMainDataSet back to the database. Each save builds an adapter from a SELECT * query and lets a
' command builder derive the insert, update and delete commands. The save methods commit pending
' binding-source edits first. Default order values are copied from the current inventory row, and
' ShowSelected runs whenever that row changes.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid

Partial Public Class frmAddPart
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Grid Events "

    Private Sub gridInventory_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gridInventory.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' MousePosition is in screen coordinates, which is what ShowPopup expects, so the menu
            ' opens at the cursor rather than relative to the grid.
            GridPopupMenu.ShowPopup(MousePosition)
        End If
    End Sub
    Private Sub rbGridPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridPrint.ItemClick
        If gridInventory.IsPrintingAvailable Then
            gridInventory.ShowPrintPreview()
        Else
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
        End If
    End Sub
    Private Sub rbGridReset_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim msg As String = "Do you want to reset the Lookup grid to default settings?" & vbCrLf & vbCrLf &
                            "WARNING: Any customization will be lost."

        Select Case MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
            Case Windows.Forms.DialogResult.Yes
                ' Only stores the marker value "RESET" in the registry; the grid on screen is left
                ' unchanged now.
                SaveSetting("Maintenance Coordinator", "POParts", "MainGrid", "RESET")
                MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select
    End Sub
    Private Sub rbGridSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbGridSave.ItemClick
        gridInventory.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

#Region " Save Changes to DB based on Action "
    Private Sub SaveChanges()
        Dim sSQL As String = "SELECT * FROM Inventory"
        ' The command builder can derive update and delete commands only if this SELECT returns a
        ' primary key or unique column.
        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sSQL, cConnString)
        Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

        Try
            ' Pushes any in-progress edit of the current row into the DataSet; without it, Update
            ' would miss that last change.
            bsInventory.EndEdit()

            ' A failing row gets a RowError and is skipped, and the remaining rows are still sent
            ' instead of the whole call throwing.
            da.ContinueUpdateOnError = True

            da.UpdateCommand = cb.GetUpdateCommand
            da.DeleteCommand = cb.GetDeleteCommand
            da.InsertCommand = cb.GetInsertCommand

            ' Rows are sent by RowState: Added rows are inserted, Modified rows updated and
            ' Deleted rows deleted. Rows that succeed are accepted and become Unchanged.
            da.Update(MCMainDataSet, "Inventory")

            ' Rows skipped by ContinueUpdateOnError carry a row error. Report them so the user knows
            ' those edits were not saved.
            If MCMainDataSet.Tables("Inventory").HasErrors Then
                Dim errRows As DataRow() = MCMainDataSet.Tables("Inventory").GetErrors()
                ' Only the first error's text is shown; for example, three failed rows give "3
                ' record(s)" plus the message of the first.
                MessageBox.Show(errRows.Length & " record(s) could not be saved." & vbCrLf & vbCrLf & errRows(0).RowError, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub SaveCompare()
        Dim sSQL As String = "SELECT * FROM Parts_Compare"
        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sSQL, MainConnect)
        Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

        Try
            bsParts_Compare.EndEdit()

            da.UpdateCommand = cb.GetUpdateCommand
            da.DeleteCommand = cb.GetDeleteCommand
            da.InsertCommand = cb.GetInsertCommand

            ' No ContinueUpdateOnError here, so the first failing row throws. Rows sent before it
            ' stay saved.
            da.Update(MCMainDataSet, "Parts_Compare")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region


    Private Sub btnUseDefaults_Click(sender As Object, e As EventArgs) Handles btnUseDefaults.Click
        Dim drv As DataRowView
        Dim OK As Boolean

        ' With an empty list, Current would be Nothing, so the copying is skipped.
        OK = bsInventory.Count > 0
        If OK Then
            drv = DirectCast(bsInventory.Current, DataRowView)

            ' Each control is cleared before its column is checked, so a DBNull value leaves it
            ' blank or zero rather than holding the previous row's value.
            cboAccount.Text = ""
            OK = If(IsDBNull(drv("Account")), False, True)
            If OK Then cboAccount.Text = drv("Account")

            txtOrderQty.Value = 0
            OK = If(IsDBNull(drv("Reorder")), False, True)
            If OK Then txtOrderQty.Value = drv("Reorder")

            txtUnitCost.Value = 0
            OK = If(IsDBNull(drv("UnitPrice")), False, True)
            If OK Then txtUnitCost.Value = drv("UnitPrice")

            cboPartUnitType.Text = ""
            OK = If(IsDBNull(drv("UnitType")), False, True)
            If OK Then cboPartUnitType.Text = drv("UnitType")
        End If
    End Sub

    Private Sub bsInventory_CurrentChanged(sender As Object, e As EventArgs) Handles bsInventory.CurrentChanged
        ' Skipped when the list is empty, for example after a filter matches no rows.
        If bsInventory.Count > 0 Then ShowSelected()
    End Sub

End Class
