' Stand-in for DevExpress.XtraLayout.LayoutControlItem: a layout cell holding one control and its caption.
Namespace DevExpress.XtraLayout
    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Implements System.Windows.Forms.IBindableComponent
        Public Sub New()
        End Sub
        Public Sub New(layout As LayoutControl, control As System.Windows.Forms.Control)
            Me.Owner = layout
            Me.Control = control
        End Sub
        Public Property Control As System.Windows.Forms.Control
        Public Property SizeConstraintsType As SizeConstraintsType
        ''' <summary>
        ''' MinSize, MaxSize and SizeConstraintsType are only stored here and bound nothing, unlike
        ''' DevExpress, where a Custom constraint limits the item's size.
        ''' </summary>
        Public Property MaxSize As System.Drawing.Size
        Public Property MinSize As System.Drawing.Size
        Public Property TextAlignMode As TextAlignModeItem
        Public Property ControlAlignment As System.Drawing.ContentAlignment
        Public Property ImageOptions As Object
        ''' <summary>Redraws the item (its caption may have changed): the layout control draws the caption.</summary>
        Public Sub Update()
            If Control IsNot Nothing AndAlso Control.Parent IsNot Nothing Then Control.Parent.Invalidate()
        End Sub
        ' The caption can be bound to a data source (e.g. Text to a column of a BindingSource).
        Private _bindings As System.Windows.Forms.ControlBindingsCollection
        Private _bindingContext As System.Windows.Forms.BindingContext
        Public ReadOnly Property DataBindings As System.Windows.Forms.ControlBindingsCollection Implements System.Windows.Forms.IBindableComponent.DataBindings
            Get
                If _bindings Is Nothing Then _bindings = New System.Windows.Forms.ControlBindingsCollection(Me)
                Return _bindings
            End Get
        End Property
        Public Property BindingContext As System.Windows.Forms.BindingContext Implements System.Windows.Forms.IBindableComponent.BindingContext
            Get
                If _bindingContext Is Nothing Then _bindingContext = New System.Windows.Forms.BindingContext()
                Return _bindingContext
            End Get
            Set(value As System.Windows.Forms.BindingContext)
                _bindingContext = value
            End Set
        End Property
    End Class
    Public Enum SizeConstraintsType
        [Default] = 0
        SupportHorzAlignment = 1
        Custom = 2
    End Enum
    Public Enum TextAlignModeItem
        UseParentOptions = 0
        AutoSize = 1
        CustomSize = 2
    End Enum
End Namespace
