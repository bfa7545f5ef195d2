Partial Class frmRichEditor

    ''' <summary>
    ''' Save and Close returns OK; the caller reads RichEdit.RtfText afterwards, so the form is only
    ''' hidden.
    ''' </summary>
    Private Sub rbSaveClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveClose.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub rbCancel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
