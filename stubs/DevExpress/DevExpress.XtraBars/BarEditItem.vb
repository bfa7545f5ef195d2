' Stand-in for DevExpress.XtraBars.BarEditItem: a bar item holding an editor value; shown as its caption and value.
Namespace DevExpress.XtraBars
    Public Class BarEditItem
        Inherits BarItem
        Private _editValue As Object
        Public Event EditValueChanged As EventHandler
        Public Event ShowingEditor As ItemCancelEventHandler
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditHeight As Integer
        Public Property EditWidth As Integer
        Public Property CanOpenEdit As Boolean = True
        Public Property CaptionAlignment As DevExpress.Utils.HorzAlignment
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(_editValue, value) Then Return
                _editValue = value
                For Each t In Shown
                    t.Text = ShownText()
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Private Function ShownText() As String
            If _editValue Is Nothing OrElse IsDBNull(_editValue) Then Return Caption
            Return If(Caption = "", "", Caption & " ") & _editValue.ToString()
        End Function
        ''' <summary>
        ''' Shows a menu item or label reading caption and value, not the Edit editor DevExpress
        ''' shows, so the value cannot be edited here and ShowingEditor is never raised.
        ''' </summary>
        Public Overrides Function CreateStripItem(inMenu As Boolean, images As System.Windows.Forms.ImageList) As System.Windows.Forms.ToolStripItem
            Dim t As System.Windows.Forms.ToolStripItem = If(inMenu, CType(New System.Windows.Forms.ToolStripMenuItem(), System.Windows.Forms.ToolStripItem), New System.Windows.Forms.ToolStripLabel())
            Track(t, images)
            t.Text = ShownText()
            Return t
        End Function
    End Class
    Public Class ItemCancelEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class
    Public Delegate Sub ItemCancelEventHandler(sender As Object, e As ItemCancelEventArgs)
End Namespace
