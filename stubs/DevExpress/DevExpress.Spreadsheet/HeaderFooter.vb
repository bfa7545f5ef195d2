' Stands in for one page header or footer of DevExpress.Spreadsheet: left, center and right text,
' with the codes &P (page), &N (pages), &A (sheet name), &Z (path) and &F (file name).
Namespace DevExpress.Spreadsheet

    Public Class HeaderFooter
        Public Property Left As String = ""
        Public Property Center As String = ""
        Public Property Right As String = ""
    End Class

End Namespace
