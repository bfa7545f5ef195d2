Imports System.Data.OleDb

Namespace ObmeRelDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves the QuickAssign table of ObmeRelDataSet from ListTable on ListConnect (the safety database unless a caller names another).
    ''' Inserts, updates and deletes come from a command builder; a new row gets its AssignID back from
    ''' @@IDENTITY on the connection of the insert.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class QuickAssignTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' The list's table and database: QuickAssign on the safety database, or a list of the same
        ''' columns that a caller names before the first fill (the issues module's IssueAssign).
        ''' </summary>
        Public Property ListTable As String = "QuickAssign"
        Private _listConnect As String = ""
        Public Property ListConnect As String
            Get
                Return If(_listConnect = "", SafeConnect(), _listConnect)
            End Get
            Set(value As String)
                _listConnect = value
            End Set
        End Property

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM " & ListTable, New OleDbConnection(ListConnect))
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
                e.Row("AssignID") = CInt(identity.ExecuteScalar())
            End If
        End Sub

        Public Overridable Function Fill(ByVal dataTable As ObmeRelDataSet.QuickAssignDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As ObmeRelDataSet.QuickAssignDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
