' Stand-in for DevExpress.Snap.Extensions.UI.ContextRibbonPageCategoryItem: names a ribbon category shown with a designer context.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ContextRibbonPageCategoryItem
        Public Sub New(category As DevExpress.XtraBars.Ribbon.RibbonPageCategory)
            Me.Category = category
        End Sub
        Public ReadOnly Property Category As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    End Class
End Namespace
