Option Strict Off
Option Explicit On

' Typed DataSet of the Properties module on the work-order database: the WorkOrders table that the
' asset work-order list binds to, with the columns its grid shows. Columns the table does not list
' here are added by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("MCWorkDataSet")>
Partial Public Class MCWorkDataSet
    Inherits Global.System.Data.DataSet

    Private tableWorkOrders As WorkOrdersDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property WorkOrders() As WorkOrdersDataTable
        Get
            Return Me.tableWorkOrders
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCWorkDataSet = CType(MyBase.Clone(), MCWorkDataSet)
        cln.tableWorkOrders = CType(cln.Tables("WorkOrders"), WorkOrdersDataTable)
        Return cln
    End Function

    Private Sub InitClass()
        Me.DataSetName = "MCWorkDataSet"
        Me.EnforceConstraints = True
        Me.tableWorkOrders = New WorkOrdersDataTable()
        MyBase.Tables.Add(Me.tableWorkOrders)
    End Sub

    <Global.System.Serializable()>
    Partial Public Class WorkOrdersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "WorkOrders"
            Me.BeginInit()
            Dim col As Global.System.Data.DataColumn = Me.Columns.Add("UniqueID", GetType(Integer))
            col.AllowDBNull = False
            col.Unique = True
            Me.PrimaryKey = New Global.System.Data.DataColumn() {col}
            Me.Columns.Add("StartDate", GetType(Date))
            Me.Columns.Add("EndDate", GetType(Date))
            Me.Columns.Add("CompletionDate", GetType(Date))
            Me.Columns.Add("TaskID", GetType(String))
            Me.Columns.Add("Subject", GetType(String))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("Status", GetType(Integer))
            Me.Columns.Add("AssetID", GetType(Integer))
            Me.EndInit()
        End Sub
    End Class
End Class
