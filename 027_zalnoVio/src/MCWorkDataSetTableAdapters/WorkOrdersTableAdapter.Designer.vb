Option Strict Off
Option Explicit On

Namespace MCWorkDataSetTableAdapters

    ''' <summary>Fills MCWorkDataSet.WorkOrders from the work order database (My.Settings.MCWorkConnectionString).</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Partial Public Class WorkOrdersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM WorkOrders", Global.zalnoVio.My.MySettings.Default.MCWorkConnectionString)
            Return adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
