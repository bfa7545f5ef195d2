Imports System.Data.OleDb

Namespace MCMainDataSetTableAdapters

    ''' <summary>
    ''' Fills the MainSettings table of MCMainDataSet from the main database (My.Settings.MCMainConnectionString,
    ''' set to connMain) and writes its changes back.
    ''' </summary>
    Partial Public Class MainSettingsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM MainSettings", New OleDbConnection(Global.Maintenance_Coordinator.My.MySettings.Default.MCMainConnectionString))
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As OleDbConnection
            Get
                Return Me.Adapter.SelectCommand.Connection
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.MainSettingsDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function GetData() As MCMainDataSet.MainSettingsDataTable
            Dim dataTable As New MCMainDataSet.MainSettingsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overridable Function Update(ByVal dataTable As MCMainDataSet.MainSettingsDataTable) As Integer
            If (Me.Adapter.UpdateCommand Is Nothing) Then
                Dim builder As New OleDbCommandBuilder(Me.Adapter)
                Me.Adapter.InsertCommand = builder.GetInsertCommand()
                Me.Adapter.UpdateCommand = builder.GetUpdateCommand()
                Me.Adapter.DeleteCommand = builder.GetDeleteCommand()
            End If
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
