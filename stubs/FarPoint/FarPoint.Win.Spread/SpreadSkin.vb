' Stands in for FarPoint.Win.Spread.SpreadSkin (FarPoint Spread): a sheet skin; Apply sets the sheet's default back colour.
Namespace FarPoint.Win.Spread
    Public Class SpreadSkin
        Private ReadOnly mBack As Color
        Public Sub New(back As Color)
            mBack = back
        End Sub
        Public Sub Apply(sheet As SheetView)
            sheet.DefaultStyle.BackColor = mBack
            sheet.Changed()
        End Sub
    End Class
End Namespace
