Option Strict Off
Option Explicit On

' The pieces of MCMainDataSet that the generated slices of this folder lack: the tables, rows,
' row-change events and table members no slice holds, written in the same form as the slices.
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable()>
    Public Class AttachmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttachmentsRow)

        Private columnAttachCnt As Global.System.Data.DataColumn
        Private columnModuleNo As Global.System.Data.DataColumn
        Private columnParentID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnPath As Global.System.Data.DataColumn
        Private columnAttType As Global.System.Data.DataColumn
        Public ReadOnly Property AttachCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachCnt
            End Get
        End Property
        Public ReadOnly Property ModuleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleNo
            End Get
        End Property
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPath
            End Get
        End Property
        Public ReadOnly Property AttTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttType
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "Attachments"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As AttachmentsRow
            Get
                Return CType(Me.Rows(index), AttachmentsRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttachmentsDataTable = CType(MyBase.Clone(), AttachmentsDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttachmentsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnAttachCnt = MyBase.Columns("AttachCnt")
            Me.columnModuleNo = MyBase.Columns("ModuleNo")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPath = MyBase.Columns("Path")
            Me.columnAttType = MyBase.Columns("AttType")
        End Sub
        Private Sub InitClass()
            Me.columnAttachCnt = New Global.System.Data.DataColumn("AttachCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachCnt)
            Me.columnModuleNo = New Global.System.Data.DataColumn("ModuleNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleNo)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPath = New Global.System.Data.DataColumn("Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPath)
            Me.columnAttType = New Global.System.Data.DataColumn("AttType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttachCnt}, True))
            Me.columnAttachCnt.AutoIncrement = True
            Me.columnAttachCnt.AutoIncrementSeed = -1
            Me.columnAttachCnt.AutoIncrementStep = -1
            Me.columnAttachCnt.AllowDBNull = False
            Me.columnAttachCnt.Unique = True
        End Sub
        Public Function NewAttachmentsRow() As AttachmentsRow
            Return CType(Me.NewRow(), AttachmentsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttachmentsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttachmentsRow)
        End Function
    End Class

    <Global.System.Serializable()>
    Public Class EquipInventoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquipInventoryRow)

        Private columnInvCnt As Global.System.Data.DataColumn
        Private columnEquipCnt As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnReference As Global.System.Data.DataColumn
        Private columnQty As Global.System.Data.DataColumn
        Private columnMemo As Global.System.Data.DataColumn
        Public ReadOnly Property InvCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvCnt
            End Get
        End Property
        Public ReadOnly Property EquipCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipCnt
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "EquipInventory"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As EquipInventoryRow
            Get
                Return CType(Me.Rows(index), EquipInventoryRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EquipInventoryDataTable = CType(MyBase.Clone(), EquipInventoryDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EquipInventoryDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnInvCnt = MyBase.Columns("InvCnt")
            Me.columnEquipCnt = MyBase.Columns("EquipCnt")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnMemo = MyBase.Columns("Memo")
        End Sub
        Private Sub InitClass()
            Me.columnInvCnt = New Global.System.Data.DataColumn("InvCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvCnt)
            Me.columnEquipCnt = New Global.System.Data.DataColumn("EquipCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipCnt)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvCnt}, True))
            Me.columnInvCnt.AutoIncrement = True
            Me.columnInvCnt.AutoIncrementSeed = -1
            Me.columnInvCnt.AutoIncrementStep = -1
            Me.columnInvCnt.AllowDBNull = False
            Me.columnInvCnt.Unique = True
        End Sub
        Public Function NewEquipInventoryRow() As EquipInventoryRow
            Return CType(Me.NewRow(), EquipInventoryRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EquipInventoryRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EquipInventoryRow)
        End Function
    End Class

    <Global.System.Serializable()>
    Public Class Parts_AssetsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Parts_AssetsRow)

        Private columnUniqueID As Global.System.Data.DataColumn
        Private columnEquipID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnReference As Global.System.Data.DataColumn
        Private columnParentID As Global.System.Data.DataColumn
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        Public ReadOnly Property EquipIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Assets"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Parts_AssetsRow
            Get
                Return CType(Me.Rows(index), Parts_AssetsRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Parts_AssetsDataTable = CType(MyBase.Clone(), Parts_AssetsDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Parts_AssetsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnEquipID = MyBase.Columns("EquipID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnParentID = MyBase.Columns("ParentID")
        End Sub
        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnEquipID = New Global.System.Data.DataColumn("EquipID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub
        Public Function NewParts_AssetsRow() As Parts_AssetsRow
            Return CType(Me.NewRow(), Parts_AssetsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parts_AssetsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parts_AssetsRow)
        End Function
    End Class

    <Global.System.Serializable()>
    Public Class Parts_AssignDataTable
        Inherits Global.System.Data.TypedTableBase(Of Parts_AssignRow)

        Private columnAssignID As Global.System.Data.DataColumn
        Private columnPartCnt As Global.System.Data.DataColumn
        Private columnGroupCnt As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnGroupID As Global.System.Data.DataColumn
        Public ReadOnly Property AssignIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssignID
            End Get
        End Property
        Public ReadOnly Property PartCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCnt
            End Get
        End Property
        Public ReadOnly Property GroupCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupCnt
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Assign"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Parts_AssignRow
            Get
                Return CType(Me.Rows(index), Parts_AssignRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Parts_AssignDataTable = CType(MyBase.Clone(), Parts_AssignDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Parts_AssignDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnAssignID = MyBase.Columns("AssignID")
            Me.columnPartCnt = MyBase.Columns("PartCnt")
            Me.columnGroupCnt = MyBase.Columns("GroupCnt")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnGroupID = MyBase.Columns("GroupID")
        End Sub
        Private Sub InitClass()
            Me.columnAssignID = New Global.System.Data.DataColumn("AssignID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssignID)
            Me.columnPartCnt = New Global.System.Data.DataColumn("PartCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCnt)
            Me.columnGroupCnt = New Global.System.Data.DataColumn("GroupCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupCnt)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAssignID}, True))
            Me.columnAssignID.AutoIncrement = True
            Me.columnAssignID.AutoIncrementSeed = -1
            Me.columnAssignID.AutoIncrementStep = -1
            Me.columnAssignID.AllowDBNull = False
            Me.columnAssignID.Unique = True
        End Sub
        Public Function NewParts_AssignRow() As Parts_AssignRow
            Return CType(Me.NewRow(), Parts_AssignRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parts_AssignRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parts_AssignRow)
        End Function
    End Class

    <Global.System.Serializable()>
    Partial Public Class Parts_GroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Parts_GroupsRow)

        Private columnGroupID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnType As Global.System.Data.DataColumn
        Public ReadOnly Property GroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Groups"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Parts_GroupsRow
            Get
                Return CType(Me.Rows(index), Parts_GroupsRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Parts_GroupsDataTable = CType(MyBase.Clone(), Parts_GroupsDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Parts_GroupsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnType = MyBase.Columns("Type")
        End Sub
        Private Sub InitClass()
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGroupID}, True))
            Me.columnGroupID.AutoIncrement = True
            Me.columnGroupID.AutoIncrementSeed = -1
            Me.columnGroupID.AutoIncrementStep = -1
            Me.columnGroupID.AllowDBNull = False
            Me.columnGroupID.Unique = True
        End Sub
        Public Function NewParts_GroupsRow() As Parts_GroupsRow
            Return CType(Me.NewRow(), Parts_GroupsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parts_GroupsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parts_GroupsRow)
        End Function
    End Class

    Partial Public Class Parts_CompareDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Compare"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class Parts_CostsDataTable
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Parts_CostsDataTable = CType(MyBase.Clone(), Parts_CostsDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Parts_CostsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnCostCnt = MyBase.Columns("CostCnt")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnVendorName = MyBase.Columns("VendorName")
            Me.columnContactCnt = MyBase.Columns("ContactCnt")
            Me.columnUnitCost = MyBase.Columns("UnitCost")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnVendorID = MyBase.Columns("VendorID")
            Me.columnCostDate = MyBase.Columns("CostDate")
        End Sub
        Private Sub InitClass()
            Me.columnCostCnt = New Global.System.Data.DataColumn("CostCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostCnt)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnVendorName = New Global.System.Data.DataColumn("VendorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorName)
            Me.columnContactCnt = New Global.System.Data.DataColumn("ContactCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCnt)
            Me.columnUnitCost = New Global.System.Data.DataColumn("UnitCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCost)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnVendorID = New Global.System.Data.DataColumn("VendorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnCostDate = New Global.System.Data.DataColumn("CostDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCostCnt}, True))
            Me.columnCostCnt.AutoIncrement = True
            Me.columnCostCnt.AutoIncrementSeed = -1
            Me.columnCostCnt.AutoIncrementStep = -1
            Me.columnCostCnt.AllowDBNull = False
            Me.columnCostCnt.Unique = True
        End Sub
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parts_CostsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parts_CostsRow)
        End Function
    End Class

    Partial Public Class Parts_SubsDataTable
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        Public ReadOnly Property PartCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCnt
            End Get
        End Property
        Public ReadOnly Property SubIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubID
            End Get
        End Property
        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Subs"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Parts_SubsRow
            Get
                Return CType(Me.Rows(index), Parts_SubsRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Parts_SubsDataTable = CType(MyBase.Clone(), Parts_SubsDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Parts_SubsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnPartCnt = MyBase.Columns("PartCnt")
            Me.columnSubID = MyBase.Columns("SubID")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnPartCnt = New Global.System.Data.DataColumn("PartCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCnt)
            Me.columnSubID = New Global.System.Data.DataColumn("SubID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubID)
            Me.columnPartID = New Global.System.Data.DataColumn("PartID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Parts_SubsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Parts_SubsRow)
        End Function
    End Class

    Partial Public Class Parts_VendorsDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "Parts_Vendors"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As Parts_VendorsRow
            Get
                Return CType(Me.Rows(index), Parts_VendorsRow)
            End Get
        End Property
    End Class

    Partial Public Class SpecialDataTable
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecialDataTable = CType(MyBase.Clone(), SpecialDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecialDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnModuleNo = MyBase.Columns("ModuleNo")
            Me.columnType = MyBase.Columns("Type")
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me.columnTitle1 = MyBase.Columns("Title1")
            Me.columnTitle2 = MyBase.Columns("Title2")
            Me.columnTitle3 = MyBase.Columns("Title3")
            Me.columnTitle4 = MyBase.Columns("Title4")
            Me.columnTitle5 = MyBase.Columns("Title5")
            Me.columnTitle6 = MyBase.Columns("Title6")
            Me.columnTitle7 = MyBase.Columns("Title7")
            Me.columnTitle8 = MyBase.Columns("Title8")
            Me.columnTitle9 = MyBase.Columns("Title9")
            Me.columnTitle10 = MyBase.Columns("Title10")
            Me.columnField1 = MyBase.Columns("Field1")
            Me.columnField2 = MyBase.Columns("Field2")
            Me.columnField3 = MyBase.Columns("Field3")
            Me.columnField4 = MyBase.Columns("Field4")
            Me.columnField5 = MyBase.Columns("Field5")
            Me.columnField6 = MyBase.Columns("Field6")
            Me.columnField7 = MyBase.Columns("Field7")
            Me.columnField8 = MyBase.Columns("Field8")
            Me.columnField9 = MyBase.Columns("Field9")
            Me.columnField10 = MyBase.Columns("Field10")
        End Sub
        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnModuleNo = New Global.System.Data.DataColumn("ModuleNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleNo)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.columnTitle1 = New Global.System.Data.DataColumn("Title1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle1)
            Me.columnTitle2 = New Global.System.Data.DataColumn("Title2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle2)
            Me.columnTitle3 = New Global.System.Data.DataColumn("Title3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle3)
            Me.columnTitle4 = New Global.System.Data.DataColumn("Title4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle4)
            Me.columnTitle5 = New Global.System.Data.DataColumn("Title5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle5)
            Me.columnTitle6 = New Global.System.Data.DataColumn("Title6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle6)
            Me.columnTitle7 = New Global.System.Data.DataColumn("Title7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle7)
            Me.columnTitle8 = New Global.System.Data.DataColumn("Title8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle8)
            Me.columnTitle9 = New Global.System.Data.DataColumn("Title9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle9)
            Me.columnTitle10 = New Global.System.Data.DataColumn("Title10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle10)
            Me.columnField1 = New Global.System.Data.DataColumn("Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField1)
            Me.columnField2 = New Global.System.Data.DataColumn("Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField2)
            Me.columnField3 = New Global.System.Data.DataColumn("Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField3)
            Me.columnField4 = New Global.System.Data.DataColumn("Field4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField4)
            Me.columnField5 = New Global.System.Data.DataColumn("Field5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField5)
            Me.columnField6 = New Global.System.Data.DataColumn("Field6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField6)
            Me.columnField7 = New Global.System.Data.DataColumn("Field7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField7)
            Me.columnField8 = New Global.System.Data.DataColumn("Field8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField8)
            Me.columnField9 = New Global.System.Data.DataColumn("Field9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField9)
            Me.columnField10 = New Global.System.Data.DataColumn("Field10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecialRow)
        End Function
    End Class

    Partial Public Class InventoryDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "Inventory"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class Parts_CompareRow
        Inherits Global.System.Data.DataRow
        Private tableParts_Compare As Parts_CompareDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParts_Compare = CType(Me.Table, Parts_CompareDataTable)
        End Sub
    End Class

    Partial Public Class Parts_CostsRow
        Inherits Global.System.Data.DataRow
        Private tableParts_Costs As Parts_CostsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParts_Costs = CType(Me.Table, Parts_CostsDataTable)
        End Sub
    End Class

    Partial Public Class Parts_GroupsRow
        Inherits Global.System.Data.DataRow
        Private tableParts_Groups As Parts_GroupsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParts_Groups = CType(Me.Table, Parts_GroupsDataTable)
        End Sub
    End Class

    Partial Public Class Parts_MoveRow
        Inherits Global.System.Data.DataRow
        Private tableParts_Move As Parts_MoveDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParts_Move = CType(Me.Table, Parts_MoveDataTable)
        End Sub
    End Class

    Partial Public Class Parts_SubsRow
        Inherits Global.System.Data.DataRow
        Private tableParts_Subs As Parts_SubsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParts_Subs = CType(Me.Table, Parts_SubsDataTable)
        End Sub
    End Class

    Partial Public Class Parts_VendorsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParts_Vendors = CType(Me.Table, Parts_VendorsDataTable)
        End Sub
    End Class

    Public Delegate Sub Parts_CompareRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_CompareRowChangeEvent)

    Public Class Parts_CompareRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_CompareRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_CompareRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_CompareRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_CostsRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_CostsRowChangeEvent)

    Public Class Parts_CostsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_CostsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_CostsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_CostsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_MoveRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_MoveRowChangeEvent)

    Public Class Parts_MoveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_MoveRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_MoveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_MoveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_VendorsRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_VendorsRowChangeEvent)

    Public Class Parts_VendorsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_VendorsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_VendorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_VendorsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialRowChangeEvent)

    Public Class SpecialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SpecialRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As SpecialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As SpecialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)

    Public Class InventoryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As InventoryRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As InventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As InventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub AttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As AttachmentsRowChangeEvent)

    Public Class AttachmentsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As AttachmentsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As AttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As AttachmentsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub EquipInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As EquipInventoryRowChangeEvent)

    Public Class EquipInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As EquipInventoryRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As EquipInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As EquipInventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_AssetsRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_AssetsRowChangeEvent)

    Public Class Parts_AssetsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_AssetsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_AssetsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_AssetsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_AssignRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_AssignRowChangeEvent)

    Public Class Parts_AssignRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_AssignRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_AssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_AssignRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_GroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_GroupsRowChangeEvent)

    Public Class Parts_GroupsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_GroupsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_GroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_GroupsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub Parts_SubsRowChangeEventHandler(ByVal sender As Object, ByVal e As Parts_SubsRowChangeEvent)

    Public Class Parts_SubsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Parts_SubsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Parts_SubsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Parts_SubsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
