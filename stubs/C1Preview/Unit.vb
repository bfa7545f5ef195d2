' Stands in for C1.C1Preview.Unit: a length such as "1in", "0.5cm" or 1 point, kept as given.
Namespace C1.C1Preview
    Public Class Unit
        Public Property Value As Double
        Public Property Units As UnitTypeEnum = UnitTypeEnum.Point
        Public Property Text As String = ""

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub

        Public Sub New(ByVal value As Double, ByVal units As UnitTypeEnum)
            Me.Value = value
            Me.Units = units
        End Sub

        Public Shared Widening Operator CType(ByVal text As String) As Unit
            Return New Unit(text)
        End Operator
    End Class
End Namespace
