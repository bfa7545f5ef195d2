' Stand-in for ADODB.Field: one value of the recordset's current row.
Namespace ADODB

    Public Class Field

        Friend Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object

    End Class

End Namespace
