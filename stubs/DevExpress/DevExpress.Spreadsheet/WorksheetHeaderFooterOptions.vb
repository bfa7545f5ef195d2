' Stands in for DevExpress.Spreadsheet.WorksheetHeaderFooterOptions (Worksheet.HeaderFooterOptions):
' the first page's header and footer.
Namespace DevExpress.Spreadsheet

    Public Class WorksheetHeaderFooterOptions
        Public Property DifferentFirst As Boolean
        Public ReadOnly Property FirstHeader As New HeaderFooter
        Public ReadOnly Property FirstFooter As New HeaderFooter
    End Class

End Namespace
