Option Strict Off
Option Explicit On

' Typed DataSet of the lookups library: the MCMain tables its dialogs bind to (Inventory,
' Parts_Compare, Equipment, Employees). Columns a table does not list here are added by Fill from
' the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("MCMainDataSet")>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Private tableInventory As InventoryDataTable
    Private tableParts_Compare As Parts_CompareDataTable
    Private tableEquipment As EquipmentDataTable
    Private tableEmployees As EmployeesDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property

    Public ReadOnly Property Parts_Compare() As Parts_CompareDataTable
        Get
            Return Me.tableParts_Compare
        End Get
    End Property

    Public ReadOnly Property Equipment() As EquipmentDataTable
        Get
            Return Me.tableEquipment
        End Get
    End Property

    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCMainDataSet = CType(MyBase.Clone(), MCMainDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableInventory = CType(MyBase.Tables("Inventory"), InventoryDataTable)
        Me.tableParts_Compare = CType(MyBase.Tables("Parts_Compare"), Parts_CompareDataTable)
        Me.tableEquipment = CType(MyBase.Tables("Equipment"), EquipmentDataTable)
        Me.tableEmployees = CType(MyBase.Tables("Employees"), EmployeesDataTable)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "MCMainDataSet"
        Me.EnforceConstraints = True
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableParts_Compare = New Parts_CompareDataTable()
        MyBase.Tables.Add(Me.tableParts_Compare)
        Me.tableEquipment = New EquipmentDataTable()
        MyBase.Tables.Add(Me.tableEquipment)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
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

    Private Shared Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal type As Global.System.Type, ByVal ParamArray names() As String)
        For Each name As String In names
            table.Columns.Add(name, type)
        Next
    End Sub

    <Global.System.Serializable()>
    Partial Public Class InventoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Inventory"
            Me.BeginInit()
            AddCounter(Me, "PartCnt")
            AddColumns(Me, GetType(Integer), "EquipmentID", "VendorID", "Temp")
            AddColumns(Me, GetType(String), "Reference", "Description", "Manufacturer", "PartNo", "Specs", "Vendor", "StorageLocation", "EquipmentName", "UnitType", "Notes", "LastPurchase", "ActivityType", "Classification", "Account", "Attach1", "Attach2", "Location", "StorageAisle", "StorageBin", "Uses", "GrpTitle", "BarcodeText",
                       "User1", "User2", "User3", "User4", "User5", "User6", "User7", "Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8")
            AddColumns(Me, GetType(Decimal), "UnitPrice", "SellPrice")
            AddColumns(Me, GetType(Short), "MinLevel", "MaxLevel", "Reorder", "InStockQty", "ItemUnit")
            AddColumns(Me, GetType(Date), "LastActivity")
            AddColumns(Me, GetType(Boolean), "OnOrder", "Selected", "Discontinue")
            AddColumns(Me, GetType(Byte()), "Picture", "Barcode")
            AddColumns(Me, GetType(Guid), "UniqueID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class Parts_CompareDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Compare"
            Me.BeginInit()
            AddCounter(Me, "CompareCnt")
            AddColumns(Me, GetType(Integer), "ParentID", "ContactID")
            AddColumns(Me, GetType(String), "ContactCo")
            AddColumns(Me, GetType(Double), "UnitPrice")
            AddColumns(Me, GetType(Boolean), "IsCompatible")
            AddColumns(Me, GetType(Date), "ActDate")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class EquipmentDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Equipment"
            Me.BeginInit()
            AddCounter(Me, "EquipID")
            AddColumns(Me, GetType(String), "Description", "Reference", "Manufacturer", "ModelNo", "SerialNo", "Location", "Classification", "MeterValue")
            AddColumns(Me, GetType(Boolean), "InService")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Employees"
            Me.BeginInit()
            AddCounter(Me, "EmployID")
            AddColumns(Me, GetType(String), "Name", "Title", "HomePhone", "MobilePhone", "CellPhone", "Address1", "Address2", "City", "State", "ZipCode", "EmgContact", "EmgPhone")
            AddColumns(Me, GetType(Short), "MType")
            AddColumns(Me, GetType(String), "Notes")
            AddColumns(Me, GetType(Byte()), "Picture")
            AddColumns(Me, GetType(String), "Reference", "HireDate", "Status", "EmgRelation", "Crew", "PayRate")
            AddColumns(Me, GetType(Date), "DOB")
            AddColumns(Me, GetType(String), "SSNo", "Sex", "MaritalStatus", "User1", "User2", "User3", "User4", "User5", "User6", "User7", "User8", "JobTitle", "Charges", "EMail")
            AddColumns(Me, GetType(Short), "Inactive", "Resume", "Rehire")
            AddColumns(Me, GetType(String), "TermDate", "ReasonLeaving", "Security", "OfficePhone", "OfficeExt")
            AddColumns(Me, GetType(Boolean), "IsMechanic")
            AddColumns(Me, GetType(String), "Country", "ReportsTo", "recMemo", "Department")
            AddColumns(Me, GetType(Boolean), "CitizenProof")
            AddColumns(Me, GetType(Integer), "Exemptions")
            AddColumns(Me, GetType(Double), "AddAmount")
            AddColumns(Me, GetType(String), "Payroll1", "Payroll2", "Payroll3", "SecurityLevel")
            AddColumns(Me, GetType(Date), "SecurityDate")
            Me.EndInit()
        End Sub
    End Class
End Class

Namespace MCMainDataSetTableAdapters

    ' Each adapter reads its whole table over the MCMain connection of My.Settings.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class InventoryTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM Inventory", Me.Connection))
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.zalsaRex.My.MySettings.Default.MCMainConnectionString)
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.InventoryDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class Parts_CompareTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM Parts_Compare", Me.Connection))
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.zalsaRex.My.MySettings.Default.MCMainConnectionString)
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.Parts_CompareDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class EquipmentTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM Equipment", Me.Connection))
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.zalsaRex.My.MySettings.Default.MCMainConnectionString)
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.EquipmentDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class EmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        ' The order of the insert parameters is the order of the arguments of Insert.
        Private Shared ReadOnly InsertColumns() As String = {"Name", "Title", "HomePhone", "MobilePhone", "CellPhone", "Address1", "Address2", "City", "State", "ZipCode", "EmgContact", "EmgPhone", "MType", "Notes", "Picture", "Reference", "HireDate", "Status", "EmgRelation", "Crew", "PayRate", "DOB", "SSNo", "Sex", "MaritalStatus",
            "User1", "User2", "User3", "User4", "User5", "User6", "User7", "User8", "JobTitle", "Charges", "EMail", "Inactive", "Resume", "Rehire", "TermDate", "ReasonLeaving", "Security", "OfficePhone", "OfficeExt", "IsMechanic", "Country", "ReportsTo", "recMemo", "Department", "CitizenProof", "Exemptions", "AddAmount",
            "Payroll1", "Payroll2", "Payroll3", "SecurityLevel", "SecurityDate"}

        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM Employees", Me.Connection))
                    Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO Employees ([" & String.Join("], [", InsertColumns) & "]) VALUES (" & String.Join(", ", Enumerable.Repeat("?", InsertColumns.Length)) & ")", Me.Connection)
                    For Each name As String In InsertColumns
                        Me._adapter.InsertCommand.Parameters.AddWithValue(name, Global.System.DBNull.Value).SourceColumn = name
                    Next
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.zalsaRex.My.MySettings.Default.MCMainConnectionString)
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As MCMainDataSet.EmployeesDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
