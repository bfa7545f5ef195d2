' Stands in for DevExpress.XtraEditors.SimpleButton (DevExpress WinForms): a plain WinForms Button.
Namespace DevExpress.XtraEditors
    Public Class SimpleButton
        Inherits System.Windows.Forms.Button
        Private _toolTip As String = ""
        Private Shared _tips As System.Windows.Forms.ToolTip
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        ' A modal XtraForm takes the button's result after Click, as Windows does (see XtraForm).
        Protected Overrides Sub OnClick(e As EventArgs)
            Dim frm As XtraForm = TryCast(FindForm(), XtraForm)
            Dim result As System.Windows.Forms.DialogResult = DialogResult
            If frm Is Nothing OrElse Not frm.Modal OrElse result = System.Windows.Forms.DialogResult.None Then
                MyBase.OnClick(e)
                Return
            End If
            DialogResult = System.Windows.Forms.DialogResult.None
            Try
                frm.ClickWithResult(result, Sub() MyBase.OnClick(e))
            Finally
                DialogResult = result
            End Try
        End Sub
        Public Shadows ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' LookAndFeel, ButtonStyle, ImageLocation, AllowHtmlDraw and StyleController are only
        ''' stored here; DevExpress SimpleButton uses them when drawing the button.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property AllowFocus As Boolean = True
        Public Property StyleController As Object
        Public Property ImageLocation As ImageLocation
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As DevExpress.Utils.ToolTipIconType
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property AllowHtmlDraw As DevExpress.Utils.DefaultBoolean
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
    End Class
End Namespace
