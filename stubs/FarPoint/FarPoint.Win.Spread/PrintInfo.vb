' Stands in for FarPoint.Win.Spread.PrintInfo (FarPoint Spread): the print settings of a sheet, read by FpSpread.PrintSheet.
Namespace FarPoint.Win.Spread
    Public Class PrintInfo
        Public Property Orientation As PrintOrientation
        Public Property Centering As Centering
        Public Property ShowBorder As Boolean = True
        Public Property ShowColumnHeader As PrintHeader
        Public Property ShowRowHeader As PrintHeader
        Public Property UseSmartPrint As Boolean
        Public Property SmartPrintPagesTall As Integer = 1
        Public Property SmartPrintPagesWide As Integer = 1
        Public Property Header As String = ""
        Public Property Footer As String = ""
        Public Property JobName As String = ""
        Public Property PrintNotes As PrintNotes
        Public Property PrintShapes As Boolean
        Public Property ShowShadows As Boolean
        Public Property ShowGrid As Boolean = True
        Public Property ShowColor As Boolean = True
        Public Property ShowPrintDialog As Boolean
        Public Property AbortMessage As String = ""
        Public Property Preview As Boolean
        Public Property PrintToPdf As Boolean
        Public Property PdfFileName As String = ""
        Public Property Margin As New PrintMargin
    End Class
End Namespace
