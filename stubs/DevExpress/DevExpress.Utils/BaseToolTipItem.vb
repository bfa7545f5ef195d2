' Stand-in for DevExpress.Utils.BaseToolTipItem: base of the SuperToolTip items.
Namespace DevExpress.Utils
    Public Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property Image As System.Drawing.Image
        Public Property ImageIndex As Integer = -1
        Public Property LeftIndent As Integer
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class
End Namespace
