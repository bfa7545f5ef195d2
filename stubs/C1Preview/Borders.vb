' Stands in for C1.C1Preview.Borders, the borders of a style (also used for a table's grid lines).
Namespace C1.C1Preview
    Public Class Borders
        Public Property Top As LineDef
        Public Property Bottom As LineDef
        Public Property Left As LineDef
        Public Property Right As LineDef
        Public Property Horz As LineDef
        Public Property Vert As LineDef

        Public WriteOnly Property All As LineDef
            Set(value As LineDef)
                Top = value : Bottom = value : Left = value : Right = value : Horz = value : Vert = value
            End Set
        End Property
    End Class
End Namespace
