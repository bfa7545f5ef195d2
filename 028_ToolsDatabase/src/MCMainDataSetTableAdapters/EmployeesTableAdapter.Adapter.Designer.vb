Imports System.Data.OleDb

Namespace MCMainDataSetTableAdapters

    ''' <summary>
    ''' The adapter the Employees Insert and Update pieces use, on the main database
    ''' (ToolsData.MainConnect), with its commands from a command builder.
    ''' </summary>
    Partial Public Class EmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM Employees", New OleDbConnection(ToolsData.MainConnect()))
                    Dim builder As New OleDbCommandBuilder(Me._adapter)
                    Me._adapter.InsertCommand = builder.GetInsertCommand()
                    Me._adapter.UpdateCommand = builder.GetUpdateCommand()
                    Me._adapter.DeleteCommand = builder.GetDeleteCommand()
                End If
                Return Me._adapter
            End Get
        End Property
    End Class
End Namespace
