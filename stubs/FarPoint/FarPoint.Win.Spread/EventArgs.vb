' Stands in for the FarPoint.Win.Spread event arguments (FarPoint Spread) that the callers handle.
Namespace FarPoint.Win.Spread
    Public Class CellClickEventArgs
        Inherits System.EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public Sub New(row As Integer, column As Integer)
            Me.Row = row : Me.Column = column
        End Sub
    End Class

    Public Class EditorNotifyEventArgs
        Inherits System.EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property EditingControl As Control

        Public Sub New(row As Integer, column As Integer, editingControl As Control)
            Me.Row = row : Me.Column = column : Me.EditingControl = editingControl
        End Sub
    End Class

    Public Class RowHeightChangedEventArgs
        Inherits System.EventArgs
    End Class

    ''' <summary>
    ''' Carries nothing, though the library's version holds the selected range.
    ''' </summary>
    Public Class SelectionChangedEventArgs
        Inherits System.EventArgs
    End Class
End Namespace
