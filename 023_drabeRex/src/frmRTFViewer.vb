''' <summary>
''' Shows a rich-text document read-only; the caller sets RichEdit.RtfText before ShowDialog.
''' </summary>
Public Class frmRTFViewer

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
