Imports System.Data.OleDb

Namespace MCWorkDataSetTableAdapters

    ''' <summary>
    ''' Fills the WorkOrders table of MCWorkDataSet from the module's work-order database (WOConnect).
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class WorkOrdersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter("SELECT * FROM WorkOrders", New OleDbConnection(WOConnect()))
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCWorkDataSet.WorkOrdersDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
