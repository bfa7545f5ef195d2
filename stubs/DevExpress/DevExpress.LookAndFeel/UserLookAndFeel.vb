' Stand-in for DevExpress.LookAndFeel.UserLookAndFeel: the skin settings of a control; the skin only styles, so it is kept as a name.
Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel()
        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property
        Private _skinName As String = "DevExpress Style"
        Public Event StyleChanged As EventHandler
        Public Property SkinName As String
            Get
                Return _skinName
            End Get
            Set(value As String)
                _skinName = value
                RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        ''' <summary>
        ''' Returns this object's own name even when UseDefaultLookAndFeel is on, unlike DevExpress,
        ''' which then reports the default skin.
        ''' </summary>
        Public ReadOnly Property ActiveSkinName As String
            Get
                Return _skinName
            End Get
        End Property
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
        End Sub
        Public Sub SetDefaultStyle()
            _skinName = "DevExpress Style"
        End Sub
    End Class
End Namespace
