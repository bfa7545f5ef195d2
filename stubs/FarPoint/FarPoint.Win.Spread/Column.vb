' Stands in for FarPoint.Win.Spread.Column (FarPoint Spread): one column of a sheet, its width and sort settings.
Namespace FarPoint.Win.Spread
    ''' <summary>
    ''' Sort settings are only stored here, while FarPoint Spread sorts a column on header clicks
    ''' when AllowAutoSort is set.
    ''' </summary>
    Public Class Column
        Private ReadOnly mSheet As SheetView
        Private ReadOnly mIndex As Integer
        Public Sub New()
        End Sub
        Friend Sub New(sheet As SheetView, index As Integer)
            mSheet = sheet : mIndex = index
        End Sub
        Public Property Resizable As Boolean = True
        Public Property SortIndicator As Model.SortIndicator
        Public Property ShowSortIndicator As Boolean
        Public Property AllowAutoSort As Boolean
        Public Property Width As Single
            Get
                Return If(mSheet Is Nothing, 0, mSheet.GetColumnWidth(mIndex))
            End Get
            Set(value As Single)
                If mSheet IsNot Nothing Then mSheet.SetColumnWidth(mIndex, CInt(value))
            End Set
        End Property
    End Class
End Namespace
