''' <summary>
''' Shows one asset's work orders from the WorkOrders table filled on load, narrowed by the binding
''' source filter. LoadandConnect must run first, because it sets the asset ID that every filter,
''' including the combo box ones, is built from. Printing passes the selected row's UniqueID to
''' PrintWorkOrder.
''' </summary>
Public Class frmAssetWOs
    Dim AssetID As Integer
    Private Sub frmAssetWOs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        taWorkOrders.Fill(MCWorkDataSet.WorkOrders)
    End Sub
    Public Sub LoadandConnect(RecordID As Integer)
        AssetID = RecordID
        ' The starting view keeps Status 1 through 8 only, the same rows as combo index 0.
        bsWorkOrders.Filter = "AssetID = '" & AssetID.ToString & "' AND (Status > 0 AND Status < 9)"
        bsWorkOrders.Sort = "StartDate"

        btnPrint.Enabled = Rt_Print

    End Sub
    Private Sub cboFilterBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFilterBy.SelectedIndexChanged
        Select Case cboFilterBy.SelectedIndex
            Case 0
                bsWorkOrders.Filter = "AssetID = " & AssetID.ToString & " AND (Status > 0 AND Status < 9)"
            Case 1

                bsWorkOrders.Filter = "AssetID = " & AssetID.ToString & " AND Status = 9"

            Case Else
                bsWorkOrders.Filter = "AssetID = " & AssetID.ToString
        End Select
    End Sub


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Skips printing when the filter leaves no rows, so Current always has a row to read.
        If bsWorkOrders.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim drv As DataRowView = bsWorkOrders.Current

            Dim tmpPrint As New renteZo.printWO
            tmpPrint.PrintWorkOrder(MainConnect, WOConnect, drv.Item("UniqueID"), , , False)
            tmpPrint = Nothing

            Me.Cursor = Cursors.Default

        End If
    End Sub
End Class
