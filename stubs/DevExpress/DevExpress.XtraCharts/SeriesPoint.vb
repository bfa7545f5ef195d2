' Stand-in for DevExpress.XtraCharts.SeriesPoint: an argument and its value(s).
Namespace DevExpress.XtraCharts
    Public Class SeriesPoint
        Public Sub New()
        End Sub
        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = If(argument Is Nothing, "", argument.ToString())
            Me.Values = values
        End Sub
        Public Sub New(argument As Object, values As Object())
            Me.Argument = If(argument Is Nothing, "", argument.ToString())
            Me.Values = values.Select(Function(v) If(v Is Nothing OrElse IsDBNull(v), 0.0, CDbl(v))).ToArray()
        End Sub
        Public Property Argument As String = ""
        Public Property Values As Double() = New Double() {}
        Public Property Tag As Object
        Public ReadOnly Property Value As Double
            Get
                Return If(Values IsNot Nothing AndAlso Values.Length > 0, Values(0), 0.0)
            End Get
        End Property
    End Class
End Namespace
