' Stand-in for DevExpress.XtraEditors.XtraUserControl: a plain WinForms UserControl.
Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' This control applies no skin.
    ''' </summary>
    Public Class XtraUserControl
        Inherits System.Windows.Forms.UserControl
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
