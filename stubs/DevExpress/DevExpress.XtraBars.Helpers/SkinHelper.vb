' Stand-in for DevExpress.XtraBars.Helpers.SkinHelper: fills a sub-menu with the skins; picking one sets the default look and feel's skin.
Namespace DevExpress.XtraBars.Helpers
    Public Class SkinHelper
        ''' <summary>The skin names the suite's forms use.</summary>
        Private Shared ReadOnly SkinNames As String() = {"DevExpress Style", "Office 2010 Blue", "Blue"}

        Public Shared Sub InitSkinPopupMenu(ByVal menu As BarLinkContainerItem)
            For Each skin As String In SkinNames
                Dim item As New BarCheckItem With {.Caption = skin, .Checked = (skin = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)}
                AddHandler item.ItemClick, Sub(sender, e) DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = skin
                AddHandler DevExpress.LookAndFeel.UserLookAndFeel.Default.StyleChanged, Sub(sender, e) item.Checked = (skin = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
                menu.AddItem(item)
            Next
        End Sub
    End Class
End Namespace
