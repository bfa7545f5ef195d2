' Stand-in for DevExpress.Utils.SuperToolTip: a tooltip made of title and text items; its text is the items joined by lines.
Namespace DevExpress.Utils
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection()
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedTooltipWidth As Boolean
        Public Property MaxWidth As Integer
        Public Overrides Function ToString() As String
            Return String.Join(vbCrLf, Items.Where(Function(i) Not TypeOf i Is ToolTipSeparatorItem).Select(Function(i) i.Text))
        End Function
    End Class
End Namespace
