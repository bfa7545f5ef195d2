' Stand-in for DevExpress.XtraBars.Docking.DockPanel: a captioned panel docked at a form edge, hosting its ControlContainer.
Namespace DevExpress.XtraBars.Docking
    Public Class DockPanel
        Inherits System.Windows.Forms.Panel
        Private _dock As DockingStyle = DockingStyle.Left
        Private ReadOnly _caption As New System.Windows.Forms.Label() With {.Dock = System.Windows.Forms.DockStyle.Top, .Height = 20, .TextAlign = System.Drawing.ContentAlignment.MiddleLeft, .BackColor = System.Drawing.SystemColors.ActiveCaption, .ForeColor = System.Drawing.SystemColors.ActiveCaptionText}
        Private _visibility As DockVisibility = DockVisibility.Visible
        Public Event ClosingPanel As DockPanelCancelEventHandler
        Public Event ClosedPanel As DockPanelEventHandler
        Public Sub New()
            Controls.Add(_caption)
            MyBase.Dock = System.Windows.Forms.DockStyle.Left
        End Sub
        Public Property ID As Guid
        Public Property OriginalSize As System.Drawing.Size
        Public Property FloatLocation As System.Drawing.Point
        Public Property FloatSize As System.Drawing.Size
        Public Property FloatVertical As Boolean
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Property Image As System.Drawing.Image
        Public Property Hint As String = ""
        Public Property TabText As String = ""
        Public Property Manager As DockManager
        Public ReadOnly Property Options As New DockPanelOptions()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ControlContainer As ControlContainer
            Get
                Return Controls.OfType(Of ControlContainer)().FirstOrDefault()
            End Get
        End Property
        Public Overrides Property Text As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot _caption Then _caption.SendToBack()
        End Sub
        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                If Manager IsNot Nothing AndAlso Not Manager.RaiseDocking(Me, value) Then Return
                _dock = value
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = System.Windows.Forms.DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = System.Windows.Forms.DockStyle.Bottom
                    Case DockingStyle.Right : MyBase.Dock = System.Windows.Forms.DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = System.Windows.Forms.DockStyle.Fill
                    ' Float only undocks the panel inside its parent in this stub; DevExpress
                    ' moves a floating panel into a separate window.
                    Case DockingStyle.Float : MyBase.Dock = System.Windows.Forms.DockStyle.None
                    Case Else : MyBase.Dock = System.Windows.Forms.DockStyle.Left
                End Select
            End Set
        End Property
        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                ' AutoHide leaves the panel fully shown in this stub, whereas DevExpress collapses
                ' an auto-hidden panel to a tab at the form edge.
                MyBase.Visible = (value <> DockVisibility.Hidden)
            End Set
        End Property
        Public Sub Close()
            Dim c As New DockPanelCancelEventArgs(Me)
            ' Only this panel's own events fire here; unlike DevExpress, the DockManager's
            ' ClosingPanel and ClosedPanel are never raised in this stub.
            RaiseEvent ClosingPanel(Me, c)
            If c.Cancel Then Return
            Visibility = DockVisibility.Hidden
            RaiseEvent ClosedPanel(Me, New DockPanelEventArgs(Me))
        End Sub
        Public Sub Show()
            Visibility = DockVisibility.Visible
        End Sub
        Public Sub DockTo(style As DockingStyle)
            Dock = style
        End Sub
    End Class
End Namespace
