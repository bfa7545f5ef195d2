' Stands in for DevExpress.Spreadsheet.WorksheetView (Worksheet.ActiveView): page orientation and headings.
Namespace DevExpress.Spreadsheet

    Public Class WorksheetView
        Public Property Orientation As PageOrientation = PageOrientation.Portrait
        Public Property ShowHeadings As Boolean = True
        Public Property Zoom As Integer = 100
    End Class

End Namespace
