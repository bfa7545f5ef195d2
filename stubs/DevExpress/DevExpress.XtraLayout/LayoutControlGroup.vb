' Stand-in for DevExpress.XtraLayout.LayoutControlGroup: a group of layout items (the root or a captioned group).
Namespace DevExpress.XtraLayout
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public Sub New()
            Items = New LayoutItemCollection(Me)
        End Sub
        Public ReadOnly Property Items As LayoutItemCollection
        Public Property AllowCustomizeChildren As Boolean = True
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean
        Public Property ExpandButtonVisible As Boolean
        Public Property ExpandButtonLocation As DevExpress.Utils.GroupElementLocation
        Public Property ButtonPaintStyle As DevExpress.XtraEditors.ButtonPaintStyle
        Public Property TextCollapseStyle As DevExpress.Utils.TextCollapseStyle
        Private _enabled As Boolean = True
        ' Enabled: enables or disables the controls of the group's items.
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each it As BaseLayoutItem In Items
                    If TypeOf it Is LayoutControlItem AndAlso CType(it, LayoutControlItem).Control IsNot Nothing Then CType(it, LayoutControlItem).Control.Enabled = value
                    If TypeOf it Is LayoutControlGroup Then CType(it, LayoutControlGroup).Enabled = value
                Next
            End Set
        End Property
        ''' <summary>
        ''' Expanded is only stored here and hides no item controls, whereas a collapsed group in
        ''' DevExpress hides its content.
        ''' </summary>
        Public Property Expanded As Boolean = True
        Public Property AllowHide As Boolean = True
        Public Property DefaultLayoutType As Integer
        Public ReadOnly Property AppearanceGroup As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public Function AddItem() As LayoutControlItem
            Dim i As New LayoutControlItem()
            Items.Add(i)
            Return i
        End Function
        Public Function AddItem(text As String, control As System.Windows.Forms.Control) As LayoutControlItem
            Dim i As New LayoutControlItem() With {.Text = text, .Control = control}
            Items.Add(i)
            Return i
        End Function
        Public Function AddGroup() As LayoutControlGroup
            Dim g As New LayoutControlGroup()
            Items.Add(g)
            Return g
        End Function
        ''' <summary>
        ''' BeginUpdate and EndUpdate do nothing in this stub; in DevExpress they pause and then
        ''' resume the layout's recalculation while items change.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class
    ''' <summary>Caption options of a group's items.</summary>
    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer
        Public Property TextAlignMode As Integer
    End Class
    ''' <summary>The items of a layout group.</summary>
    Public Class LayoutItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)
        Private ReadOnly _group As LayoutControlGroup
        Public Sub New(group As LayoutControlGroup)
            _group = group
        End Sub
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            item.Parent = _group
            MyBase.InsertItem(index, item)
        End Sub
    End Class
End Namespace
