' Handles the inspections control's ribbon and grid events: filtering the list to records not yet
' generated, previewing and printing the lookup grid, saving its layout or flagging it for reset,
' opening help PDFs, and enabling or hiding ribbon items from the user's rights flags. Saving
' writes the grid layout to the registry at once, whereas reset writes a separate application
' setting and applies nothing until the module starts again.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class ucInspections
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Filter Buttons"
    Private Sub rbFilterNotGenerated_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterNotGenerated.ItemClick
        ' The filter replaces any earlier one, and the column is compared with the text literal
        ' 'False'. The sort then orders the remaining rows by Reference, ascending.
        bsInspections.Filter = "Generated = 'False'"
        bsInspections.Sort = "Reference"
    End Sub
#End Region
#Region "Grid Button Handlers"
    Private Sub rbGridPrint_ItemClick(ByVal sender As System.Object, _
                                    ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        ' The preview is only opened when the grid reports that printing is available. Otherwise
        ' an error message is shown instead.
        If Not gridLookup.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If

        ' Opens the Preview window.
        Me.gridLookup.ShowPrintPreview()
    End Sub

    Private Sub rbGridReset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim msg As String

        msg = "Do you want to reset the Lookup grid to default settings?" & vbNewLine & vbNewLine _
        & "WARNING: Any customization will be lost."

        ' Only Yes stores the marker. Both No and Cancel leave the setting untouched.
        If MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
            ' Nothing is reset now; this only stores a RESET marker, read under "Inspections" at load.
            SaveSetting("Maintenance Coordinator", "Inspections", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub rbGridSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        Dim msg As String

        ' Writes the main view's current layout under regKey, replacing whatever layout was saved
        ' there before.
        gridLookup.MainView.SaveLayoutToRegistry(regKey)
        msg = "The Lookup Grid was saved and will be reapplied on next startup."
        MessageBox.Show(msg, "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub gridLookup_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridLookup.DoubleClick
        ' Switches to the details tab only. The focused grid row is not changed by this handler.
        TabControl.SelectedTabPage = tabDetails
    End Sub
    Private Sub gridLookup_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles gridLookup.MouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            ' Control.MousePosition is in screen coordinates, so the menu opens where the pointer
            ' is.
            GridPopupMenu.ShowPopup(Control.MousePosition)
        End If
    End Sub
#End Region
#Region "Application Help"
    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Safety Management.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex counts from 1, so 2 selects the PDF entry of the filter string.
            .FilterIndex = 2
        End With

        ' Anything other than OK, such as Cancel, launches nothing.
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            LaunchApp(OpenFileDialog.FileName)
        Else
            Exit Sub
        End If
    End Sub
#End Region
#Region "User Rights"
    Private Sub ApplyUserRights()
        ' Administrators skip every change below, so their controls keep whatever state they
        ' already had.
        If Rt_Admin Then Exit Sub
        AllowUpdate = Rt_Edit
        rbDBDelete.Enabled = Rt_Delete
        rbDBAddNew.Enabled = Rt_New
        rbAddNew.Enabled = Rt_New
        ' This line depends on AllowUpdate having been set from Rt_Edit above, so the two lines
        ' must stay in this order.
        rbDBSaveChanges.Enabled = AllowUpdate
        rmPrintOptions.Enabled = Rt_Print
        rbAddNew.Enabled = Rt_New
        rbSaveChanges.Enabled = Rt_Edit
        rgRecords.Visible = Rt_Edit
        rgEdit.Visible = Rt_Edit
        rgRecords.Visible = Rt_Reports
        rbInspectReport.Enabled = Rt_Reports
        rbGridPrint.Enabled = Rt_Print
        rmDatabases.Enabled = Rt_DB
        rbGridSave.Enabled = Rt_Grid
        rbGridReset.Enabled = Rt_Grid
        ' As the last assignment to rgRecords.Visible, this one decides the group's visibility.
        rgRecords.Visible = Rt_Edit
    End Sub
#End Region

End Class
