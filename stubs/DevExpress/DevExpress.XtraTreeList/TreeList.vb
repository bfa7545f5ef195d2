' Stand-in for DevExpress.XtraTreeList.TreeList: an unbound tree with columns, on a WinForms TreeView; each node shows its first value and keeps all values and a Tag.
Namespace DevExpress.XtraTreeList
    Public Class TreeList
        Inherits System.Windows.Forms.TreeView
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' Columns are only kept here: each node shows just its first value, while the real
        ''' TreeList draws a cell for each visible column.
        ''' </summary>
        Public ReadOnly Property Columns As New DevExpress.XtraTreeList.Columns.TreeListColumnCollection()
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior()
        Public ReadOnly Property OptionsLayout As New TreeListOptionsLayout()
        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler
        Private _focused As DevExpress.XtraTreeList.Nodes.TreeListNode

        ''' <summary>
        ''' Read-only here and changed only by selecting a node, while DevExpress's TreeList lets
        ''' callers set FocusedNode.
        ''' </summary>
        Public ReadOnly Property FocusedNode As DevExpress.XtraTreeList.Nodes.TreeListNode
            Get
                Return _focused
            End Get
        End Property

        ''' <summary>Adds a node with the values under parentNode (Nothing: at the root) and returns it.</summary>
        Public Function AppendNode(nodeData As Object, parentNode As DevExpress.XtraTreeList.Nodes.TreeListNode) As DevExpress.XtraTreeList.Nodes.TreeListNode
            Dim node As New DevExpress.XtraTreeList.Nodes.TreeListNode(TryCast(nodeData, Object()))
            If parentNode Is Nothing Then
                Nodes.Add(node)
            Else
                parentNode.Nodes.Add(node)
            End If
            Return node
        End Function

        Public Sub BeginUnboundLoad()
            BeginUpdate()
        End Sub

        Public Sub EndUnboundLoad()
            EndUpdate()
        End Sub

        Protected Overrides Sub OnAfterSelect(e As System.Windows.Forms.TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            Dim old = _focused
            _focused = TryCast(e.Node, DevExpress.XtraTreeList.Nodes.TreeListNode)
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, _focused))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class TreeListOptionsLayout
        Public Property AddNewColumns As Boolean = True
    End Class
End Namespace
