' Stand-in for DevExpress.XtraNavBar.NavBarItem: a command of a navigation bar; a click on one of its links raises LinkClicked.
Namespace DevExpress.XtraNavBar
    Public Class NavBarItem
        Inherits System.ComponentModel.Component
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            _caption = caption
        End Sub
        ''' <summary>The link labels that show this item.</summary>
        Friend ReadOnly Shown As New List(Of System.Windows.Forms.LinkLabel)
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                For Each l In Shown
                    l.Text = value
                Next
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                For Each l In Shown
                    l.Visible = value
                Next
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each l In Shown
                    l.Enabled = value
                Next
            End Set
        End Property
        Public Property Name As String = ""
        ''' <summary>
        ''' Hint and SuperTip are only stored; the link labels get no tooltip from them, whereas
        ''' DevExpress shows them as the link's tooltip.
        ''' </summary>
        Public Property Hint As String = ""
        Public Property SmallImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImage As System.Drawing.Image
        Public Property LargeImage As System.Drawing.Image
        Public Property Tag As Object
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>Clicks the item as the user would.</summary>
        Public Sub PerformClick()
            Dim e As New NavBarLinkEventArgs(New NavBarItemLink(Me))
            RaiseEvent LinkPressed(Me, e)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class
End Namespace
