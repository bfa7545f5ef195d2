' Stands in for FarPoint.Win.Spread.Model.BaseSheetStyleModel (SheetView.Models.Style): the style model of a sheet; keeps nothing itself.
Namespace FarPoint.Win.Spread.Model
    Public Class BaseSheetStyleModel
    End Class
End Namespace
