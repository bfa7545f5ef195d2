Imports System.Data.OleDb

Namespace ZalroZaDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves the Purchase table of ZalroZaDataSet on the purchase database (POConnect).
    ''' Inserts, updates and deletes come from a command builder; a new row gets its UniqueID back
    ''' from @@IDENTITY on the connection of the insert.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class PurchaseTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM Purchase", New OleDbConnection(POData.POConnect()))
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

        Public Overridable Function Fill(ByVal dataTable As ZalroZaDataSet.PurchaseDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As ZalroZaDataSet.PurchaseDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As ZalroZaDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Purchase")
        End Function
    End Class
End Namespace
