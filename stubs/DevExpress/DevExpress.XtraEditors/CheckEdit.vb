' Stand-in for DevExpress.XtraEditors.CheckEdit: a check box hosting a WinForms CheckBox; EditValue is Properties.ValueChecked/ValueUnchecked.
Namespace DevExpress.XtraEditors
    Public Class CheckEdit
        Inherits BaseEdit
        Protected WithEvents Box As System.Windows.Forms.CheckBox
        Private _updating As Boolean
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Sub New()
            MyBase.New()
            Box = New System.Windows.Forms.CheckBox() With {.Dock = DockStyle.Fill, .Text = Properties.Caption}
            Controls.Add(Box)
            Size = New System.Drawing.Size(75, 19)
            _updating = True
            EditValue = Properties.ValueUnchecked
            _updating = False
            AddHandler DataBindings.CollectionChanged, AddressOf BindingsChanged
        End Sub
        ' A null field bound to Checked shows unchecked (Mono's binding cannot convert DBNull to Boolean).
        Private Sub BindingsChanged(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action = System.ComponentModel.CollectionChangeAction.Add AndAlso b IsNot Nothing AndAlso b.PropertyName = "Checked" Then
                AddHandler b.Format, Sub(s As Object, ce As ConvertEventArgs)
                                         If IsDBNull(ce.Value) Then ce.Value = False
                                     End Sub
            End If
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit)
            End Get
        End Property
        Public Overrides Sub OnPropertiesChanged()
            If Box Is Nothing Then Return
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
            Box.ThreeState = Properties.AllowGrayed
            Properties.Appearance.ApplyTo(Box)
        End Sub
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                ' Through EditValue, which shows it and raises CheckedChanged: Mono's CheckBox raises no CheckStateChanged when Checked is set from code.
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property
        Public Property CheckState As System.Windows.Forms.CheckState
            Get
                Return Box.CheckState
            End Get
            Set(value As System.Windows.Forms.CheckState)
                Box.CheckState = value
            End Set
        End Property
        Private Function IsCheckedValue(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If Properties.ValueChecked IsNot Nothing AndAlso v.Equals(Properties.ValueChecked) Then Return True
            If Properties.ValueUnchecked IsNot Nothing AndAlso v.Equals(Properties.ValueUnchecked) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If IsNumeric(v) Then Return CDbl(v) <> 0
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim().ToUpperInvariant()
                Return s = "TRUE" OrElse s = "YES" OrElse s = "Y"
            End If
            Return False
        End Function
        Protected Overrides Sub UpdateDisplay()
            If Box Is Nothing Then Return
            _updating = True
            Try
                Dim v = EditValue
                If Properties.AllowGrayed AndAlso (v Is Nothing OrElse IsDBNull(v) OrElse (Properties.ValueGrayed IsNot Nothing AndAlso v.Equals(Properties.ValueGrayed))) Then
                    Box.CheckState = System.Windows.Forms.CheckState.Indeterminate
                Else
                    Box.Checked = IsCheckedValue(v)
                End If
            Finally
                _updating = False
            End Try
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
        End Sub
        Private Sub Box_CheckStateChanged(sender As Object, e As EventArgs) Handles Box.CheckStateChanged
            If _updating Then Return
            Dim v As Object
            Select Case Box.CheckState
                Case System.Windows.Forms.CheckState.Checked : v = Properties.ValueChecked
                Case System.Windows.Forms.CheckState.Unchecked : v = Properties.ValueUnchecked
                Case Else : v = Properties.ValueGrayed
            End Select
            SetEditValueFromUser(v)
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
            Properties.RaiseCheckedChanged(Me, EventArgs.Empty)
        End Sub
        Private Sub Box_Click(sender As Object, e As EventArgs) Handles Box.Click
            OnClick(e)
        End Sub
        Private Sub Box_KeyDown(sender As Object, e As KeyEventArgs) Handles Box.KeyDown
            OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Box.CanFocus Then Box.Focus()
        End Sub
    End Class
End Namespace
