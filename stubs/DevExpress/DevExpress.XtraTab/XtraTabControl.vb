' Stand-in for DevExpress.XtraTab.XtraTabControl: a WinForms TabControl with the DevExpress page events.
Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits System.Windows.Forms.TabControl
        Implements System.ComponentModel.ISupportInitialize
        Private _prev As XtraTabPage
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        ''' <summary>
        ''' Never raised here, while DevExpress raises it when a page's close button is clicked.
        ''' </summary>
        Public Event CloseButtonClick As EventHandler
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection = New XtraTabPageCollection(Me)
        Public ReadOnly Property AppearancePage As New DevExpress.XtraTab.PageAppearance()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' Header placement, orientation, auto-fill, borders, paint style and images are only kept
        ''' here, while the real control lays out and paints its tabs by them.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Property HeaderAutoFill As DevExpress.Utils.DefaultBoolean
        Public Property ClosePageButtonShowMode As Integer
        Public Property PaintStyleName As String = ""
        Public Property Images As Object
        ''' <summary>
        ''' Shadows the base MultiLine, so unlike DevExpress the tabs never wrap into rows.
        ''' </summary>
        Public Property MultiLine As DevExpress.Utils.DefaultBoolean
        Private _showHeader As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowTabHeader As DevExpress.Utils.DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DevExpress.Utils.DefaultBoolean)
                _showHeader = value
                ' DevExpress hides the headers on False, but here the tabs become fixed 0-by-1
                ' flat buttons instead, and setting True or Default later keeps that look.
                If value = DevExpress.Utils.DefaultBoolean.False Then
                    Appearance2 = TabAppearance.FlatButtons
                    ItemSize = New System.Drawing.Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property
        Private Property Appearance2 As TabAppearance
            Get
                Return MyBase.Appearance
            End Get
            Set(value As TabAppearance)
                MyBase.Appearance = value
            End Set
        End Property
        Public Shadows Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(MyBase.SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then MyBase.SelectedTab = value
            End Set
        End Property
        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value) Else MyBase.SelectedIndex = value
            End Set
        End Property
        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            Dim a As New TabPageChangingEventArgs(_prev, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, a)
            If a.Cancel Then e.Cancel = True
            If e.TabPage IsNot Nothing AndAlso TypeOf e.TabPage Is XtraTabPage AndAlso Not CType(e.TabPage, XtraTabPage).PageEnabled Then e.Cancel = True
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim now = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_prev, now))
            _prev = now
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _prev Is Nothing Then _prev = SelectedTabPage
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
    Public Enum TabHeaderLocation
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum
    Public Enum TabOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
        Public Property Cancel As Boolean
    End Class
    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)
End Namespace
