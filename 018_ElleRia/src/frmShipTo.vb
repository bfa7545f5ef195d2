Imports System.Data.OleDb

''' <summary>
''' The ship-to addresses of the purchase database (ShipTo: Description, Address): kept here,
''' and Accept returns the current row's address in Tag.
''' </summary>
Public Class frmShipTo

    Private daShipTo As OleDbDataAdapter
    Private dtShipTo As New DataTable("ShipTo")

    Private Sub frmShipTo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' UniqueID is selected, hidden in the grid, so the command builder has a key for the
        ' update and delete commands. The adapter keeps this connection for later Update calls.
        daShipTo = New OleDbDataAdapter("SELECT UniqueID, Description, Address FROM ShipTo", POData.POConnect())
        Dim cb As New OleDbCommandBuilder(daShipTo)
        daShipTo.InsertCommand = cb.GetInsertCommand()
        daShipTo.UpdateCommand = cb.GetUpdateCommand()
        daShipTo.DeleteCommand = cb.GetDeleteCommand()
        daShipTo.Fill(dtShipTo)
        ' The grid is bound straight to dtShipTo, so edits, additions and deletions become row
        ' changes that Update writes.
        gridAddresses.DataSource = dtShipTo
        If gridAddresses.Columns.Contains("UniqueID") Then gridAddresses.Columns("UniqueID").Visible = False
    End Sub

    Public Sub SaveAddresses()
        gridAddresses.EndEdit()
        ' Closing the grid's and the binding's current edit first pushes a cell still being typed
        ' into its row, where Update can see it.
        Me.BindingContext(dtShipTo).EndCurrentEdit()
        daShipTo.Update(dtShipTo)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            SaveAddresses()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Addresses", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Dim drv As DataRowView = TryCast(Me.BindingContext(dtShipTo).Current, DataRowView)
        ' With no current row, or a row without an address, the dialog stays open and Tag is left
        ' unchanged.
        If drv Is Nothing OrElse IsDBNull(drv("Address")) Then Exit Sub
        ' The caller reads the address from Tag. Setting DialogResult closes the modal form.
        Me.Tag = drv("Address").ToString
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
