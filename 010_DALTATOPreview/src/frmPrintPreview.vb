''' <summary>
''' The preview window of daltatoPreview: holds the document being shown, the preview control that
''' shows it, its Print button and the save dialog used to export it.
''' </summary>
Public Class frmPrintPreview
    Inherits System.Windows.Forms.Form

    Friend C1PrintDocument1 As C1.C1Preview.C1PrintDocument
    Friend WithEvents C1PrintPreviewControl1 As C1.Win.C1Preview.C1PrintPreviewControl
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog

    Public Sub New()
        C1PrintDocument1 = New C1.C1Preview.C1PrintDocument
        C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl
        SaveDialog = New System.Windows.Forms.SaveFileDialog
        C1PrintPreviewControl1.Dock = DockStyle.Fill
        C1PrintPreviewControl1.Document = C1PrintDocument1
        Controls.Add(C1PrintPreviewControl1)
        Dim bar As New System.Windows.Forms.ToolStrip
        bar.Items.Add("Print", Nothing, AddressOf Print_Click)
        Controls.Add(bar)
        Text = "Print Preview"
        Size = New Size(800, 600)
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>Prints the document shown on the printer chosen in the print dialog.</summary>
    Private Sub Print_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            C1PrintDocument1.PrintDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
