' Stand-in for DevExpress.Utils.DefaultToolTipController: the form-wide tooltip component; its per-control settings only style, so nothing is kept.
Namespace DevExpress.Utils
    Public Class DefaultToolTipController
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub SetAllowHtmlText(control As System.Windows.Forms.Control, value As DefaultBoolean)
        End Sub
    End Class
End Namespace
