' Stand-in for DevExpress.XtraPrinting.PrintableComponentLink: renders its IPrintable component and shows it in a WinForms print preview.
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
            Using dlg As New System.Windows.Forms.PrintPreviewDialog With {.Document = _document}
                dlg.ShowDialog()
            End Using
        End Sub
    End Class
End Namespace
