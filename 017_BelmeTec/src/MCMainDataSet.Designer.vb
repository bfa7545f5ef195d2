Option Strict Off
Option Explicit On

' Typed DataSet of the Properties module: the MCMain tables its main screen binds to (Properties,
' Equipment, Special, TreeDocs, Prop_Inventory). Columns a table does not list here are added by Fill
' from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("MCMainDataSet")>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Private tableProperties As PropertiesDataTable
    Private tableEquipment As EquipmentDataTable
    Private tableSpecial As SpecialDataTable
    Private tableTreeDocs As TreeDocsDataTable
    Private tableProp_Inventory As Prop_InventoryDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Properties() As PropertiesDataTable
        Get
            Return Me.tableProperties
        End Get
    End Property

    Public ReadOnly Property Equipment() As EquipmentDataTable
        Get
            Return Me.tableEquipment
        End Get
    End Property

    Public ReadOnly Property Special() As SpecialDataTable
        Get
            Return Me.tableSpecial
        End Get
    End Property

    Public ReadOnly Property TreeDocs() As TreeDocsDataTable
        Get
            Return Me.tableTreeDocs
        End Get
    End Property

    Public ReadOnly Property Prop_Inventory() As Prop_InventoryDataTable
        Get
            Return Me.tableProp_Inventory
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCMainDataSet = CType(MyBase.Clone(), MCMainDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableProperties = CType(MyBase.Tables("Properties"), PropertiesDataTable)
        Me.tableEquipment = CType(MyBase.Tables("Equipment"), EquipmentDataTable)
        Me.tableSpecial = CType(MyBase.Tables("Special"), SpecialDataTable)
        Me.tableTreeDocs = CType(MyBase.Tables("TreeDocs"), TreeDocsDataTable)
        Me.tableProp_Inventory = CType(MyBase.Tables("Prop_Inventory"), Prop_InventoryDataTable)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "MCMainDataSet"
        Me.EnforceConstraints = True
        Me.tableProperties = New PropertiesDataTable()
        MyBase.Tables.Add(Me.tableProperties)
        Me.tableEquipment = New EquipmentDataTable()
        MyBase.Tables.Add(Me.tableEquipment)
        Me.tableSpecial = New SpecialDataTable()
        MyBase.Tables.Add(Me.tableSpecial)
        Me.tableTreeDocs = New TreeDocsDataTable()
        MyBase.Tables.Add(Me.tableTreeDocs)
        Me.tableProp_Inventory = New Prop_InventoryDataTable()
        MyBase.Tables.Add(Me.tableProp_Inventory)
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
    Partial Public Class PropertiesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Properties"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "EquipCnt", "ClientCnt")
            AddColumns(Me, GetType(String), "Description", "ContactName", "ContactTitle", "Address1", "Address2", "City", "State", "PostalCode", "ContactPhone", "Notes", "Directions", "ContactExt", "ContactEmail", "Country",
                       "User1", "User2", "User3", "User4", "User5", "User6", "User7", "User8")
            AddColumns(Me, GetType(Boolean), "IsActive")
            AddColumns(Me, GetType(Integer), "PropertyID")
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
            AddColumns(Me, GetType(Integer), "PropertyID")
            AddColumns(Me, GetType(String), "Reference", "Description", "Manufacturer", "ModelNo", "SerialNo")
            AddColumns(Me, GetType(Double), "MeterValue")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class SpecialDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Special"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "ParentID")
            AddColumns(Me, GetType(Short), "ModuleNo", "Type")
            AddColumns(Me, GetType(String), "GroupName", "Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8", "Title9", "Title10",
                       "Field1", "Field2", "Field3", "Field4", "Field5", "Field6", "Field7", "Field8", "Field9", "Field10")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class TreeDocsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "TreeDocs"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(String), "Description")
            AddColumns(Me, GetType(Integer), "FolderUID", "FolderID")
            AddColumns(Me, GetType(String), "Link", "MainDoc")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class Prop_InventoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Prop_Inventory"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "ParentUID")
            AddColumns(Me, GetType(String), "Description", "RoomArea", "Classification", "Manufacturer", "Model", "Notes")
            AddColumns(Me, GetType(Double), "Qty")
            AddColumns(Me, GetType(String), "SerialNo", "SupplierName")
            AddColumns(Me, GetType(Integer), "VendorUID")
            Me.EndInit()
        End Sub
    End Class
End Class
