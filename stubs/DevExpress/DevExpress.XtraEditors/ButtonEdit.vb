' Stand-in for DevExpress.XtraEditors.ButtonEdit: a TextEdit with buttons at its right edge raising ButtonClick.
Namespace DevExpress.XtraEditors
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _buttonPanel As New System.Windows.Forms.FlowLayoutPanel() With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = New Padding(0), .Padding = New Padding(0)}
        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        Public Event ButtonPressed As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        Public Sub New()
            MyBase.New()
            Controls.Add(_buttonPanel)
            RebuildButtons()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            End Get
        End Property
        ''' <summary>The buttons shown when Properties.Buttons is empty.</summary>
        Protected Overridable Function DefaultButtons() As DevExpress.XtraEditors.Controls.EditorButton()
            Return {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)}
        End Function
        Public Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            RebuildButtons()
        End Sub
        Private Sub RebuildButtons()
            If _buttonPanel Is Nothing Then Return
            _buttonPanel.Controls.Clear()
            Dim list As IEnumerable(Of DevExpress.XtraEditors.Controls.EditorButton) = Properties.Buttons
            ' An empty Buttons list still shows DefaultButtons in this stub, unlike DevExpress,
            ' whose ButtonEdit shows no button once its Buttons collection is cleared.
            If Properties.Buttons.Count = 0 Then list = DefaultButtons()
            For Each eb In list
                If Not eb.Visible Then Continue For
                Dim b As New System.Windows.Forms.Button() With {.Text = eb.FaceText(), .Image = eb.Image, .Enabled = eb.Enabled, .Tag = eb, .Margin = New Padding(0), .Height = 20, .FlatStyle = FlatStyle.Flat, .TabStop = False}
                b.Width = If(eb.Width > 0, eb.Width, Math.Max(20, TextRenderer.MeasureText(b.Text, b.Font).Width + 8))
                AddHandler b.Click, Sub(s, e) PerformClick(CType(CType(s, Control).Tag, DevExpress.XtraEditors.Controls.EditorButton))
                _buttonPanel.Controls.Add(b)
            Next
        End Sub
        ''' <summary>Clicks a button as the user would.</summary>
        Public Sub PerformClick(button As DevExpress.XtraEditors.Controls.EditorButton)
            Dim e As New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            OnClickButton(e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
        Protected Overridable Sub OnClickButton(e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        End Sub
    End Class
End Namespace
