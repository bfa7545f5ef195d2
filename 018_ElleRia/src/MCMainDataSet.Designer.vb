Option Strict Off
Option Explicit On

' Typed DataSet of the Purchasing module: the MCMain tables its screens and routines use (Employees,
' Inventory, Budgets, Parts_Move, Parts_Costs, EquipLog). Columns a table does not list here are added
' by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("MCMainDataSet")>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Private tableEmployees As EmployeesDataTable
    Private tableInventory As InventoryDataTable
    Private tableBudgets As BudgetsDataTable
    Private tableParts_Move As Parts_MoveDataTable
    Private tableParts_Costs As Parts_CostsDataTable
    Private tableEquipLog As EquipLogDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property

    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property

    Public ReadOnly Property Budgets() As BudgetsDataTable
        Get
            Return Me.tableBudgets
        End Get
    End Property

    Public ReadOnly Property Parts_Move() As Parts_MoveDataTable
        Get
            Return Me.tableParts_Move
        End Get
    End Property

    Public ReadOnly Property Parts_Costs() As Parts_CostsDataTable
        Get
            Return Me.tableParts_Costs
        End Get
    End Property

    Public ReadOnly Property EquipLog() As EquipLogDataTable
        Get
            Return Me.tableEquipLog
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCMainDataSet = CType(MyBase.Clone(), MCMainDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableEmployees = CType(MyBase.Tables("Employees"), EmployeesDataTable)
        Me.tableInventory = CType(MyBase.Tables("Inventory"), InventoryDataTable)
        Me.tableBudgets = CType(MyBase.Tables("Budgets"), BudgetsDataTable)
        Me.tableParts_Move = CType(MyBase.Tables("Parts_Move"), Parts_MoveDataTable)
        Me.tableParts_Costs = CType(MyBase.Tables("Parts_Costs"), Parts_CostsDataTable)
        Me.tableEquipLog = CType(MyBase.Tables("EquipLog"), EquipLogDataTable)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "MCMainDataSet"
        Me.EnforceConstraints = True
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableBudgets = New BudgetsDataTable()
        MyBase.Tables.Add(Me.tableBudgets)
        Me.tableParts_Move = New Parts_MoveDataTable()
        MyBase.Tables.Add(Me.tableParts_Move)
        Me.tableParts_Costs = New Parts_CostsDataTable()
        MyBase.Tables.Add(Me.tableParts_Costs)
        Me.tableEquipLog = New EquipLogDataTable()
        MyBase.Tables.Add(Me.tableEquipLog)
    End Sub

    ''' <summary>Adds a counter key column: unique, new rows numbered -1, -2, ...</summary>
    Private Shared Sub AddCounter(ByVal table As Global.System.Data.DataTable, ByVal name As String)
        Dim col As Global.System.Data.DataColumn = table.Columns.Add(name, GetType(Integer))
        col.AutoIncrement = True
        col.AutoIncrementSeed = -1
        col.AutoIncrementStep = -1
        col.AllowDBNull = False
        col.Unique = True
        table.PrimaryKey = New Global.System.Data.DataColumn() {col}
    End Sub

    <Global.System.Serializable()>
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Employees"
            Me.BeginInit()
            AddCounter(Me, "EmployID")
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Title", GetType(String))
            Me.Columns.Add("HomePhone", GetType(String))
            Me.Columns.Add("MobilePhone", GetType(String))
            Me.Columns.Add("CellPhone", GetType(String))
            Me.Columns.Add("Address1", GetType(String))
            Me.Columns.Add("Address2", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("ZipCode", GetType(String))
            Me.Columns.Add("EmgContact", GetType(String))
            Me.Columns.Add("EmgPhone", GetType(String))
            Me.Columns.Add("MType", GetType(Short))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("Picture", GetType(Byte()))
            Me.Columns.Add("Reference", GetType(String))
            Me.Columns.Add("HireDate", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("EmgRelation", GetType(String))
            Me.Columns.Add("Crew", GetType(String))
            Me.Columns.Add("PayRate", GetType(String))
            Me.Columns.Add("DOB", GetType(Date))
            Me.Columns.Add("SSNo", GetType(String))
            Me.Columns.Add("Sex", GetType(String))
            Me.Columns.Add("MaritalStatus", GetType(String))
            Me.Columns.Add("User1", GetType(String))
            Me.Columns.Add("User2", GetType(String))
            Me.Columns.Add("User3", GetType(String))
            Me.Columns.Add("User4", GetType(String))
            Me.Columns.Add("User5", GetType(String))
            Me.Columns.Add("User6", GetType(String))
            Me.Columns.Add("User7", GetType(String))
            Me.Columns.Add("User8", GetType(String))
            Me.Columns.Add("JobTitle", GetType(String))
            Me.Columns.Add("Charges", GetType(String))
            Me.Columns.Add("EMail", GetType(String))
            Me.Columns.Add("Inactive", GetType(Short))
            Me.Columns.Add("Resume", GetType(Short))
            Me.Columns.Add("Rehire", GetType(Short))
            Me.Columns.Add("TermDate", GetType(String))
            Me.Columns.Add("ReasonLeaving", GetType(String))
            Me.Columns.Add("Security", GetType(String))
            Me.Columns.Add("OfficePhone", GetType(String))
            Me.Columns.Add("OfficeExt", GetType(String))
            Me.Columns.Add("IsMechanic", GetType(Boolean))
            Me.Columns.Add("Country", GetType(String))
            Me.Columns.Add("ReportsTo", GetType(String))
            Me.Columns.Add("CitizenProof", GetType(Boolean))
            Me.Columns.Add("Exemptions", GetType(Integer))
            Me.Columns.Add("AddAmount", GetType(Double))
            Me.Columns.Add("Payroll1", GetType(String))
            Me.Columns.Add("Payroll2", GetType(String))
            Me.Columns.Add("Payroll3", GetType(String))
            Me.Columns.Add("SecurityLevel", GetType(String))
            Me.Columns.Add("SecurityDate", GetType(Date))
            Me.Columns.Add("Memo", GetType(String))
            Me.Columns.Add("JobClass", GetType(String))
            Me.Columns.Add("MechCnt", GetType(Integer))
            Me.Columns.Add("Pager", GetType(String))
            Me.Columns.Add("Reason", GetType(String))
            Me.Columns.Add("Relation", GetType(String))
            Me.Columns.Add("oldID", GetType(Integer))
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class InventoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Inventory"
            Me.BeginInit()
            AddCounter(Me, "PartCnt")
            Me.Columns.Add("EquipmentID", GetType(Integer))
            Me.Columns.Add("Reference", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Manufacturer", GetType(String))
            Me.Columns.Add("PartNo", GetType(String))
            Me.Columns.Add("Specs", GetType(String))
            Me.Columns.Add("Vendor", GetType(String))
            Me.Columns.Add("StorageLocation", GetType(String))
            Me.Columns.Add("EquipmentName", GetType(String))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("MinLevel", GetType(Short))
            Me.Columns.Add("MaxLevel", GetType(Short))
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("Reorder", GetType(Short))
            Me.Columns.Add("UnitType", GetType(String))
            Me.Columns.Add("Temp", GetType(Integer))
            Me.Columns.Add("InStockQty", GetType(Short))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("ItemUnit", GetType(Short))
            Me.Columns.Add("LastPurchase", GetType(String))
            Me.Columns.Add("LastActivity", GetType(Date))
            Me.Columns.Add("ActivityType", GetType(String))
            Me.Columns.Add("Classification", GetType(String))
            Me.Columns.Add("Account", GetType(String))
            Me.Columns.Add("SellPrice", GetType(Decimal))
            Me.Columns.Add("OnOrder", GetType(Boolean))
            Me.Columns.Add("Attach1", GetType(String))
            Me.Columns.Add("Attach2", GetType(String))
            Me.Columns.Add("Selected", GetType(Boolean))
            Me.Columns.Add("Discontinue", GetType(Boolean))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("StorageAisle", GetType(String))
            Me.Columns.Add("StorageBin", GetType(String))
            Me.Columns.Add("Uses", GetType(String))
            Me.Columns.Add("GrpTitle", GetType(String))
            Me.Columns.Add("Barcode", GetType(Byte()))
            Me.Columns.Add("BarcodeText", GetType(String))
            Me.Columns.Add("User1", GetType(String))
            Me.Columns.Add("User2", GetType(String))
            Me.Columns.Add("User3", GetType(String))
            Me.Columns.Add("User4", GetType(String))
            Me.Columns.Add("User5", GetType(String))
            Me.Columns.Add("User6", GetType(String))
            Me.Columns.Add("User7", GetType(String))
            Me.Columns.Add("Title1", GetType(String))
            Me.Columns.Add("Title2", GetType(String))
            Me.Columns.Add("Title3", GetType(String))
            Me.Columns.Add("Title4", GetType(String))
            Me.Columns.Add("Title5", GetType(String))
            Me.Columns.Add("Title6", GetType(String))
            Me.Columns.Add("Title7", GetType(String))
            Me.Columns.Add("Title8", GetType(String))
            Me.Columns.Add("UniqueID", GetType(Integer))
            Me.Columns.Add("Class", GetType(String))
            Me.Columns.Add("Discontinued", GetType(String))
            Me.Columns.Add("DiskName", GetType(String))
            Me.Columns.Add("EquipID", GetType(Integer))
            Me.Columns.Add("ItemsUnit", GetType(String))
            Me.Columns.Add("PartPic", GetType(Byte()))
            Me.Columns.Add("PartPict", GetType(String))
            Me.Columns.Add("Storage", GetType(String))
            Me.Columns.Add("VendorCnt", GetType(Integer))
            Me.Columns.Add("ReorderQty", GetType(Double))
            Me.Columns.Add("User8", GetType(String))
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class BudgetsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Budgets"
            Me.BeginInit()
            AddCounter(Me, "BudgetID")
            Me.Columns.Add("BudType", GetType(Short))
            Me.Columns.Add("BudGroup", GetType(String))
            Me.Columns.Add("BudYear", GetType(Integer))
            Me.Columns.Add("BudCat", GetType(String))
            Me.Columns.Add("act_JAN", GetType(Decimal))
            Me.Columns.Add("act_FEB", GetType(Decimal))
            Me.Columns.Add("act_MAR", GetType(Decimal))
            Me.Columns.Add("act_APR", GetType(Decimal))
            Me.Columns.Add("act_MAY", GetType(Decimal))
            Me.Columns.Add("act_JUN", GetType(Decimal))
            Me.Columns.Add("act_JUL", GetType(Decimal))
            Me.Columns.Add("act_AUG", GetType(Decimal))
            Me.Columns.Add("act_SEP", GetType(Decimal))
            Me.Columns.Add("act_OCT", GetType(Decimal))
            Me.Columns.Add("act_NOV", GetType(Decimal))
            Me.Columns.Add("act_DEC", GetType(Decimal))
            Me.Columns.Add("bud_JAN", GetType(Decimal))
            Me.Columns.Add("bud_FEB", GetType(Decimal))
            Me.Columns.Add("bud_MAR", GetType(Decimal))
            Me.Columns.Add("bud_APR", GetType(Decimal))
            Me.Columns.Add("bud_MAY", GetType(Decimal))
            Me.Columns.Add("bud_JUN", GetType(Decimal))
            Me.Columns.Add("bud_JUL", GetType(Decimal))
            Me.Columns.Add("bud_AUG", GetType(Decimal))
            Me.Columns.Add("bud_SEP", GetType(Decimal))
            Me.Columns.Add("bud_OCT", GetType(Decimal))
            Me.Columns.Add("bud_NOV", GetType(Decimal))
            Me.Columns.Add("bud_DEC", GetType(Decimal))
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class Parts_MoveDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Move"
            Me.BeginInit()
            AddCounter(Me, "MoveCnt")
            Me.Columns.Add("PartCnt", GetType(Integer))
            Me.Columns.Add("ActivityType", GetType(String))
            Me.Columns.Add("Qty", GetType(Short))
            Me.Columns.Add("RefID", GetType(String))
            Me.Columns.Add("Account", GetType(String))
            Me.Columns.Add("UserName", GetType(String))
            Me.Columns.Add("DocRef", GetType(String))
            Me.Columns.Add("EquipCnt", GetType(Integer))
            Me.Columns.Add("DocumentID", GetType(Integer))
            Me.Columns.Add("ActDate", GetType(Date))
            Me.Columns.Add("ParentID", GetType(Integer))
            Me.Columns.Add("Date", GetType(Date))
            Me.Columns.Add("PartID", GetType(Integer))
            Me.Columns.Add("PODate", GetType(Date))
            Me.Columns.Add("MoveID", GetType(Integer))
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class Parts_CostsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Costs"
            Me.BeginInit()
            AddCounter(Me, "CostCnt")
            Me.Columns.Add("ParentID", GetType(Integer))
            Me.Columns.Add("VendorName", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("CostDate", GetType(Date))
            Me.Columns.Add("UnitCost", GetType(Decimal))
            Me.Columns.Add("CostID", GetType(Integer))
            Me.Columns.Add("ContactCnt", GetType(Integer))
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class EquipLogDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "EquipLog"
            Me.BeginInit()
            AddCounter(Me, "LogID")
            Me.Columns.Add("EquipCnt", GetType(Integer))
            Me.Columns.Add("Entry", GetType(String))
            Me.Columns.Add("Details", GetType(String))
            Me.Columns.Add("LogType", GetType(String))
            Me.Columns.Add("ParentID", GetType(Integer))
            Me.Columns.Add("LogDate", GetType(Date))
            Me.Columns.Add("EquipID", GetType(Integer))
            Me.Columns.Add("AssetID", GetType(Integer))
            Me.Columns.Add("Date", GetType(Date))
            Me.EndInit()
        End Sub
    End Class

End Class
