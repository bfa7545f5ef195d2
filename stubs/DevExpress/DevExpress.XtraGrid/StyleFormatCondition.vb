' Stand-in for DevExpress.XtraGrid.StyleFormatCondition: a rule that styles the grid rows whose column value meets a condition (kept, not drawn).
Namespace DevExpress.XtraGrid
    Public Class StyleFormatCondition
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property ApplyToRow As Boolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
