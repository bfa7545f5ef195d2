' Stands in for DevExpress.BarCodes Code 39 options.
Namespace DevExpress.BarCodes
    Public Class Code39Options
        Public Property CalcCheckSum As Boolean
        Public Property WideNarrowRatio As Single = 3
        Public Property ShowCodeText As Boolean = True
    End Class
End Namespace
