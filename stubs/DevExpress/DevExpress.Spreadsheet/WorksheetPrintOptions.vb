' Stands in for DevExpress.Spreadsheet.WorksheetPrintOptions (Worksheet.PrintOptions).
Namespace DevExpress.Spreadsheet

    Public Class WorksheetPrintOptions
        Public Property PrintGridlines As Boolean
    End Class

End Namespace
