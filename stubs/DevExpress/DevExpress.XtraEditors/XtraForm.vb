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
            If Not value AndAlso Modal AndAlso DialogResult = DialogResult.None Then
                DialogResult = DialogResult.Cancel
            Else
                MyBase.SetVisibleCore(value)
            End If
        End Sub
    End Class
End Namespace
