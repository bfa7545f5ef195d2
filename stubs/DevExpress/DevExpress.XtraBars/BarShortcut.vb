' Stand-in for DevExpress.XtraBars.BarShortcut: the key of a bar item.
Namespace DevExpress.XtraBars
    Public Class BarShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As System.Windows.Forms.Keys)
            Me.Key = key
        End Sub
        ''' <summary>
        ''' key2 is ignored here, unlike DevExpress.
        ''' </summary>
        Public Sub New(key1 As System.Windows.Forms.Keys, key2 As System.Windows.Forms.Keys)
            Me.Key = key1
        End Sub
        Public Property Key As System.Windows.Forms.Keys
        Public Shared ReadOnly Property Empty As New BarShortcut()
    End Class
End Namespace
