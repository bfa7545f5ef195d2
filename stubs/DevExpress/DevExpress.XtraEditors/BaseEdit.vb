' Stand-in for DevExpress.XtraEditors.BaseEdit: base of the editors; a WinForms control with EditValue (bindable, with change events) and Properties.
Namespace DevExpress.XtraEditors
    <System.ComponentModel.DefaultBindingProperty("EditValue")>
    Public Class BaseEdit
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _properties As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _editValue As Object
        Private _oldEditValue As Object
        Private _fromUser As Boolean
        Private Shared _tips As System.Windows.Forms.ToolTip
        Private _toolTip As String = ""
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As DevExpress.XtraEditors.Controls.ChangingEventHandler
        Public Event Modified As EventHandler
        Public Sub New()
            _properties = CreateRepositoryItem()
            _properties.OwnerEdit = Me
            AddHandler _properties.Appearance.Changed, Sub() OnPropertiesChanged()
            SetStyle(ControlStyles.Selectable, True)
            AddHandler DataBindings.CollectionChanged, AddressOf BindingAdded
        End Sub
        ' The editor follows its BindingSource's notices, which Mono's bindings miss.
        Private Sub BindingAdded(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action <> System.ComponentModel.CollectionChangeAction.Add OrElse b Is Nothing Then Return
            AddHandler b.Parse, AddressOf ParseEmptyText
            Dim bs As BindingSource = TryCast(b.DataSource, BindingSource)
            If bs Is Nothing Then Return
            RemoveHandler bs.ListChanged, AddressOf SourceListChanged
            AddHandler bs.ListChanged, AddressOf SourceListChanged
        End Sub
        ' An empty text is the field's null, as WinForms parses it; Mono converts "" to the field's type and fails,
        ' which cancels the box's validation: the focus stays in it and its window won't close.
        Private Shared Sub ParseEmptyText(sender As Object, e As ConvertEventArgs)
            If "".Equals(e.Value) AndAlso e.DesiredType IsNot GetType(String) Then e.Value = Nothing
        End Sub
        Private Sub SourceListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            Dim bs As BindingSource = CType(sender, BindingSource)
            ' The current row moved when its edit ended: it stays current, as WinForms' CurrencyManager keeps it.
            If e.ListChangedType = System.ComponentModel.ListChangedType.ItemMoved AndAlso e.OldIndex = bs.Position Then bs.Position = e.NewIndex
            If bs.Position < 0 Then
                EditValue = Nothing
            ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso e.NewIndex = bs.Position Then
                For Each b As Binding In DataBindings
                    If b.DataSource Is bs Then b.ReadValue()
                Next
            End If
        End Sub
        Protected Overridable Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItem()
        End Function
        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _properties
            End Get
        End Property
        ''' <summary>Called when a setting in Properties changes; editors apply it to their inner control.</summary>
        Public Overridable Sub OnPropertiesChanged()
        End Sub
        <System.ComponentModel.Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If SameValue(_editValue, value) Then Return
                Dim e As New DevExpress.XtraEditors.Controls.ChangingEventArgs(_editValue, value)
                RaiseEvent EditValueChanging(Me, e)
                _properties.RaiseEditValueChanging(Me, e)
                If e.Cancel Then
                    If _fromUser Then UpdateDisplay()
                    Return
                End If
                _oldEditValue = _editValue
                _editValue = e.NewValue
                If Not _fromUser Then UpdateDisplay()
                OnEditValueChanged()
            End Set
        End Property
        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing AndAlso b Is Nothing Then Return True
            If a Is Nothing OrElse b Is Nothing Then Return False
            Return a.Equals(b)
        End Function
        Protected Overridable Sub OnEditValueChanged()
            IsModified = True
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _properties.RaiseEditValueChanged(Me, EventArgs.Empty)
            RaiseEvent Modified(Me, EventArgs.Empty)
        End Sub
        ''' <summary>Sets EditValue from what the user typed or picked, without rewriting the inner control.</summary>
        Protected Sub SetEditValueFromUser(value As Object)
            _fromUser = True
            Try
                EditValue = value
            Finally
                _fromUser = False
            End Try
            WriteToDataSource()
        End Sub
        ''' <summary>Sets EditValue from a pick in the drop-down: shown in the inner control and, as a user's edit, written to the data source.</summary>
        Protected Sub SetEditValueFromPick(value As Object)
            EditValue = value
            WriteToDataSource()
        End Sub
        ' Mono's EndCurrentEdit does not read bound controls back: a user's edit goes to the data source at once,
        ' into the current row held in edit (BeginEdit, as WinForms binding does), so the row moves only when its edit ends;
        ' a value the binding shows is the row's own and is not written back.
        Private Sub WriteToDataSource()
            For Each b As Binding In DataBindings
                Try
                    Dim bm As BindingManagerBase = b.BindingManagerBase
                    Dim field As System.ComponentModel.PropertyDescriptor = bm.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                    If Convert.ToString(field.GetValue(bm.Current)) = Convert.ToString(System.ComponentModel.TypeDescriptor.GetProperties(Me)(b.PropertyName).GetValue(Me)) Then Continue For
                    Dim row As System.ComponentModel.IEditableObject = TryCast(bm.Current, System.ComponentModel.IEditableObject)
                    If row IsNot Nothing Then row.BeginEdit()
                    b.WriteValue()
                Catch ex As Exception
                End Try
            Next
        End Sub
        ''' <summary>Shows EditValue in the inner control.</summary>
        Protected Overridable Sub UpdateDisplay()
        End Sub
        Public ReadOnly Property OldEditValue As Object
            Get
                Return _oldEditValue
            End Get
        End Property
        Public Overridable ReadOnly Property DisplayText As String
            Get
                Return Text
            End Get
        End Property
        Public Property IsModified As Boolean
        Public Property ErrorText As String = ""
        Public Property EnterMoveNextControl As Boolean
        Public Property InvalidValueBehavior As Integer
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As DevExpress.Utils.ToolTipIconType
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property AllowHtmlTextInToolTip As DevExpress.Utils.DefaultBoolean
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _properties.LookAndFeel
            End Get
        End Property
        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                If _tips Is Nothing Then _tips = New System.Windows.Forms.ToolTip()
                _tips.SetToolTip(Me, value)
            End Set
        End Property
        Public Overridable Function DoValidate() As Boolean
            Return True
        End Function
        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class
End Namespace
