' Stand-in for DevExpress.Utils.ToolTipController: a component holding tooltip options.
Namespace DevExpress.Utils
    ''' <summary>
    ''' Only keeps options; unlike the library's controller, it never shows a tooltip.
    ''' </summary>
    Public Class ToolTipController
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property AllowHtmlText As Boolean
        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
        Public Property ToolTipType As ToolTipType
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceTitle As New AppearanceObject()
    End Class
    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
        Flyout = 3
    End Enum
End Namespace
