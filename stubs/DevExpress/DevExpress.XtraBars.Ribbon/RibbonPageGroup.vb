' Stand-in for DevExpress.XtraBars.Ribbon.RibbonPageGroup: a captioned group of items on a ribbon page.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroup
        Inherits System.ComponentModel.Component
        ''' <summary>
        ''' Nothing in this class raises it, and only the declaring class can, unlike DevExpress,
        ''' where clicking the group's caption button does.
        ''' </summary>
        Public Event CaptionButtonClick As RibbonPageGroupEventHandler
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Text As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property ShowCaptionButton As Boolean = True
        Public Property AllowMinimize As Boolean = True
        Public Property AllowTextClipping As Boolean = True
        Public Property Glyph As System.Drawing.Image
        Public Property ImageIndex As Integer = -1
        Public Property KeyTip As String = ""
        Public Property Tag As Object
        Public Property ItemsLayout As RibbonPageGroupItemsLayout
        Public Property MergeOrder As Integer
        Public ReadOnly Property ItemLinks As New DevExpress.XtraBars.BarItemLinkCollection()
        Public Property Page As RibbonPage
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
    End Class
End Namespace
