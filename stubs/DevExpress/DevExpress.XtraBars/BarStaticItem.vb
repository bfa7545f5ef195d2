' Stand-in for DevExpress.XtraBars.BarStaticItem: a text shown in a bar or status bar.
Namespace DevExpress.XtraBars
    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As System.Drawing.StringAlignment
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
        Public Property AllowRightClickInMenu As Boolean = True
        Public Overrides Function CreateStripItem(inMenu As Boolean, images As System.Windows.Forms.ImageList) As System.Windows.Forms.ToolStripItem
            Dim t As System.Windows.Forms.ToolStripItem
            If inMenu Then
                t = New System.Windows.Forms.ToolStripMenuItem(Caption)
            Else
                Dim l As New System.Windows.Forms.ToolStripStatusLabel(Caption)
                ' Only Spring is honoured here; None sizes the label to its content instead of to
                ' the fixed Width that DevExpress uses.
                l.Spring = (AutoSize = BarStaticItemSize.Spring)
                t = l
            End If
            Track(t, images)
            AddHandler t.Click, Sub() OnClick(New BarItemLink(Me))
            Return t
        End Function
    End Class
End Namespace
