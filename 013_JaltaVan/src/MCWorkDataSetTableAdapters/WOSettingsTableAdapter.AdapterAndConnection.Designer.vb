Imports System.Data.OleDb

Namespace MCWorkDataSetTableAdapters

    ''' <summary>
    ''' The members of the WOSettings adapter its designer pieces lack: the adapter on the work-order database,
    ''' whose insert/update/delete commands come from a command builder.
    ''' </summary>
    Partial Public Class WOSettingsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM WOSettings", New OleDbConnection(My.MySettings.Default.MCWorkConnectionString1))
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
