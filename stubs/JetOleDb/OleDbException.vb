' Stand-in for System.Data.OleDb.OleDbException: the error the Jet provider raises.
Imports System.Data.Common

Namespace System.Data.OleDb

    <Serializable>
    Public NotInheritable Class OleDbException
        Inherits DbException

        ''' <summary>
        ''' Public here; System.Data.OleDb's constructors are not, and it carries an Errors
        ''' collection.
        ''' </summary>
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub

        Public Overrides ReadOnly Property ErrorCode As Integer
            Get
                Return MyBase.HResult
            End Get
        End Property

    End Class

End Namespace
