''' <summary>
''' Declares the form; this part of the class adds no members or handlers.
''' </summary>
Public Class frmImportMain

End Class
