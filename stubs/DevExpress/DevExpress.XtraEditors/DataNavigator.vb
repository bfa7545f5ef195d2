' Stand-in for DevExpress.XtraEditors.DataNavigator: record buttons (first, previous, next, last, append, remove, end/cancel edit) moving its BindingSource; raises ButtonClick first.
Namespace DevExpress.XtraEditors
    Public Class DataNavigator
        Inherits System.Windows.Forms.FlowLayoutPanel
        Private _dataSource As Object
        Private ReadOnly _label As New System.Windows.Forms.Label() With {.AutoSize = True, .Margin = New Padding(4, 6, 4, 0)}
        Public Event ButtonClick As NavigatorButtonClickEventHandler
        Public Event PositionChanged As EventHandler
        Public Sub New()
            WrapContents = False
            Height = 24
        End Sub
        Public ReadOnly Property Buttons As New DataNavigatorButtons()
        Public Property TextLocation As NavigatorButtonsTextLocation
        Public Property TextStringFormat As String = "Record {0} of {1}"
        Public Property ShowToolTips As Boolean
        Public Property StyleController As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If TypeOf _dataSource Is BindingSource Then RemoveHandler CType(_dataSource, BindingSource).PositionChanged, AddressOf OnSourceMoved
                _dataSource = value
                If TypeOf value Is BindingSource Then AddHandler CType(value, BindingSource).PositionChanged, AddressOf OnSourceMoved
                ShowPosition()
            End Set
        End Property
        ''' <summary>
        ''' Only a BindingSource is navigated here: DataMember is ignored, and any other DataSource
        ''' leaves Position at -1 and the buttons with no effect, whereas DevExpress DataNavigator
        ''' moves through any bound list.
        ''' </summary>
        Private ReadOnly Property Source As BindingSource
            Get
                Return TryCast(_dataSource, BindingSource)
            End Get
        End Property
        Public Property Position As Integer
            Get
                Return If(Source Is Nothing, -1, Source.Position)
            End Get
            Set(value As Integer)
                If Source IsNot Nothing Then Source.Position = value
            End Set
        End Property
        Private Sub OnSourceMoved(sender As Object, e As EventArgs)
            ShowPosition()
            RaiseEvent PositionChanged(Me, EventArgs.Empty)
        End Sub
        Private Sub ShowPosition()
            Dim s = Source
            _label.Text = If(s Is Nothing, "", String.Format(TextStringFormat, If(s.Count = 0, 0, s.Position + 1), s.Count))
        End Sub
        ''' <summary>
        ''' The buttons are built once, when the handle is created, so later changes to a button's
        ''' Visible or Enabled, or to TextLocation, do not show; they are also never disabled at the
        ''' first or last record as DevExpress does.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Controls.Clear()
            Dim faces As New Dictionary(Of NavigatorButtonBase, String) From {
                {Buttons.First, "|<"}, {Buttons.PrevPage, "<<"}, {Buttons.Prev, "<"}, {Buttons.Next, ">"}, {Buttons.NextPage, ">>"}, {Buttons.Last, ">|"},
                {Buttons.Append, "+"}, {Buttons.Remove, "-"}, {Buttons.Edit, "Edit"}, {Buttons.EndEdit, "OK"}, {Buttons.CancelEdit, "X"}}
            If TextLocation = NavigatorButtonsTextLocation.Begin Then Controls.Add(_label)
            For Each kv In faces
                If Not kv.Key.Visible Then Continue For
                ' The buttons share the navigator's width, so each one shows inside it.
                Dim b As New System.Windows.Forms.Button() With {.Text = kv.Value, .Width = Math.Min(If(kv.Value.Length > 2, 36, 24), Width \ faces.Keys.Where(Function(k) k.Visible).Count()), .Height = 22, .Margin = New Padding(0), .FlatStyle = FlatStyle.Flat, .Tag = kv.Key, .Enabled = kv.Key.Enabled}
                AddHandler b.Click, Sub(s, a) PerformClick(CType(CType(s, Control).Tag, NavigatorButtonBase))
                Controls.Add(b)
            Next
            ' Center puts the label after the buttons, the same as End.
            If TextLocation <> NavigatorButtonsTextLocation.Begin AndAlso TextLocation <> NavigatorButtonsTextLocation.None Then Controls.Add(_label)
            ShowPosition()
        End Sub
        ''' <summary>Clicks a navigator button as the user would.</summary>
        Public Sub PerformClick(button As NavigatorButtonBase)
            Dim e As New NavigatorButtonClickEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            If e.Handled Then Return
            Dim s = Source
            If s Is Nothing Then Return
            Select Case button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.First : s.MoveFirst()
                Case DevExpress.XtraEditors.NavigatorButtonType.Prev : s.MovePrevious()
                Case DevExpress.XtraEditors.NavigatorButtonType.Next : s.MoveNext()
                Case DevExpress.XtraEditors.NavigatorButtonType.Last : s.MoveLast()
                Case DevExpress.XtraEditors.NavigatorButtonType.PrevPage : s.Position = Math.Max(0, s.Position - 10)
                Case DevExpress.XtraEditors.NavigatorButtonType.NextPage : s.Position = Math.Min(s.Count - 1, s.Position + 10)
                Case DevExpress.XtraEditors.NavigatorButtonType.Append : s.Position = s.IndexOf(s.AddNew()) ' the new row becomes current, as on Windows
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove : If s.Count > 0 Then s.RemoveCurrent()
                Case DevExpress.XtraEditors.NavigatorButtonType.EndEdit : s.EndEdit()
                Case DevExpress.XtraEditors.NavigatorButtonType.CancelEdit : s.CancelEdit()
            End Select
            ShowPosition()
        End Sub
    End Class
    Public Enum NavigatorButtonType
        First = 0
        PrevPage = 1
        Prev = 2
        [Next] = 3
        NextPage = 4
        Last = 5
        Append = 6
        Remove = 7
        Edit = 8
        EndEdit = 9
        CancelEdit = 10
        Custom = 11
    End Enum
    Public Enum NavigatorButtonsTextLocation
        None = 0
        Begin = 1
        [End] = 2
        Center = 3
    End Enum
    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs
        Public Sub New(button As NavigatorButtonBase)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As NavigatorButtonBase
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub NavigatorButtonClickEventHandler(sender As Object, e As NavigatorButtonClickEventArgs)
End Namespace
