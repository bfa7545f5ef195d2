' Stand-in for DevExpress.XtraLayout.BaseLayoutItem: an item of a layout (position, size, caption).
Namespace DevExpress.XtraLayout
    Public Class BaseLayoutItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Friend Sub RaiseClick(doubleClick As Boolean)
            If doubleClick Then RaiseEvent DoubleClick(Me, EventArgs.Empty) Else RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Name As String = ""
        Private _text As String = ""
        ' A caption set by the code or its binding is drawn anew.
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                ' Only a LayoutControlItem is redrawn when its caption changes; on other items the
                ' caption is just stored.
                If TypeOf Me Is LayoutControlItem Then DirectCast(Me, LayoutControlItem).Update()
            End Set
        End Property
        Public Property CustomizationFormText As String = ""
        Public Property Location As System.Drawing.Point
        ''' <summary>
        ''' Location and Size are only stored here, and changing them moves nothing, unlike
        ''' DevExpress, where resizing an item reflows the layout.
        ''' </summary>
        Public Property Size As System.Drawing.Size
        Public Property TextSize As System.Drawing.Size
        Public Property TextVisible As Boolean = True
        Public Property TextToControlDistance As Integer
        Public Property TextLocation As DevExpress.Utils.Locations
        Public Property AllowHotTrack As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property Visibility As LayoutVisibility = LayoutVisibility.Always
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding
        Public Property Spacing As DevExpress.XtraLayout.Utils.Padding
        Public Property Parent As LayoutControlGroup
        Public Property Owner As LayoutControl
        Public Property Tag As Object
        Public ReadOnly Property AppearanceItemCaption As New DevExpress.Utils.AppearanceObject()
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New System.Drawing.Size(value, Size.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New System.Drawing.Size(Size.Width, value)
            End Set
        End Property
    End Class
    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum
End Namespace
