' Stand-in for DevExpress.XtraSpreadsheet.ISpreadsheetControl: what a spreadsheet control offers its dialogs, its document.
Namespace DevExpress.XtraSpreadsheet
    Public Interface ISpreadsheetControl
        ReadOnly Property Document As DevExpress.Spreadsheet.IWorkbook
    End Interface
End Namespace
