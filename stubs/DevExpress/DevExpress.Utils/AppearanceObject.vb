' Stand-in for DevExpress.Utils.AppearanceObject: font and colours of a control part; an owner applies them when they change.
Namespace DevExpress.Utils
    ''' <summary>
    ''' Changed is raised only by Font, ForeColor, BackColor and Assign here, unlike DevExpress,
    ''' which raises it for any appearance change.
    ''' </summary>
    Public Class AppearanceObject
        Private _font As System.Drawing.Font
        Private _foreColor As System.Drawing.Color = System.Drawing.Color.Empty
        Private _backColor As System.Drawing.Color = System.Drawing.Color.Empty
        Public Event Changed As EventHandler
        Public Sub New()
        End Sub
        Public Property Font As System.Drawing.Font
            Get
                Return _font
            End Get
            Set(value As System.Drawing.Font)
                ' Options.UseFont stays unchanged, whereas DevExpress turns it on when Font is
                ' set.
                _font = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ForeColor As System.Drawing.Color
            Get
                Return _foreColor
            End Get
            Set(value As System.Drawing.Color)
                _foreColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BackColor As System.Drawing.Color
            Get
                Return _backColor
            End Get
            Set(value As System.Drawing.Color)
                _backColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BackColor2 As System.Drawing.Color
        Public Property BorderColor As System.Drawing.Color
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode
        Public Property Image As System.Drawing.Image
        Public Property FontSizeDelta As Integer
        Public Property FontStyleDelta As System.Drawing.FontStyle
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source.Font : _foreColor = source.ForeColor : _backColor = source.BackColor
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub Reset()
            _font = Nothing : _foreColor = System.Drawing.Color.Empty : _backColor = System.Drawing.Color.Empty
        End Sub
        ''' <summary>Puts the set font and colours on a WinForms control.</summary>
        Public Sub ApplyTo(ctl As System.Windows.Forms.Control)
            If ctl Is Nothing Then Return
            If _font IsNot Nothing Then ctl.Font = _font
            If Not _foreColor.IsEmpty Then ctl.ForeColor = _foreColor
            If Not _backColor.IsEmpty AndAlso _backColor.A = 255 Then ctl.BackColor = _backColor
        End Sub
    End Class
End Namespace
