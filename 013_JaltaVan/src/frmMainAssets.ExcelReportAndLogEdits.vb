' Runs the asset report wizard from the ribbon and builds an assets report from its result, and
' switches the history log editor between editable and locked states.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Layout
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab
Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub rbExcelReportWizard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbExcelReportWizard.ItemClick
        If frmAssetWizard.ShowDialog = DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            SSAssetsReport(CType(frmAssetWizard.Tag, String), "Assets Report")
        End If
        ' The wizard is disposed and the cursor reset whether the dialog was accepted or
        ' cancelled.
        frmAssetWizard.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Append follows AllowAdd, which defaults to True, so adding entries stays available even when
    ''' Allow is False.
    ''' </summary>
    Private Sub EnableLogEdits(ByVal Allow As Boolean, Optional ByVal AllowAdd As Boolean = True)
        With dataHistory.Buttons
            .CancelEdit.Enabled = Allow
            .EndEdit.Enabled = Allow
            .Remove.Enabled = Allow
            .Append.Enabled = AllowAdd
        End With

        CType(memoHistoryDetails.Properties, RepositoryItem).ReadOnly = Not Allow
        dateHistory.Enabled = Allow
        btnEditHistory.Enabled = Allow
    End Sub

End Class
