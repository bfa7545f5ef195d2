' Stand-in for DevExpress.Utils.KeyShortcut: a key combination.
Namespace DevExpress.Utils
    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As System.Windows.Forms.Keys)
            Me.Key = key
        End Sub
        Public Property Key As System.Windows.Forms.Keys
        Public Shared ReadOnly Property Empty As New KeyShortcut()
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Key <> System.Windows.Forms.Keys.None
            End Get
        End Property
    End Class
End Namespace
