' Stands in for FarPoint.Win.Spread.SheetViewCollection (FarPoint Spread): the sheets of a spread.
Namespace FarPoint.Win.Spread
    Public Class SheetViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of SheetView)

        Private ReadOnly mOwner As FpSpread

        Public Sub New(owner As FpSpread)
            mOwner = owner
        End Sub

        Public Sub AddRange(sheets As SheetView())
            For Each s As SheetView In sheets
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As SheetView)
            item.Owner = mOwner
            MyBase.InsertItem(index, item)
        End Sub
    End Class
End Namespace
