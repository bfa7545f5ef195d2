' Stand-in for DevExpress.XtraBars.Docking.DockManager: keeps the form's dock panels and raises Docking before a panel changes side.
Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Event Docking As DockingEventHandler
        Public Event ClosingPanel As DockPanelCancelEventHandler
        Public Event ClosedPanel As DockPanelEventHandler
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Form As System.Windows.Forms.Control
        Public Property MenuManager As Object
        Public Property Images As Object
        Public ReadOnly Property RootPanels As New DockPanelCollection(Me)
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public ReadOnly Property Panels As DockPanelCollection
            Get
                ' Panels is the same collection as RootPanels in this stub, whereas in DevExpress
                ' RootPanels holds only top-level panels and Panels holds every panel.
                Return RootPanels
            End Get
        End Property
        ''' <summary>Raises Docking; False when a handler cancels.</summary>
        Friend Function RaiseDocking(panel As DockPanel, dock As DockingStyle) As Boolean
            Dim e As New DockingEventArgs(panel, dock)
            RaiseEvent Docking(Me, e)
            Return Not e.Cancel
        End Function
        Public Function AddPanel(dock As DockingStyle) As DockPanel
            Dim p As New DockPanel()
            RootPanels.Add(p)
            p.Dock = dock
            If Form IsNot Nothing Then Form.Controls.Add(p)
            Return p
        End Function
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
    ''' <summary>The panels of a DockManager.</summary>
    Public Class DockPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of DockPanel)
        Private ReadOnly _manager As DockManager
        Public Sub New(manager As DockManager)
            _manager = manager
        End Sub
        Public Sub AddRange(panels As DockPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As DockPanel)
            item.Manager = _manager
            MyBase.InsertItem(index, item)
        End Sub
    End Class
End Namespace
