' Stands in for the DevExpress.BarCodes enumerations the parts set.
Namespace DevExpress.BarCodes
    Public Enum Symbology
        ' 4 is the value a caller passes for Code 39 (018 modPurchasing: CType(4, Symbology)).
        Code39 = 4
    End Enum
End Namespace
