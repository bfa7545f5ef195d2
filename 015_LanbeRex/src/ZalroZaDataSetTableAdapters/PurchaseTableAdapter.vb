Imports System.Data.OleDb

Namespace ZalroZaDataSetTableAdapters

    ''' <summary>
    ''' Fills and saves the Purchase table of ZalroZaDataSet on the purchasing database (connBuy of the lookups
    ''' library, read by GetMCSet). Inserts, updates and deletes come from a command builder.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class PurchaseTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM Purchase", New OleDbConnection(zalsaRex.modLookups.connBuy))
                    Dim builder As New OleDbCommandBuilder(Me._adapter)
                    Me._adapter.InsertCommand = builder.GetInsertCommand()
                    Me._adapter.UpdateCommand = builder.GetUpdateCommand()
                    Me._adapter.DeleteCommand = builder.GetDeleteCommand()
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As ZalroZaDataSet.PurchaseDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
