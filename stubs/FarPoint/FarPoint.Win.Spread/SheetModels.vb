' Stands in for FarPoint.Win.Spread.SheetView.Models (FarPoint Spread): the models of a sheet.
Namespace FarPoint.Win.Spread
    Public Class SheetModels
        Public ReadOnly Property Style As New Model.BaseSheetStyleModel
    End Class
End Namespace
