' Stand-in for DevExpress.XtraEditors.DateEdit: a date editor (typed text or a drop-down calendar); EditValue is a Date or Nothing.
Namespace DevExpress.XtraEditors
    Public Class DateEdit
        Inherits PopupBaseEdit
        Public Event DateTimeChanged As EventHandler
        Public Sub New()
            MyBase.New()
            AddHandler DataBindings.CollectionChanged, AddressOf BindingsChanged
        End Sub
        ' A null field bound to DateTime shows as Date.MinValue, as DateTime reads an empty value
        ' (Mono's binding cannot convert DBNull to Date).
        Private Sub BindingsChanged(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action = System.ComponentModel.CollectionChangeAction.Add AndAlso b IsNot Nothing AndAlso b.PropertyName = "DateTime" Then
                AddHandler b.Format, Sub(s As Object, ce As ConvertEventArgs)
                                         If IsDBNull(ce.Value) Then ce.Value = Date.MinValue
                                     End Sub
            End If
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemDateEdit)
            End Get
        End Property
        Public Property DateTime As Date
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then Return Date.MinValue
                Return CDate(v)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        ''' <summary>
        ''' Typed text is read with the current culture's date parsing, without Properties.Mask,
        ''' which DevExpress DateEdit applies to input.
        ''' </summary>
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            If Trim(text) = "" Then
                value = Nothing
                Return True
            End If
            If IsDate(text) Then
                value = CDate(text)
                Return True
            End If
            Return False
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Date Then
                If Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.GetDisplayText(value)
                If Properties.Mask.EditMask <> "" AndAlso Properties.Mask.UseMaskAsDisplayFormat Then Return CDate(value).ToString(Properties.Mask.EditMask)
                Return CDate(value).ToShortDateString()
            End If
            Return MyBase.FormatValue(value)
        End Function
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent DateTimeChanged(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' The drop-down is a WinForms MonthCalendar, not the DevExpress calendar.
        ''' </summary>
        Protected Overrides Function CreatePopup() As System.Windows.Forms.ToolStripDropDown
            Dim cal As New System.Windows.Forms.MonthCalendar() With {.MaxSelectionCount = 1}
            If DateTime <> Date.MinValue Then cal.SetDate(DateTime)
            Dim host As New System.Windows.Forms.ToolStripControlHost(cal)
            Dim dd As New System.Windows.Forms.ToolStripDropDown()
            dd.Items.Add(host)
            AddHandler cal.DateSelected, Sub(s, e)
                                             SetEditValueFromPick(e.Start.Date)
                                             dd.Close()
                                         End Sub
            Return dd
        End Function
    End Class
End Namespace
