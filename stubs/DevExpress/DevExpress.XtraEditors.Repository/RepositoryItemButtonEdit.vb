' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit: button editor settings (buttons, text editing style, ButtonClick).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _textEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles
        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        Public Event ButtonPressed As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() Changed()
        End Sub
        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection()
        Public Property ButtonsStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property CloseUpKey As DevExpress.Utils.KeyShortcut
        Public Property PopupBorderStyle As DevExpress.XtraEditors.Controls.PopupBorderStyles
        Public Property TextEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As DevExpress.XtraEditors.Controls.TextEditStyles)
                _textEditStyle = value
                Changed()
            End Set
        End Property
        ''' <summary>
        ''' This stub fires ButtonPressed and ButtonClick back to back, whereas the library fires
        ''' ButtonPressed on mouse down and ButtonClick on the completed click.
        ''' </summary>
        Friend Sub RaiseButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class
End Namespace
