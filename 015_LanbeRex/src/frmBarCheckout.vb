''' <summary>
''' Records stock movements for parts picked by reference, usually from a barcode scan. On load it
''' fills the Inventory table behind bsParts and puts the form in a clean scan state. Typing a
''' reference filters bsParts to matching rows, and each position change rebuilds the detail memo
''' from the current row. Saving calls Checkout, which adjusts InStockQty, writes the row through
''' taInventory and only then logs the movement through PartsData. Me.Tag switches from "No Changes"
''' to "Has Changes" once a checkout is attempted.
''' </summary>
Public Class frmBarCheckout

    Const Parts_Account As Short = 3030

    Private Sub btnCheckedOutBy_Click(sender As Object, e As EventArgs) Handles btnCheckedOutBy.Click
        Dim Lookups As New zalsaRex.clsLookups
        Dim Result As Integer
        Me.Cursor = Cursors.WaitCursor
        ' The picked employee's name is copied only when the lookup returns OK, so cancelling
        ' keeps the existing text.
        Result = Lookups.ShowEmployees(My.Settings.MCMainConnectionString, False, False, "")
        If Result = DialogResult.OK Then

            txtCheckedOutBy.Text = Lookups.recName
        End If
        Lookups = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmBarCheckout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        taInventory.Fill(MCMainDataSet.Inventory)
        Call FillQuickCombo(cboAccount, Parts_Account, True)
        ' Clicking Scan here reuses its reset, leaving the reference box empty and focused for the
        ' first scan.
        btnScan.PerformClick()
        Me.Tag = "No Changes"
    End Sub

    Private Sub txtReference_TextChanged(sender As Object, e As EventArgs) Handles txtReference.TextChanged
        Dim Part As String = txtReference.Text
        If Trim(Part) <> "" Then
            ' Doubling apostrophes keeps the filter expression valid, so O'Ring becomes 'O''Ring'.
            bsParts.Filter = "Reference = '" & Replace(Part, "'", "''") & "'"
            ' Under Mono a list that was empty keeps position -1 when the filter finds rows.
            If bsParts.Count > 0 Then bsParts.Position = 0
        Else
            ' A blank or all-space reference is filtered as typed, which hides every row, and the
            ' memo is cleared directly.
            bsParts.Filter = "Reference = '" & Part & "'"
            memoDetails.Text = ""
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Manufacturer, PartNo and InStockQty are added only when not null.
    ''' </summary>
    Private Sub bsParts_PositionChanged(sender As Object, e As EventArgs) Handles bsParts.PositionChanged
        Dim Desc As String
        Dim thisView As DataRowView
        If bsParts.Count > 0 Then

            thisView = bsParts.Current
            Desc = "Description: " + UCase(thisView("Description"))

            If IsDBNull(thisView("Manufacturer")) = False Then
                Desc = Desc + (", Manufacturer: " & UCase(thisView("Manufacturer")))
            End If

            If IsDBNull(thisView("PartNo")) = False Then
                Desc = Desc + (", Part No: " + thisView("PartNo"))
            End If

            If IsDBNull(thisView("InStockQty")) = False Then
                ' FormatNumber with one decimal shows a stock of 12 as "12.0".
                Desc = Desc + ", In Stock Qty: " & FormatNumber(thisView("InStockQty"), 1)
            End If

            memoDetails.Text = Desc
        Else
            memoDetails.Text = ""
        End If
    End Sub

    Private Sub btnScan_Click(sender As Object, e As EventArgs) Handles btnScan.Click
        txtReference.Text = ""
        memoDetails.Text = ""
        txtReference.Focus()
    End Sub

    Private Sub Checkout()
        Dim thisView As DataRowView
        Dim Account As String
        Dim Qty As Integer
        Dim PartCnt As Integer
        Dim Action As String
        Dim CheckedOutBy As String
        Dim NewQty As Integer
        Dim InStockQty As Integer
        Dim sMsg As String

        ' With no matching part, nothing changes and Tag stays as it was.
        If bsParts.Count < 1 Then Exit Sub

        ' Tag is set before the update, so it reads "Has Changes" even if saving fails.
        Me.Tag = "Has Changes"

        thisView = bsParts.Current
        PartCnt = thisView("PartCnt")

        'usage is InStockQty-spinUsage
        InStockQty = 0
        If IsDBNull(thisView("InStockQty")) = False Then
            InStockQty = thisView("InstockQty")
        End If

        Qty = spinQuantity.Value
        CheckedOutBy = txtCheckedOutBy.Text
        Account = cboAccount.Text
        Action = cboCheckoutReason.EditValue

        ' Only "Item Received" adds stock; any other reason subtracts. With 10 in stock and
        ' quantity 3, that gives 13 or 7.
        If Action = "Item Received" Then
            NewQty = InStockQty + Qty
        Else
            NewQty = InStockQty - Qty
        End If

        thisView("InStockQty") = NewQty

        Try
            Cursor = Cursors.WaitCursor
            ' EndEdit commits the pending edit so Update sees the modified row.
            bsParts.EndEdit()
            taInventory.Update(MCMainDataSet.Inventory)
            Cursor = Cursors.Default
        Catch ex As Exception
            Dim Msgerr As String
            Msgerr = ex.Message & vbNewLine & vbNewLine & "Sub Procedure: Checkout"
            MessageBox.Show(Msgerr, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure the row reverts to its loaded values and no movement is logged.
            thisView.Row.RejectChanges()
            Cursor = Cursors.Default
            Exit Sub
        End Try

        'add to parts movement
        sMsg = "Inventory item " + thisView("Description") + " had its inventory levels adjusted by " + _
                FormatNumber(Qty, 0) + " units."

        ' The quantity is passed unsigned; Action carries the direction.
        Call PartsData.PartsMovement(PartCnt, Action, Qty, CheckedOutBy, Account, "")

        'msg to user
        MessageBox.Show(sMsg, "Checkout", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Clearing the reference empties the filter, ready for the next scan.
        btnScan.PerformClick()
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Call Checkout()
    End Sub
End Class
