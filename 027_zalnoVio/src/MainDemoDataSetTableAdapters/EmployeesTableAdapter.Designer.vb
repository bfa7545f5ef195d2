Option Strict Off
Option Explicit On

Namespace MainDemoDataSetTableAdapters

    ''' <summary>Fills MainDemoDataSet.Employees from the main database (My.Settings.MainDemoConnectionString).</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Partial Public Class EmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM Employees", Global.zalnoVio.My.MySettings.Default.MainDemoConnectionString)
            Return adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
