' Stand-in for DevExpress.XtraEditors.NavigatorButtonBase: one button of a DataNavigator.
Namespace DevExpress.XtraEditors
    Public Class NavigatorButtonBase
        Public Sub New(type As DevExpress.XtraEditors.NavigatorButtonType)
            ButtonType = type
        End Sub
        Public ReadOnly Property ButtonType As DevExpress.XtraEditors.NavigatorButtonType
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Hint As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property Tag As Object
    End Class
End Namespace
