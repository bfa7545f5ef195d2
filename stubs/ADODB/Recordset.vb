' Stand-in for ADODB.Recordset: a forward-only cursor over rows kept in memory.
Namespace ADODB

    Public Class Recordset

        Private ReadOnly _table As DataTable
        Private _pos As Integer

        Friend Sub New(table As DataTable)
            _table = table
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return _table Is Nothing OrElse _pos >= _table.Rows.Count
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
                Return New Fields(_table.Rows(_pos))
            End Get
        End Property

        Public Sub MoveNext()
            _pos += 1
        End Sub

        ''' <summary>
        ''' Empty in this stub, so the rows stay readable; ADO raises an error when a closed
        ''' recordset is used.
        ''' </summary>
        Public Sub Close()
        End Sub

    End Class

End Namespace
