' Stands in for C1.C1Preview.ImageAlign: how an image fills its place (a value type: a declared
' variable is usable without New).
Namespace C1.C1Preview
    Public Structure ImageAlign
        Public Property KeepAspectRatio As Boolean
        Public Property StretchHorz As Boolean
        Public Property StretchVert As Boolean
    End Structure
End Namespace
