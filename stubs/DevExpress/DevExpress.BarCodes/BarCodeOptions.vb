' Stands in for DevExpress.BarCodes.BarCodeOptions, the per-symbology options of a BarCode.
Namespace DevExpress.BarCodes
    Public Class BarCodeOptions
        Public ReadOnly Property Code39 As New Code39Options
    End Class
End Namespace
