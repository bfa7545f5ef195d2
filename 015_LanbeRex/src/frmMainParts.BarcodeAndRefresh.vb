' Handles the barcode designer button and reloads the inventory form's data. The button opens the
' designer for the current inventory row and stores the resulting image in that row. RefreshData
' refills the inventory table, its child tables and PO items, then refills the quick combos,
' selects the Home ribbon page and calls UpdateDataControl. RefreshPartsCosts and RefreshPartsMove
' each reload one child table and re-filter its binding source to the current part. A load error
' is shown in a message box with the connection string, and the code after the Try still runs.
Imports smcBarcodes
Imports fenraLio
Imports DALTATOPreview

Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub btnBarCodeDesigner_Click(sender As Object, e As EventArgs) Handles btnBarCodeDesigner.Click
        Dim strImagePath As String = AppPath() & "\Default.jpg"

        ' With no inventory rows there is no current row to read, so the click does nothing.
        If bsInventory.Count > 0 Then
            Dim drv As DataRowView
            Dim bcode As clsBarcodes

            If Trim(txtBarcodeText.Text) <> "" Then
                bcode = New clsBarcodes
                drv = bsInventory.Current

                ' The picture is replaced only when the designer returns 1, and any other result
                ' leaves it unchanged.
                If bcode.ShowDesigner(txtBarcodeText.Text, drv("Description").ToString) = 1 Then
                    picBarCode.Image = bcode.BarImage
                    ' Written to the row now: Mono's EndEdit does not read bound controls back on save.
                    picBarCode.DataBindings("Image").WriteValue()
                End If

                bcode = Nothing

            Else
                MessageBox.Show("The barcode text cannot be blank.", "Barcode", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If

        End If
    End Sub

    Private Sub RefreshData()
        Try
            ' If any Fill throws, the Fills after it are skipped, but the combos and
            ' UpdateDataControl below still run.
            taInventory.Fill(MCMainDataSet.Inventory)

            'Fill out sub tables
            taParts_Subs.Fill(MCMainDataSet.Parts_Subs)
            taAttachments.Fill(MCMainDataSet.Attachments)

            taParts_Move.Fill(MCMainDataSet.Parts_Move)
            taPartsAssets.Fill(MCMainDataSet.Parts_Assets)
            taPartsVendors.Fill(MCMainDataSet.Parts_Vendors)

            taSpecial.Fill(MCMainDataSet.Special)
            taParts_Costs.Fill(MCMainDataSet.Parts_Costs)

            taPOItems.Fill(ZalroZaDataSet.POItems)

        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf + vbCrLf + My.Settings.MCMainConnectionString, "RefreshData", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        'Fill quick combos
        FillQuickCombo(Me.cboManufacturer, 3015, False)
        FillQuickCombo(Me.cboClassification, 3010, True)
        FillQuickCombo(Me.cboAccount, 3030, True)
        FillQuickCombo(Me.cboLocation, 3020, True)
        FillQuickCombo(Me.cboStorage, 3025, False)
        FillQuickCombo(Me.cboUnitType, 3035, False)


        ' Setting PictureEdit2 at 5000,5000 places it beyond a form smaller than that size.
        PictureEdit2.Location = New Point(5000, 5000)

        RibbonControl1.SelectedPage = pageHome

        UpdateDataControl()

    End Sub

    Private Sub RefreshPartsCosts()

        Try
            taParts_Costs.Fill(MCMainDataSet.Parts_Costs)

        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf + vbCrLf + My.Settings.MCMainConnectionString, "Load Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If bsInventory.Count > 0 Then
            Dim drv As DataRowView

            drv = bsInventory.Current
            ' Costs link to the part through ParentID, so a current PartCnt of 42 gives the filter
            ' "ParentID = 42".
            bsParts_Costs.Filter = "ParentID = " & drv("PartCnt").ToString

        End If

    End Sub

    Private Sub RefreshPartsMove()

        Try
            taParts_Move.Fill(MCMainDataSet.Parts_Move)

        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf + vbCrLf + My.Settings.MCMainConnectionString, "Load Inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If bsInventory.Count > 0 Then
            Dim drv As DataRowView

            drv = bsInventory.Current
            ' Moves are matched on their own PartCnt column, not on ParentID as costs are.
            bsParts_Move.Filter = "PartCnt = " & drv("PartCnt").ToString

        End If
    End Sub
End Class
