' Stand-in for DevExpress.XtraRichEdit.Model.BorderInfo: the settings of a table border (kept, not drawn).
Namespace DevExpress.XtraRichEdit.Model
    Public Class BorderInfo
        Public Property Color As System.Drawing.Color
        Public Property Frame As Boolean
        Public Property Offset As Integer
        Public Property Shadow As Boolean
        Public Property Style As BorderLineStyle
        Public Property Width As Integer
    End Class
End Namespace
