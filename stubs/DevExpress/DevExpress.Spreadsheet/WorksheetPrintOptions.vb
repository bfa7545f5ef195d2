' Stands in for DevExpress.Spreadsheet.WorksheetPrintOptions (Worksheet.PrintOptions).
Namespace DevExpress.Spreadsheet

    Public Class WorksheetPrintOptions
        Public Property PrintGridlines As Boolean
        Public Property PrintHeadings As Boolean
        Public Property BlackAndWhite As Boolean
        Public Property FitToPage As Boolean
        Public Property FitToHeight As Integer = 1
        Public Property FitToWidth As Integer = 1
    End Class

End Namespace
