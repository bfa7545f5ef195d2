' Stand-in for DevExpress.XtraEditors.SplitContainerControl: a WinForms SplitContainer; Horizontal puts the
' panels side by side, SplitterPosition is the size of the first panel.
Namespace DevExpress.XtraEditors
    Public Class SplitContainerControl
        Inherits System.Windows.Forms.SplitContainer

        Private _splitterPosition As Integer

        Public Sub New()
            Orientation = System.Windows.Forms.Orientation.Vertical
        End Sub

        Public Property Horizontal As Boolean
            Get
                Return Orientation = System.Windows.Forms.Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, System.Windows.Forms.Orientation.Vertical, System.Windows.Forms.Orientation.Horizontal)
                SplitterPosition = _splitterPosition
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                _splitterPosition = value
                ApplyPosition()
            End Set
        End Property

        Private Sub ApplyPosition()
            Dim room As Integer = If(Orientation = System.Windows.Forms.Orientation.Vertical, Width, Height) - SplitterWidth - Panel2MinSize
            If _splitterPosition > Panel1MinSize AndAlso _splitterPosition < room Then SplitterDistance = _splitterPosition
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _splitterPosition > 0 Then ApplyPosition()
        End Sub
    End Class
End Namespace
