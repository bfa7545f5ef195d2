' Stand-in for DevExpress.XtraEditors.MarqueeProgressBarControl: a WinForms ProgressBar in marquee style.
Namespace DevExpress.XtraEditors
    Public Class MarqueeProgressBarControl
        Inherits System.Windows.Forms.ProgressBar
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub
        ''' <summary>
        ''' Nothing reads Properties, so its settings never change the bar.
        ''' </summary>
        Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Public Property EditValue As Object
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
