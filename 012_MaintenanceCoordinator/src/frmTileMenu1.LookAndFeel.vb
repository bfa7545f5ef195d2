' Saves the skin name currently set on DefaultLookAndFeel1 as a per-user application setting.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Partial Public Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SaveLookFeel()
        Dim CurrentSkin As String = DefaultLookAndFeel1.LookAndFeel.SkinName.ToString
        ' SaveSetting writes to the current user's registry, overwriting any earlier value under
        ' the same section and key.
        SaveSetting("Maintenance Coordinator", "LookandFeel", "Skin", CurrentSkin)
    End Sub

End Class
