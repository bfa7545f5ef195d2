' Stands in for DevExpress.XtraEditors.LabelControl (DevExpress WinForms): a plain WinForms Label.
Namespace DevExpress.XtraEditors
    Public Class LabelControl
        Inherits System.Windows.Forms.Label
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property StyleController As Object
        ''' <summary>
        ''' These size-mode, line, HTML and tooltip settings are only stored; the Label ignores
        ''' them.
        ''' </summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
        Public Property LineVisible As Boolean
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property ShowLineShadow As Boolean
        Public Property AllowHtmlString As Boolean
        Public Property ToolTip As String
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
    End Class
End Namespace
