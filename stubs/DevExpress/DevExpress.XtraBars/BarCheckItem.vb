' Stand-in for DevExpress.XtraBars.BarCheckItem: a bar/menu item with a check state.
Namespace DevExpress.XtraBars
    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Event CheckedChanged As ItemClickEventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                For Each t In Shown
                    If TypeOf t Is System.Windows.Forms.ToolStripMenuItem Then CType(t, System.Windows.Forms.ToolStripMenuItem).Checked = value
                    If TypeOf t Is System.Windows.Forms.ToolStripButton Then CType(t, System.Windows.Forms.ToolStripButton).Checked = value
                Next
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property
        Public Property BindableChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property
        Public Property GroupIndex As Integer
        Public Property CheckBoxVisibility As Integer
        Protected Overrides Sub OnClick(link As BarItemLink)
            ' Toggles alone; GroupIndex is ignored, unlike DevExpress, where check items sharing a
            ' group index act as radio buttons.
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
    End Class
End Namespace
