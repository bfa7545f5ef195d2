' DevExpress form that keeps six distinct database codes, one through six, and builds its
' designer-defined controls when constructed.
Imports Microsoft.Win32

Partial Public Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

#Region " LOAD THE DATABASES "

   Private dbMain As Short = 1
   Private dbWork As Short = 2
   Private dbBuy As Short = 3
   Private dbMy As Short = 4
   Private dbIssues As Short = 5
   Private dbSafety As Short = 6

#End Region

   Public Sub New()
      InitializeComponent()
   End Sub

End Class
