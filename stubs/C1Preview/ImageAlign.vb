' Stands in for C1.C1Preview.ImageAlign: how an image fills its place.
Namespace C1.C1Preview
    Public Class ImageAlign
        Public Property KeepAspectRatio As Boolean = True
        Public Property StretchHorz As Boolean
        Public Property StretchVert As Boolean
    End Class
End Namespace
