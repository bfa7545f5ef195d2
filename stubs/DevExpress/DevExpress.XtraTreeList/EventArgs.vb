' Stand-in for the event arguments and handlers of DevExpress.XtraTreeList: the focused node change of a TreeList.
Namespace DevExpress.XtraTreeList
    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    Public Class FocusedNodeChangedEventArgs
        Inherits System.EventArgs
        Public ReadOnly Property OldNode As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public ReadOnly Property Node As DevExpress.XtraTreeList.Nodes.TreeListNode
        Public Sub New(oldNode As DevExpress.XtraTreeList.Nodes.TreeListNode, node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub
    End Class
End Namespace
