Imports System.Data.OleDb

Namespace MCWorkDataSetTableAdapters

    ''' <summary>
    ''' The members of the WorkOrders adapter its designer pieces lack: connection, select commands and the
    ''' adapter, whose insert/update/delete commands come from a command builder; a new row gets its UniqueID
    ''' back from @@IDENTITY.
    ''' </summary>
    Partial Public Class WorkOrdersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM WorkOrders", Me.Connection)
                    Dim builder As New OleDbCommandBuilder(Me._adapter)
                    Me._adapter.InsertCommand = builder.GetInsertCommand()
                    Me._adapter.UpdateCommand = builder.GetUpdateCommand()
                    Me._adapter.DeleteCommand = builder.GetDeleteCommand()
                    AddHandler Me._adapter.RowUpdated, AddressOf OnRowUpdated
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        Private Sub OnRowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                Dim identity As New OleDbCommand("SELECT @@IDENTITY", e.Command.Connection)
                e.Row("UniqueID") = CInt(identity.ExecuteScalar())
            End If
        End Sub
    End Class
End Namespace
