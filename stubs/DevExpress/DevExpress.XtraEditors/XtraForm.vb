' Stand-in for DevExpress.XtraEditors.XtraForm: a plain WinForms Form with the skin settings kept.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits System.Windows.Forms.Form
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Property AllowFormSkin As Boolean = True
        Public Property FormBorderEffect As Integer
        Public Property AllowMdiBar As Boolean
        ' Mono scales the designers' layout to its wider font (7x14 against their 6x13); a window size that the
        ' code sets in design pixels before the window opens is scaled the same way, so it holds its controls.
        Private _scale As New System.Drawing.SizeF(1, 1)
        Protected Overrides Sub ScaleControl(factor As System.Drawing.SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            _scale = factor
        End Sub
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If Not IsHandleCreated AndAlso (specified And BoundsSpecified.Width) <> 0 Then width = CInt(width * _scale.Width)
            If Not IsHandleCreated AndAlso (specified And BoundsSpecified.Height) <> 0 Then height = CInt(height * _scale.Height)
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub
        ' Mono gives a form without control box no caption until its Text is set, which the designers do after
        ' its ClientSize: the client size is set again with the caption, or the caption would take its height.
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If ControlBox OrElse IsHandleCreated Then Return
            Dim kept As System.Drawing.SizeF = _scale
            _scale = New System.Drawing.SizeF(1, 1)
            ClientSize = ClientSize
            _scale = kept
        End Sub
        ' Mono leaves the caller of a modal window disabled when the window ends by Hide (the dialogs' Close
        ' buttons here): it ends by a dialog result instead, which hides it as well.
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            If Not value AndAlso Modal AndAlso _held.HasValue Then
                ' hidden in a button's Click: it ends now, by the result held so far
                _ended = True
                MyBase.DialogResult = If(_held.Value = DialogResult.None, DialogResult.Cancel, _held.Value)
            ElseIf Not value AndAlso Modal AndAlso DialogResult = DialogResult.None Then
                DialogResult = DialogResult.Cancel
            Else
                MyBase.SetVisibleCore(value)
            End If
        End Sub
        ' Mono ends a modal window as soon as its DialogResult is set, a button's before the button's Click runs;
        ' Windows ends it after the click, unless Click set the result back to None: a SimpleButton's result is
        ' held here during its Click and set on the window after it, or when Click hides the window.
        Private _held As DialogResult?
        Private _ended As Boolean
        Public Shadows Property DialogResult As DialogResult
            Get
                Return If(_held, MyBase.DialogResult)
            End Get
            Set(value As DialogResult)
                If _held.HasValue Then _held = value Else MyBase.DialogResult = value
            End Set
        End Property
        Friend Sub ClickWithResult(result As DialogResult, click As Action)
            Dim outer As DialogResult? = _held
            _held = result
            Try
                click()
            Finally
                Dim r As DialogResult = _held.Value
                ' a click inside another click leaves its result, None too, to the outer one, as the window's one result
                If outer.HasValue Then _held = r Else _held = Nothing
                If r <> DialogResult.None AndAlso Not _ended Then DialogResult = r
                If outer Is Nothing Then _ended = False
            End Try
        End Sub
    End Class
End Namespace
