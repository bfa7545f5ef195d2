Imports System.Data.OleDb

Namespace MCMainDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves the Special table of MCMainDataSet on the library's main database (MainConnect).
    ''' Inserts, updates and deletes come from a command builder; a new row gets its UniqueID back from
    ''' @@IDENTITY on the connection of the insert.
    ''' </summary>
    Partial Public Class SpecialTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' The DataSet's columns only: a Yes/No column it lacks (PrintList in the purchase database)
                    ' stores 0 for the null it would be saved with, and a later save of the row then finds no match.
                    Me._adapter = New OleDbDataAdapter("SELECT UniqueID, ParentID, ModuleNo, Type, GroupName, Title1, Title2, Title3, Title4, Title5, Title6, Title7, Title8, Title9, Title10, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10 FROM Special", New OleDbConnection(MainConnect()))
                    Dim builder As New OleDbCommandBuilder(Me._adapter)
                    Me._adapter.InsertCommand = builder.GetInsertCommand()
                    Me._adapter.UpdateCommand = builder.GetUpdateCommand()
                    Me._adapter.DeleteCommand = builder.GetDeleteCommand()
                    AddHandler Me._adapter.RowUpdated, AddressOf OnRowUpdated
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub OnRowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                Dim identity As New OleDbCommand("SELECT @@IDENTITY", e.Command.Connection)
                e.Row("UniqueID") = CInt(identity.ExecuteScalar())
            End If
        End Sub

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.SpecialDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As MCMainDataSet.SpecialDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
