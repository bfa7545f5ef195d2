' Stand-in for DevExpress.Snap.Extensions.SnapBarController: joins the designer ribbon items to the designer; its Save As item saves the designer's document.
Namespace DevExpress.Snap.Extensions
    Public Class SnapBarController
        Inherits DevExpress.XtraBars.Commands.ControlCommandBarControllerBase(Of DevExpress.XtraRichEdit.RichEditControl, DevExpress.XtraRichEdit.Commands.RichEditCommandId)
        Public ReadOnly Property ContextPageCategories As New System.Collections.ObjectModel.Collection(Of DevExpress.Snap.Extensions.UI.ContextRibbonPageCategoryItem)
        Public Property RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property SnapDockManager As SnapDockManager
        Protected Overrides Sub JoinItems()
            For Each item In BarItems.OfType(Of DevExpress.XtraRichEdit.UI.FileSaveAsItem)()
                item.Control = Control
            Next
        End Sub
    End Class
End Namespace
