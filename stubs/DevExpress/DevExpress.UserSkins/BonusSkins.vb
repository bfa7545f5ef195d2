' Stand-in for DevExpress.UserSkins.BonusSkins: registers the extra skins; skins only style, so there is nothing to load.
Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace
