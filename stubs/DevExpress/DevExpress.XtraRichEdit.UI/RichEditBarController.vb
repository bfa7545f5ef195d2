' Stand-in for DevExpress.XtraRichEdit.UI.RichEditBarController: joins the rich-text ribbon items to their
' RichEditControl; the stand-in keeps both and runs no formatting commands.
Namespace DevExpress.XtraRichEdit.UI
    Public Class RichEditBarController
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property BarItems As New List(Of DevExpress.XtraBars.BarItem)
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
