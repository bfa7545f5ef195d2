' Stand-in for DevExpress.XtraBars.Alerter.AlertInfo: caption and text of an alert window.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertInfo
        Public Sub New(caption As String, text As String)
            Me.Caption = caption
            Me.Text = text
        End Sub
        Public Sub New(caption As String, text As String, image As System.Drawing.Image)
            Me.New(caption, text)
            Me.Image = image
        End Sub
        Public Property Caption As String
        Public Property Text As String
        Public Property Image As System.Drawing.Image
        Public Property Tag As Object
    End Class
End Namespace
