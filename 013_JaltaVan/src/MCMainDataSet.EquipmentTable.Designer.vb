Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EquipmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquipmentRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrpTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrpTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PurchaseTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PurchaseCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyVendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyVendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BuyVendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyVendorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PONumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AppTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalvageValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalvageValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LifeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLifeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalesPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsVehicleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVehicle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlateNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlateNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Attach1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Attach2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Attach3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarcodeTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodeText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicRenewalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicRenewal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LicStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnership
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseMeterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseMeter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VehicleNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarrantyEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarrantyEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarrantyStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarrantyStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EquipmentRow
            Get
                Return CType(Me.Rows(index),EquipmentRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEquipmentRow(ByVal row As EquipmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEquipmentRow( _
                    ByVal Description As String,  _
                    ByVal Location As String,  _
                    ByVal AssignedTo As String,  _
                    ByVal Building As String,  _
                    ByVal InService As Boolean,  _
                    ByVal Manufacturer As String,  _
                    ByVal VendorName As String,  _
                    ByVal MeterValue As Integer,  _
                    ByVal ServiceDate As Date,  _
                    ByVal WarrantyInfo As String,  _
                    ByVal EquipPic As String,  _
                    ByVal ClientCnt As Integer,  _
                    ByVal Notes As String,  _
                    ByVal BarCode() As Byte,  _
                    ByVal ModelNo As String,  _
                    ByVal SerialNo As String,  _
                    ByVal AssetNo As String,  _
                    ByVal Reference As String,  _
                    ByVal Cost As String,  _
                    ByVal AppraisedValue As String,  _
                    ByVal AppDate As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal MeterType As Short,  _
                    ByVal EquipType As Short,  _
                    ByVal Room As String,  _
                    ByVal SafetyInsID As Integer,  _
                    ByVal Special As String,  _
                    ByVal IsSub As Boolean,  _
                    ByVal ParentName As String,  _
                    ByVal ParentCnt As Integer,  _
                    ByVal Selected As Boolean,  _
                    ByVal EmployID As Integer,  _
                    ByVal VendorID As Integer,  _
                    ByVal LicYear As String,  _
                    ByVal LicenseNo As String,  _
                    ByVal PropertyName As String,  _
                    ByVal LeaseID As Integer,  _
                    ByVal GrpTitle As String,  _
                    ByVal PurchaseType As Short,  _
                    ByVal PurchaseCost As Single,  _
                    ByVal BuyVendor As String,  _
                    ByVal BuyVendorID As Integer,  _
                    ByVal PONumber As String,  _
                    ByVal AppType As Short,  _
                    ByVal SalvageValue As Single,  _
                    ByVal LifeTime As Single,  _
                    ByVal CurrentStatus As Short,  _
                    ByVal DateSold As Date,  _
                    ByVal SalesPrice As Single,  _
                    ByVal IsVehicle As Boolean,  _
                    ByVal PlateNo As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal Account As String,  _
                    ByVal Attach1 As String,  _
                    ByVal Attach2 As String,  _
                    ByVal Attach3 As String,  _
                    ByVal BarcodeText As String,  _
                    ByVal Classification As String,  _
                    ByVal LeaseCompany As String,  _
                    ByVal LeaseEnd As Date,  _
                    ByVal LeaseStart As Date,  _
                    ByVal LicRenewal As Date,  _
                    ByVal LicState As String,  _
                    ByVal Ownership As Short,  _
                    ByVal PropertyID As Integer,  _
                    ByVal UseMeter As Boolean,  _
                    ByVal User1 As String,  _
                    ByVal User2 As String,  _
                    ByVal User3 As String,  _
                    ByVal User4 As String,  _
                    ByVal User5 As String,  _
                    ByVal User6 As String,  _
                    ByVal User7 As String,  _
                    ByVal User8 As String,  _
                    ByVal VehicleNotes As String,  _
                    ByVal WarrantyEnd As Date,  _
                    ByVal WarrantyStart As Date) As EquipmentRow
            Dim rowEquipmentRow As EquipmentRow = CType(Me.NewRow,EquipmentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Description, Location, AssignedTo, Building, InService, Manufacturer, VendorName, MeterValue, ServiceDate, WarrantyInfo, EquipPic, ClientCnt, Notes, BarCode, ModelNo, SerialNo, AssetNo, Reference, Cost, AppraisedValue, AppDate, Picture, MeterType, EquipType, Room, SafetyInsID, Special, IsSub, ParentName, ParentCnt, Selected, EmployID, VendorID, LicYear, LicenseNo, PropertyName, LeaseID, GrpTitle, PurchaseType, PurchaseCost, BuyVendor, BuyVendorID, PONumber, AppType, SalvageValue, LifeTime, CurrentStatus, DateSold, SalesPrice, IsVehicle, PlateNo, PurchaseDate, Account, Attach1, Attach2, Attach3, BarcodeText, Classification, LeaseCompany, LeaseEnd, LeaseStart, LicRenewal, LicState, Ownership, PropertyID, UseMeter, User1, User2, User3, User4, User5, User6, User7, User8, VehicleNotes, WarrantyEnd, WarrantyStart}
            rowEquipmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEquipmentRow)
            Return rowEquipmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEquipID(ByVal EquipID As Integer) As EquipmentRow
            Return CType(Me.Rows.Find(New Object() {EquipID}),EquipmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EquipmentDataTable = CType(MyBase.Clone,EquipmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EquipmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEquipID = MyBase.Columns("EquipID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnAssignedTo = MyBase.Columns("AssignedTo")
            Me.columnBuilding = MyBase.Columns("Building")
            Me.columnInService = MyBase.Columns("InService")
            Me.columnManufacturer = MyBase.Columns("Manufacturer")
            Me.columnVendorName = MyBase.Columns("VendorName")
            Me.columnMeterValue = MyBase.Columns("MeterValue")
            Me.columnServiceDate = MyBase.Columns("ServiceDate")
            Me.columnWarrantyInfo = MyBase.Columns("WarrantyInfo")
            Me.columnEquipPic = MyBase.Columns("EquipPic")
            Me.columnClientCnt = MyBase.Columns("ClientCnt")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnModelNo = MyBase.Columns("ModelNo")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columnAssetNo = MyBase.Columns("AssetNo")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnAppraisedValue = MyBase.Columns("AppraisedValue")
            Me.columnAppDate = MyBase.Columns("AppDate")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnMeterType = MyBase.Columns("MeterType")
            Me.columnEquipType = MyBase.Columns("EquipType")
            Me.columnRoom = MyBase.Columns("Room")
            Me.columnSafetyInsID = MyBase.Columns("SafetyInsID")
            Me.columnSpecial = MyBase.Columns("Special")
            Me.columnIsSub = MyBase.Columns("IsSub")
            Me.columnParentName = MyBase.Columns("ParentName")
            Me.columnParentCnt = MyBase.Columns("ParentCnt")
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnEmployID = MyBase.Columns("EmployID")
            Me.columnVendorID = MyBase.Columns("VendorID")
            Me.columnLicYear = MyBase.Columns("LicYear")
            Me.columnLicenseNo = MyBase.Columns("LicenseNo")
            Me.columnPropertyName = MyBase.Columns("PropertyName")
            Me.columnLeaseID = MyBase.Columns("LeaseID")
            Me.columnGrpTitle = MyBase.Columns("GrpTitle")
            Me.columnPurchaseType = MyBase.Columns("PurchaseType")
            Me.columnPurchaseCost = MyBase.Columns("PurchaseCost")
            Me.columnBuyVendor = MyBase.Columns("BuyVendor")
            Me.columnBuyVendorID = MyBase.Columns("BuyVendorID")
            Me.columnPONumber = MyBase.Columns("PONumber")
            Me.columnAppType = MyBase.Columns("AppType")
            Me.columnSalvageValue = MyBase.Columns("SalvageValue")
            Me.columnLifeTime = MyBase.Columns("LifeTime")
            Me.columnCurrentStatus = MyBase.Columns("CurrentStatus")
            Me.columnDateSold = MyBase.Columns("DateSold")
            Me.columnSalesPrice = MyBase.Columns("SalesPrice")
            Me.columnIsVehicle = MyBase.Columns("IsVehicle")
            Me.columnPlateNo = MyBase.Columns("PlateNo")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnAttach1 = MyBase.Columns("Attach1")
            Me.columnAttach2 = MyBase.Columns("Attach2")
            Me.columnAttach3 = MyBase.Columns("Attach3")
            Me.columnBarcodeText = MyBase.Columns("BarcodeText")
            Me.columnClassification = MyBase.Columns("Classification")
            Me.columnLeaseCompany = MyBase.Columns("LeaseCompany")
            Me.columnLeaseEnd = MyBase.Columns("LeaseEnd")
            Me.columnLeaseStart = MyBase.Columns("LeaseStart")
            Me.columnLicRenewal = MyBase.Columns("LicRenewal")
            Me.columnLicState = MyBase.Columns("LicState")
            Me.columnOwnership = MyBase.Columns("Ownership")
            Me.columnPropertyID = MyBase.Columns("PropertyID")
            Me.columnUseMeter = MyBase.Columns("UseMeter")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnUser2 = MyBase.Columns("User2")
            Me.columnUser3 = MyBase.Columns("User3")
            Me.columnUser4 = MyBase.Columns("User4")
            Me.columnUser5 = MyBase.Columns("User5")
            Me.columnUser6 = MyBase.Columns("User6")
            Me.columnUser7 = MyBase.Columns("User7")
            Me.columnUser8 = MyBase.Columns("User8")
            Me.columnVehicleNotes = MyBase.Columns("VehicleNotes")
            Me.columnWarrantyEnd = MyBase.Columns("WarrantyEnd")
            Me.columnWarrantyStart = MyBase.Columns("WarrantyStart")
        End Sub
        
    End Class
    
End Class
