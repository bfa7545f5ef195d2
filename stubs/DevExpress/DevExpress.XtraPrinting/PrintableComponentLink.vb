' Stand-in for DevExpress.XtraPrinting.PrintableComponentLink: renders its IPrintable component and shows it in a print preview (a worksheet in the spreadsheet's page window).
Namespace DevExpress.XtraPrinting
    Public Class PrintableComponentLink
        Inherits System.ComponentModel.Component
        Private _document As System.Drawing.Printing.PrintDocument
        Public Sub New(ps As PrintingSystem)
            PrintingSystem = ps
        End Sub
        Public ReadOnly Property PrintingSystem As PrintingSystem
        Public Property Component As IPrintable
        Public Sub CreateDocument()
            _document = Component.CreatePrintDocument()
        End Sub
        Public Sub ShowPreviewDialog()
            If _document Is Nothing Then CreateDocument()
            ' A worksheet is previewed in the spreadsheet's own page window, which needs no printer.
            Dim sheet = TryCast(_document, DevExpress.XtraSpreadsheet.SpreadsheetControl.WorksheetPrinter)
            If sheet IsNot Nothing Then
                Using dlg As New DevExpress.XtraSpreadsheet.SpreadsheetControl.PreviewForm(sheet)
                    dlg.ShowDialog()
                End Using
                Return
            End If
            Using dlg As New System.Windows.Forms.PrintPreviewDialog With {.Document = _document}
                dlg.ShowDialog()
            End Using
        End Sub
    End Class
End Namespace
