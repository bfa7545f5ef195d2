' Stand-in for DevExpress.XtraBars.Bar: a menu bar, tool bar or status bar, shown by its BarManager as a WinForms strip.
Namespace DevExpress.XtraBars
    Public Class Bar
        Private ReadOnly _links As New BarItemLinkCollection()
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, name As String)
            Me.Manager = manager
            BarName = name
            Text = name
            If manager IsNot Nothing Then manager.Bars.Add(Me)
        End Sub
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property FloatLocation As System.Drawing.Point
        Public Property FloatSize As System.Drawing.Size
        Public Property Offset As Integer
        Public Property Visible As Boolean = True
        Public Property StandaloneBarDockControl As System.Windows.Forms.Control
        Public Property Manager As BarManager
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                _links.AddFrom(LinksPersistInfo)
                Return _links
            End Get
        End Property
        ''' <summary>The strip showing this bar, once the manager has built it.</summary>
        Public Property Strip As System.Windows.Forms.ToolStrip
        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub
        ''' <summary>
        ''' Does nothing here; in DevExpress it moves the bar to its DockRow and DockCol.
        ''' </summary>
        Public Sub ApplyDockRowCol()
        End Sub
        ''' <summary>
        ''' No-op here, unlike DevExpress, which defers bar layout until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class
End Namespace
