' Stand-in for DevExpress.Skins.SkinManager: registers the skin assemblies; skins only style, so nothing is loaded.
Namespace DevExpress.Skins
    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager()
        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property
        Public Shared Sub EnableFormSkins()
        End Sub
        Public Shared Sub EnableMdiFormSkins()
        End Sub
        Public Sub RegisterAssembly(asm As System.Reflection.Assembly)
        End Sub
    End Class
End Namespace
