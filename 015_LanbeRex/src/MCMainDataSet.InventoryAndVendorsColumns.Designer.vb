Option Strict Off
Option Explicit On

' Column fields and properties of MCMainDataSet/ZalroZaDataSet tables that no generated slice holds.

Partial Public Class MCMainDataSet
    Partial Public Class InventoryDataTable
        Private columnPartCnt As Global.System.Data.DataColumn
        Private columnEquipmentID As Global.System.Data.DataColumn
        Private columnReference As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnManufacturer As Global.System.Data.DataColumn
        Private columnPartNo As Global.System.Data.DataColumn
        Private columnSpecs As Global.System.Data.DataColumn
        Private columnVendor As Global.System.Data.DataColumn
        Private columnStorageLocation As Global.System.Data.DataColumn
        Private columnEquipmentName As Global.System.Data.DataColumn
        Private columnUnitPrice As Global.System.Data.DataColumn
        Private columnMinLevel As Global.System.Data.DataColumn
        Private columnMaxLevel As Global.System.Data.DataColumn
        Private columnVendorID As Global.System.Data.DataColumn
        Private columnReorder As Global.System.Data.DataColumn
        Private columnUnitType As Global.System.Data.DataColumn
        Private columnTemp As Global.System.Data.DataColumn
        Private columnInStockQty As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnItemUnit As Global.System.Data.DataColumn
        Private columnLastPurchase As Global.System.Data.DataColumn
        Private columnLastActivity As Global.System.Data.DataColumn
        Private columnActivityType As Global.System.Data.DataColumn
        Private columnClassification As Global.System.Data.DataColumn
        Private columnAccount As Global.System.Data.DataColumn
        Private columnSellPrice As Global.System.Data.DataColumn
        Private columnOnOrder As Global.System.Data.DataColumn
        Private columnAttach1 As Global.System.Data.DataColumn
        Private columnAttach2 As Global.System.Data.DataColumn
        Private columnSelected As Global.System.Data.DataColumn
        Private columnDiscontinue As Global.System.Data.DataColumn
        Private columnLocation As Global.System.Data.DataColumn
        Private columnStorageAisle As Global.System.Data.DataColumn
        Private columnStorageBin As Global.System.Data.DataColumn
        Private columnUses As Global.System.Data.DataColumn
        Private columnGrpTitle As Global.System.Data.DataColumn
        Private columnBarcode As Global.System.Data.DataColumn
        Private columnBarcodeText As Global.System.Data.DataColumn
        Private columnUser1 As Global.System.Data.DataColumn
        Private columnUser2 As Global.System.Data.DataColumn
        Private columnUser3 As Global.System.Data.DataColumn
        Private columnUser4 As Global.System.Data.DataColumn
        Private columnUser5 As Global.System.Data.DataColumn
        Private columnUser6 As Global.System.Data.DataColumn
        Private columnUser7 As Global.System.Data.DataColumn
        Private columnTitle1 As Global.System.Data.DataColumn
        Private columnTitle2 As Global.System.Data.DataColumn
        Private columnTitle3 As Global.System.Data.DataColumn
        Private columnTitle4 As Global.System.Data.DataColumn
        Private columnTitle5 As Global.System.Data.DataColumn
        Private columnTitle6 As Global.System.Data.DataColumn
        Private columnTitle7 As Global.System.Data.DataColumn
        Private columnTitle8 As Global.System.Data.DataColumn
        Private columnPicture As Global.System.Data.DataColumn
        Public ReadOnly Property PartCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCnt
            End Get
        End Property
        Public ReadOnly Property EquipmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentID
            End Get
        End Property
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturer
            End Get
        End Property
        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property
        Public ReadOnly Property SpecsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecs
            End Get
        End Property
        Public ReadOnly Property VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor
            End Get
        End Property
        Public ReadOnly Property StorageLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageLocation
            End Get
        End Property
        Public ReadOnly Property EquipmentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentName
            End Get
        End Property
        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        Public ReadOnly Property MinLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinLevel
            End Get
        End Property
        Public ReadOnly Property MaxLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxLevel
            End Get
        End Property
        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property
        Public ReadOnly Property ReorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReorder
            End Get
        End Property
        Public ReadOnly Property UnitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitType
            End Get
        End Property
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        Public ReadOnly Property InStockQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInStockQty
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property ItemUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnit
            End Get
        End Property
        Public ReadOnly Property LastPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPurchase
            End Get
        End Property
        Public ReadOnly Property LastActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastActivity
            End Get
        End Property
        Public ReadOnly Property ActivityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivityType
            End Get
        End Property
        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        Public ReadOnly Property SellPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellPrice
            End Get
        End Property
        Public ReadOnly Property OnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnOrder
            End Get
        End Property
        Public ReadOnly Property Attach1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach1
            End Get
        End Property
        Public ReadOnly Property Attach2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach2
            End Get
        End Property
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
    End Class
    Partial Public Class Parts_VendorsDataTable
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        Public ReadOnly Property ContactIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactID
            End Get
        End Property
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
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
        Public ReadOnly Property CompareDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompareDate
            End Get
        End Property
        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        Public ReadOnly Property IsCompatibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCompatible
            End Get
        End Property
        Public ReadOnly Property PreferredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreferred
            End Get
        End Property
    End Class
End Class
