' Stand-in for DevExpress.XtraEditors.TextEdit: a text editor hosting a WinForms TextBox; EditValue follows the text.
Namespace DevExpress.XtraEditors
    Public Class TextEdit
        Inherits BaseEdit
        Protected WithEvents Box As System.Windows.Forms.TextBox
        Private _updating As Boolean
        Public Sub New()
            MyBase.New()
            Box = New System.Windows.Forms.TextBox() With {.Dock = DockStyle.Fill, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            Controls.Add(Box)
            Size = New System.Drawing.Size(100, 20)
            OnPropertiesChanged()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)
            End Get
        End Property
        ''' <summary>The inner text box.</summary>
        Public ReadOnly Property MaskBox As System.Windows.Forms.TextBox
            Get
                Return Box
            End Get
        End Property
        Public Overrides Property Text As String
            Get
                If Box Is Nothing Then Return ""
                Return Box.Text
            End Get
            Set(value As String)
                If Box IsNot Nothing Then Box.Text = value
            End Set
        End Property
        Public Overrides Sub OnPropertiesChanged()
            If Box Is Nothing Then Return
            Dim p = Properties
            Box.ReadOnly = p.ReadOnly OrElse (TypeOf p Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit AndAlso CType(p, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle <> DevExpress.XtraEditors.Controls.TextEditStyles.Standard)
            If p.ReadOnly = False Then Box.BackColor = System.Drawing.SystemColors.Window
            ' A MaxLength of 0 gives a 32767-character cap in this stub, unlike DevExpress, where
            ' 0 means the text length is not limited.
            Box.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            Box.PasswordChar = p.PasswordChar
            Box.UseSystemPasswordChar = p.UseSystemPasswordChar
            Box.CharacterCasing = p.CharacterCasing
            p.Appearance.ApplyTo(Box)
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Box Is Nothing Then Return
            _updating = True
            Try
                Box.Text = FormatValue(EditValue)
            Finally
                _updating = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub
        ''' <summary>The text shown for a value.</summary>
        Protected Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.GetDisplayText(value)
            If TypeOf value Is Date Then
                Dim d As Date = CDate(value)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToShortDateString()
            End If
            Return value.ToString()
        End Function
        ''' <summary>Turns typed text into a value; False leaves EditValue as it is.</summary>
        Protected Overridable Function TryParseText(text As String, ByRef value As Object) As Boolean
            value = text
            Return True
        End Function
        Private Sub Box_TextChanged(sender As Object, e As EventArgs) Handles Box.TextChanged
            If _updating Then Return
            Dim v As Object = Nothing
            If TryParseText(Box.Text, v) Then SetEditValueFromUser(v)
            OnTextChanged(EventArgs.Empty)
        End Sub
        Private Sub Box_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Box.KeyPress
            OnKeyPress(e)
        End Sub
        Private Sub Box_KeyDown(sender As Object, e As KeyEventArgs) Handles Box.KeyDown
            OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl Then
                Dim f = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub
        Private Sub Box_KeyUp(sender As Object, e As KeyEventArgs) Handles Box.KeyUp
            OnKeyUp(e)
        End Sub
        Private Sub Box_Click(sender As Object, e As EventArgs) Handles Box.Click
            OnClick(e)
        End Sub
        Private Sub Box_DoubleClick(sender As Object, e As EventArgs) Handles Box.DoubleClick
            OnDoubleClick(e)
        End Sub
        Private Sub Box_MouseDown(sender As Object, e As MouseEventArgs) Handles Box.MouseDown
            OnMouseDown(e)
        End Sub
        Private Sub Box_MouseUp(sender As Object, e As MouseEventArgs) Handles Box.MouseUp
            OnMouseUp(e)
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Box IsNot Nothing AndAlso Box.CanFocus Then Box.Focus()
        End Sub
        Public Sub SelectAll()
            Box.SelectAll()
        End Sub
        Public Sub DeselectAll()
            Box.DeselectAll()
        End Sub
        Public Property SelectionStart As Integer
            Get
                Return Box.SelectionStart
            End Get
            Set(value As Integer)
                Box.SelectionStart = value
            End Set
        End Property
        Public Property SelectionLength As Integer
            Get
                Return Box.SelectionLength
            End Get
            Set(value As Integer)
                Box.SelectionLength = value
            End Set
        End Property
        Public Property SelectedText As String
            Get
                Return Box.SelectedText
            End Get
            Set(value As String)
                Box.SelectedText = value
            End Set
        End Property
        Public Sub Copy()
            Box.Copy()
        End Sub
        Public Sub Cut()
            Box.Cut()
        End Sub
        Public Sub Paste()
            Box.Paste()
        End Sub
        Public Sub ScrollToCaret()
            Box.ScrollToCaret()
        End Sub
        Public ReadOnly Property Lines As String()
            Get
                Return Box.Lines
            End Get
        End Property
        Public ReadOnly Property CanUndo As Boolean
            Get
                Return Box IsNot Nothing AndAlso Box.CanUndo
            End Get
        End Property
        Public Sub Undo()
            If Box IsNot Nothing Then Box.Undo()
        End Sub
    End Class
End Namespace
