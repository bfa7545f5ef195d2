' Stands in for C1.C1Preview.Style: the look of a render object or table cell.
Namespace C1.C1Preview
    Public Class Style
        Public Property TextAngle As Single
        Public Property Font As Font = New Font(FontFamily.GenericSansSerif, 10)
        Public Property TextAlignHorz As AlignHorzEnum = AlignHorzEnum.Left
        Public Property TextAlignVert As AlignVertEnum = AlignVertEnum.Top
        Public Property TextColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public ReadOnly Property Borders As New Borders
        Public ReadOnly Property GridLines As New Borders
        Public ReadOnly Property Spacing As New Spacing
        Public Property ImageAlign As ImageAlign

        Public Property FontSize As Single
            Get
                Return Font.Size
            End Get
            Set(value As Single)
                Font = New Font(Font.FontFamily, value, Font.Style)
            End Set
        End Property

        Public Property FontBold As Boolean
            Get
                Return Font.Bold
            End Get
            Set(value As Boolean)
                Font = New Font(Font, If(value, Font.Style Or FontStyle.Bold, Font.Style And Not FontStyle.Bold))
            End Set
        End Property
    End Class
End Namespace
