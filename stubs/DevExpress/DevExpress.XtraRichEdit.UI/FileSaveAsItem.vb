' Stand-in for DevExpress.XtraRichEdit.UI.FileSaveAsItem: a rich-text ribbon command; once its controller
' joins it to a control, a click asks for a file name and saves the control's document there
' (.txt as plain text, .htm/.html as HTML, otherwise RTF).
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileSaveAsItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Friend Property Control As DevExpress.XtraRichEdit.RichEditControl

        Protected Overrides Sub OnClick(link As DevExpress.XtraBars.BarItemLink)
            MyBase.OnClick(link)
            If Control Is Nothing OrElse Not Enabled Then Return
            Using dlg As New System.Windows.Forms.SaveFileDialog
                dlg.Filter = "Rich Text Format (*.rtf)|*.rtf|Plain Text (*.txt)|*.txt|Web Page (*.htm;*.html)|*.htm;*.html"
                If dlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return
                Select Case System.IO.Path.GetExtension(dlg.FileName).ToLowerInvariant()
                    Case ".txt"
                        Control.SaveFile(dlg.FileName, System.Windows.Forms.RichTextBoxStreamType.PlainText)
                    Case ".htm", ".html"
                        System.IO.File.WriteAllText(dlg.FileName, Control.HtmlText)
                    Case Else
                        Control.SaveFile(dlg.FileName, System.Windows.Forms.RichTextBoxStreamType.RichText)
                End Select
            End Using
        End Sub
    End Class
End Namespace
