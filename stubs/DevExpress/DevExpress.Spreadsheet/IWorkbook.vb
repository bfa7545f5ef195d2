' Stands in for DevExpress.Spreadsheet.IWorkbook: the document of a spreadsheet control.
Namespace DevExpress.Spreadsheet

    Public Interface IWorkbook
        ''' <summary>
        ''' A plain List here, where DevExpress gives a WorksheetCollection.
        ''' </summary>
        ReadOnly Property Worksheets As List(Of Worksheet)
        Sub SaveDocument(fileName As String, format As DocumentFormat)
        Sub SaveDocument(stream As IO.Stream, format As DocumentFormat)
        Sub CreateNewDocument()
        Sub LoadDocument(stream As IO.Stream, format As DocumentFormat)
        Sub ExportToPdf(stream As IO.Stream)
        Sub ExportToHtml(stream As IO.Stream, sheetIndex As Integer)
    End Interface

End Namespace
