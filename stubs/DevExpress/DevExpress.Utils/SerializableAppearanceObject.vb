' Stand-in for DevExpress.Utils.SerializableAppearanceObject: an appearance kept by editor buttons.
Namespace DevExpress.Utils
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class
End Namespace
