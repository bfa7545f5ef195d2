' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemTextEdit: text editor settings (mask, length, password, casing).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Private _passwordChar As Char = ChrW(0)
        Private _useSystemPasswordChar As Boolean
        Private _casing As CharacterCasing = CharacterCasing.Normal
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties()
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                Changed()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                Changed()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value
                Changed()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value
                Changed()
            End Set
        End Property
        Public Property AutoComplete As Boolean
        Public Property ValidateOnEnterKey As Boolean
        Public Property HideSelection As Boolean = True
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
    End Class
End Namespace
