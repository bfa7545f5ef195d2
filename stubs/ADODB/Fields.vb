' Stand-in for ADODB.Fields: the fields of the recordset's current row.
Namespace ADODB

    Public Class Fields

        Private ReadOnly _row As DataRow

        Friend Sub New(row As DataRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                If TypeOf Index Is String Then Return New Field(_row(CStr(Index)))
                Return New Field(_row(CInt(Index)))
            End Get
        End Property

    End Class
End Namespace
