' Stand-in for DevExpress.XtraBars.BarButtonItem: a clickable bar/menu command.
Namespace DevExpress.XtraBars
    Public Class BarButtonItem
        Inherits BarItem
        Private _down As Boolean
        Public Event DownChanged As ItemClickEventHandler
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager
            Me.Caption = caption
            If manager IsNot Nothing Then manager.Items.Add(Me)
        End Sub
        Public Sub New(manager As BarManager, caption As String, imageIndex As Integer)
            Me.New(manager, caption)
            Me.ImageIndex = imageIndex
        End Sub
        Public Property ButtonStyle As BarButtonStyle
        Public Property ActAsDropDown As Boolean
        Public Property ShortcutKeyDisplayString As String
        Public Property DropDownControl As System.ComponentModel.Component
        Public Property DropDownEnabled As Boolean = True
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer
        Public Property RememberLastCommand As Boolean
        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                _down = value
                For Each t In Shown
                    If TypeOf t Is System.Windows.Forms.ToolStripMenuItem Then CType(t, System.Windows.Forms.ToolStripMenuItem).Checked = value
                    If TypeOf t Is System.Windows.Forms.ToolStripButton Then CType(t, System.Windows.Forms.ToolStripButton).Checked = value
                Next
                RaiseEvent DownChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property
        Protected Overrides Sub OnClick(link As BarItemLink)
            ' Toggles Down on its own, ignoring GroupIndex and AllowAllUp, unlike DevExpress,
            ' where checked buttons sharing a group index act as a radio group.
            If ButtonStyle = BarButtonStyle.Check OrElse ButtonStyle = BarButtonStyle.CheckDropDown Then Down = Not Down
            MyBase.OnClick(link)
        End Sub
    End Class
End Namespace
