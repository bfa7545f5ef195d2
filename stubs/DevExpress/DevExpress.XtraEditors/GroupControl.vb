' Stand-in for DevExpress.XtraEditors.GroupControl: a captioned panel (WinForms GroupBox) hosting its controls.
Namespace DevExpress.XtraEditors
    Public Class GroupControl
        Inherits System.Windows.Forms.GroupBox
        Implements System.ComponentModel.ISupportInitialize
        Private _showCaption As Boolean = True
        Private _caption As String = ""
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' AppearanceCaption, BorderStyle, CaptionLocation and both images are only stored here,
        ''' while DevExpress GroupControl draws with them.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property CaptionLocation As DevExpress.Utils.Locations
        Public Property CaptionImage As System.Drawing.Image
        Public Property ContentImage As System.Drawing.Image
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                MyBase.Text = If(value, _caption, "")
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                MyBase.Text = If(_showCaption, value, "")
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
