Option Strict Off
Option Explicit On

' The pieces of ZalroZaDataSet that the generated slices of this folder lack: the DataSet body, the
' POItems table, the Purchase table's constructor and members, and the row-change events.
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class ZalroZaDataSet
    Inherits Global.System.Data.DataSet

    Private tablePurchase As PurchaseDataTable
    Private tablePOItems As POItemsDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property

    Public ReadOnly Property POItems() As POItemsDataTable
        Get
            Return Me.tablePOItems
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ZalroZaDataSet = CType(MyBase.Clone(), ZalroZaDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tablePurchase = CType(MyBase.Tables("Purchase"), PurchaseDataTable)
        If Not (Me.tablePurchase Is Nothing) Then Me.tablePurchase.InitVars()
        Me.tablePOItems = CType(MyBase.Tables("POItems"), POItemsDataTable)
        If Not (Me.tablePOItems Is Nothing) Then Me.tablePOItems.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ZalroZaDataSet"
        Me.EnforceConstraints = True
        Me.tablePurchase = New PurchaseDataTable()
        MyBase.Tables.Add(Me.tablePurchase)
        Me.tablePOItems = New POItemsDataTable()
        MyBase.Tables.Add(Me.tablePOItems)
    End Sub

    Partial Public Class PurchaseDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "Purchase"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Public Class POItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of POItemsRow)

        Private columnItemID As Global.System.Data.DataColumn
        Private columnPO_ID As Global.System.Data.DataColumn
        Private columnPartID As Global.System.Data.DataColumn
        Private columnQty As Global.System.Data.DataColumn
        Private columnQtyReceived As Global.System.Data.DataColumn
        Private columnUnitPrice As Global.System.Data.DataColumn
        Private columnCompleted As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnAccount As Global.System.Data.DataColumn
        Private columnPODate As Global.System.Data.DataColumn
        Private columnClientCnt As Global.System.Data.DataColumn
        Private columnTaskCnt As Global.System.Data.DataColumn
        Private columnPropCnt As Global.System.Data.DataColumn
        Private columnCatCnt As Global.System.Data.DataColumn
        Private columnUnitType As Global.System.Data.DataColumn
        Private columnPartNo As Global.System.Data.DataColumn
        Private columnPartRef As Global.System.Data.DataColumn
        Private columnDateReceived As Global.System.Data.DataColumn
        Private columnInvoiced As Global.System.Data.DataColumn
        Private columnItemNo As Global.System.Data.DataColumn
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property PO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPO_ID
            End Get
        End Property
        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        Public ReadOnly Property QtyReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyReceived
            End Get
        End Property
        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        Public ReadOnly Property CompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleted
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        Public ReadOnly Property PODateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPODate
            End Get
        End Property
        Public ReadOnly Property ClientCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCnt
            End Get
        End Property
        Public ReadOnly Property TaskCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskCnt
            End Get
        End Property
        Public ReadOnly Property PropCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropCnt
            End Get
        End Property
        Public ReadOnly Property CatCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatCnt
            End Get
        End Property
        Public ReadOnly Property UnitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitType
            End Get
        End Property
        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property
        Public ReadOnly Property PartRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartRef
            End Get
        End Property
        Public ReadOnly Property DateReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReceived
            End Get
        End Property
        Public ReadOnly Property InvoicedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiced
            End Get
        End Property
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        Public Sub New()
            MyBase.New()
            Me.TableName = "POItems"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As POItemsRow
            Get
                Return CType(Me.Rows(index), POItemsRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POItemsDataTable = CType(MyBase.Clone(), POItemsDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POItemsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnPO_ID = MyBase.Columns("PO_ID")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnQtyReceived = MyBase.Columns("QtyReceived")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnCompleted = MyBase.Columns("Completed")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnPODate = MyBase.Columns("PODate")
            Me.columnClientCnt = MyBase.Columns("ClientCnt")
            Me.columnTaskCnt = MyBase.Columns("TaskCnt")
            Me.columnPropCnt = MyBase.Columns("PropCnt")
            Me.columnCatCnt = MyBase.Columns("CatCnt")
            Me.columnUnitType = MyBase.Columns("UnitType")
            Me.columnPartNo = MyBase.Columns("PartNo")
            Me.columnPartRef = MyBase.Columns("PartRef")
            Me.columnDateReceived = MyBase.Columns("DateReceived")
            Me.columnInvoiced = MyBase.Columns("Invoiced")
            Me.columnItemNo = MyBase.Columns("ItemNo")
        End Sub
        Private Sub InitClass()
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnPO_ID = New Global.System.Data.DataColumn("PO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO_ID)
            Me.columnPartID = New Global.System.Data.DataColumn("PartID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartID)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnQtyReceived = New Global.System.Data.DataColumn("QtyReceived", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyReceived)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnCompleted = New Global.System.Data.DataColumn("Completed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleted)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnPODate = New Global.System.Data.DataColumn("PODate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODate)
            Me.columnClientCnt = New Global.System.Data.DataColumn("ClientCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCnt)
            Me.columnTaskCnt = New Global.System.Data.DataColumn("TaskCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskCnt)
            Me.columnPropCnt = New Global.System.Data.DataColumn("PropCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropCnt)
            Me.columnCatCnt = New Global.System.Data.DataColumn("CatCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatCnt)
            Me.columnUnitType = New Global.System.Data.DataColumn("UnitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitType)
            Me.columnPartNo = New Global.System.Data.DataColumn("PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartNo)
            Me.columnPartRef = New Global.System.Data.DataColumn("PartRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartRef)
            Me.columnDateReceived = New Global.System.Data.DataColumn("DateReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReceived)
            Me.columnInvoiced = New Global.System.Data.DataColumn("Invoiced", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiced)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemID}, True))
            Me.columnItemID.AutoIncrement = True
            Me.columnItemID.AutoIncrementSeed = -1
            Me.columnItemID.AutoIncrementStep = -1
            Me.columnItemID.AllowDBNull = False
            Me.columnItemID.Unique = True
        End Sub
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POItemsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POItemsRow)
        End Function
    End Class

    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)

    Public Class PurchaseRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PurchaseRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As PurchaseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As PurchaseRow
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
