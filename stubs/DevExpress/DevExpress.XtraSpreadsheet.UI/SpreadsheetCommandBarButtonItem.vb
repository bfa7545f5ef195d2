' Stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem: a spreadsheet ribbon command; a BarButtonItem
' that, given its SpreadsheetControl, runs the command named FileSaveAs (the control's Save As); other commands do nothing.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Public Property CommandName As String = ""
        Public Property SpreadsheetControl As DevExpress.XtraSpreadsheet.SpreadsheetControl
        Protected Overrides Sub OnClick(link As DevExpress.XtraBars.BarItemLink)
            MyBase.OnClick(link)
            If SpreadsheetControl IsNot Nothing AndAlso CommandName = "FileSaveAs" Then SpreadsheetControl.SaveDocumentAs()
        End Sub
    End Class
End Namespace
