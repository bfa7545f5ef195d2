Option Strict Off
Option Explicit On

''' <summary>
''' Typed DataSet of the mechanic picker: the WorkOrders table of the work order database. The
''' columns its schedule filter reads are listed; Fill adds the others from the database.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>
Partial Public Class MCWorkDataSet
    Inherits Global.System.Data.DataSet

    Private tableWorkOrders As Global.System.Data.DataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "MCWorkDataSet"
        Me.tableWorkOrders = New Global.System.Data.DataTable("WorkOrders")
        Dim key As Global.System.Data.DataColumn = Me.tableWorkOrders.Columns.Add("UniqueID", GetType(Integer))
        Me.tableWorkOrders.PrimaryKey = New Global.System.Data.DataColumn() {key}
        Me.tableWorkOrders.Columns.Add("TaskID", GetType(String))
        Me.tableWorkOrders.Columns.Add("StartDate", GetType(Date))
        For Each name As String In New String() {"Status", "Assign1", "Assign2", "Assign3"}
            Me.tableWorkOrders.Columns.Add(name, GetType(Integer))
        Next
        MyBase.Tables.Add(Me.tableWorkOrders)
    End Sub

    Public ReadOnly Property WorkOrders() As Global.System.Data.DataTable
        Get
            Return Me.tableWorkOrders
        End Get
    End Property
End Class
