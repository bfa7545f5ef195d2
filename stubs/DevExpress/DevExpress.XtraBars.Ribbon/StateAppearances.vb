' Stand-in for DevExpress.XtraBars.Ribbon.StateAppearances: the looks of an element in its normal, hovered and pressed states; kept only.
Namespace DevExpress.XtraBars.Ribbon
    Public Class StateAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
