' Stand-in for DevExpress.XtraPrinting.IPrintable: something a printable link can render; it hands the link its pages as a PrintDocument.
Namespace DevExpress.XtraPrinting
    Public Interface IPrintable
        Function CreatePrintDocument() As System.Drawing.Printing.PrintDocument
    End Interface
End Namespace
