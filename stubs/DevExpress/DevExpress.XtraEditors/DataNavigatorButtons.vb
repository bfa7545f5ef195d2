' Stand-in for DevExpress.XtraEditors.DataNavigatorButtons: the buttons of a DataNavigator.
Namespace DevExpress.XtraEditors
    Public Class DataNavigatorButtons
        Inherits NavigatorButtons
    End Class
End Namespace
